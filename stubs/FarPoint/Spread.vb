' Stand-in for the FarPoint Spread grid (FarPoint.Win.Spread), a commercial control that no
' package registry serves. This file holds the control: its sheets, the layout file it opens, the
' painting of the active sheet with its sheet tabs, cell clicks and the input map it keeps.
Imports System.ComponentModel
Imports System.Xml

Namespace FarPoint.Win.Spread
    Public Enum InputMapMode
        WhenFocused = 0
        WhenAncestorOfFocused = 1
    End Enum

    Public Enum OperationMode
        Normal = 0
        [ReadOnly] = 1
    End Enum

    Public Enum SpreadActions
        MoveToNextColumn = 0
        MoveToPreviousColumn = 1
    End Enum

    Public Class Keystroke
        Public ReadOnly Property KeyCode As Keys
        Public ReadOnly Property Modifiers As Keys

        Public Sub New(ByVal keyCode As Keys, ByVal modifiers As Keys)
            Me.KeyCode = keyCode
            Me.Modifiers = modifiers
        End Sub
    End Class

    Public Class InputMap
        Friend ReadOnly Actions As New Dictionary(Of Keys, Object)

        Public Sub Put(ByVal key As Keystroke, ByVal action As Object)
            Actions(key.KeyCode Or key.Modifiers) = action
        End Sub
    End Class

    Public Class CellClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As SheetView
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Button As MouseButtons

        Public Sub New(ByVal view As SheetView, ByVal row As Integer, ByVal column As Integer, ByVal button As MouseButtons)
            Me.View = view : Me.Row = row : Me.Column = column : Me.Button = button
        End Sub
    End Class

    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Sheets As SheetViewCollection
        Private ReadOnly grid As New GridPanel(Me)
        Private ReadOnly tabBar As New TabBar(Me)
        Private active As Integer
        Private ReadOnly inputMaps As New Dictionary(Of InputMapMode, InputMap)

        Public Event ActiveSheetChanged As EventHandler
        Public Event CellClick As EventHandler(Of CellClickEventArgs)

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            Controls.Add(grid)
            Controls.Add(tabBar)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property ActiveSheetIndex As Integer
            Get
                Return active
            End Get
            Set(ByVal value As Integer)
                If value = active Then Return
                active = value
                SheetChanged(Nothing)
                RaiseEvent ActiveSheetChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property ActiveSheet As SheetView
            Get
                Return If(active < Sheets.Count, Sheets(active), Nothing)
            End Get
        End Property

        Public Sub SetInputMap(ByVal mode As InputMapMode, ByVal operation As OperationMode, ByVal map As InputMap)
            ' Only the map is stored, keyed by mode alone, and the operation argument is ignored,
            ' so a later call for another operation mode replaces the earlier map. Nothing in this
            ' stub reads the stored maps, so keystrokes are never turned into the mapped actions.
            ' The real grid keeps a separate map for each mode and operation-mode pair, and acts
            ' on those maps when keys are pressed.
            inputMaps(mode) = map
        End Sub

        Friend Sub SheetChanged(ByVal view As SheetView)
            If view Is Nothing OrElse view Is ActiveSheet Then grid.Invalidate()
            tabBar.Invalidate()
        End Sub

        Friend Sub OnCellClick(ByVal row As Integer, ByVal column As Integer, ByVal button As MouseButtons)
            ActiveSheet.ActiveRow.Index = row
            RaiseEvent CellClick(Me, New CellClickEventArgs(ActiveSheet, row, column, button))
        End Sub

        ' Reads a layout file (the REPORT_XML format: sheets, column widths, row heights, cells with
        ' text and style, spans) in place of the sheets; False when the file cannot be read.
        Public Function Open(ByVal fileName As String) As Boolean
            Dim doc As New XmlDocument()
            Try
                doc.Load(fileName)
            Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is XmlException OrElse TypeOf ex Is UnauthorizedAccessException
                Return False
            End Try
            Dim views As New List(Of SheetView)
            For Each node As XmlElement In doc.DocumentElement.SelectNodes("Sheet")
                Dim view As New SheetView()
                view.Data.Clear() : view.RowHeights.Clear()
                view.SheetName = node.GetAttribute("Name")
                view.ColumnCount = CInt(node.GetAttribute("ColumnCount"))
                view.RowCount = CInt(node.GetAttribute("RowCount"))
                For Each col As XmlElement In node.SelectNodes("Column")
                    view.ColumnWidths(CInt(col.GetAttribute("Index"))) = CInt(col.GetAttribute("Width"))
                Next
                For Each row As XmlElement In node.SelectNodes("Row")
                    view.RowHeights(CInt(row.GetAttribute("Index"))) = CInt(row.GetAttribute("Height"))
                Next
                For Each cell As XmlElement In node.SelectNodes("Cell")
                    ReadCell(view, cell)
                Next
                views.Add(view)
            Next
            Sheets.Clear()
            active = 0
            Sheets.AddRange(views.ToArray())
            Return True
        End Function

        Private Shared Sub ReadCell(ByVal view As SheetView, ByVal cell As XmlElement)
            Dim r As Integer = CInt(cell.GetAttribute("Row"))
            Dim c As Integer = CInt(cell.GetAttribute("Column"))
            Dim d As CellData = view.CellAt(r, c)
            If cell.HasAttribute("Text") Then d.Value = cell.GetAttribute("Text")
            If cell.HasAttribute("BackColor") Then d.BackColor = ColorTranslator.FromHtml(cell.GetAttribute("BackColor"))
            If cell.HasAttribute("ForeColor") Then d.ForeColor = ColorTranslator.FromHtml(cell.GetAttribute("ForeColor"))
            If cell.HasAttribute("Font") Then
                Dim parts As String() = cell.GetAttribute("Font").Split(";"c)
                d.Font = New Font(parts(0), Single.Parse(parts(1), Globalization.CultureInfo.InvariantCulture), If(parts.Length > 2, CType([Enum].Parse(GetType(FontStyle), parts(2)), FontStyle), FontStyle.Regular))
            End If
            If cell.HasAttribute("HAlign") Then d.HorizontalAlignment = CType([Enum].Parse(GetType(CellHorizontalAlignment), cell.GetAttribute("HAlign")), CellHorizontalAlignment)
            If cell.HasAttribute("VAlign") Then d.VerticalAlignment = CType([Enum].Parse(GetType(CellVerticalAlignment), cell.GetAttribute("VAlign")), CellVerticalAlignment)
            If cell.HasAttribute("RowSpan") OrElse cell.HasAttribute("ColumnSpan") Then
                Dim rows As Integer = If(cell.HasAttribute("RowSpan"), CInt(cell.GetAttribute("RowSpan")), 1)
                Dim cols As Integer = If(cell.HasAttribute("ColumnSpan"), CInt(cell.GetAttribute("ColumnSpan")), 1)
                view.Spans.Add(New Rectangle(c, r, cols, rows))
            End If
        End Sub

        Public Sub PrintSheet(ByVal sheet As Integer)
            Printer.Print(Sheets(sheet), Font)
        End Sub
    End Class

    ' The active sheet's cells, scrolled.
    Friend Class GridPanel
        Inherits Panel
        Private ReadOnly spread As FpSpread

        Public Sub New(ByVal owner As FpSpread)
            spread = owner
            Dock = DockStyle.Fill
            AutoScroll = True
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim view As SheetView = spread.ActiveSheet
            If view Is Nothing Then Return
            Dim size As New Size(view.ColumnWidths.Sum(), view.RowHeights.Sum())
            If AutoScrollMinSize <> size Then AutoScrollMinSize = size
            Painter.Draw(e.Graphics, view, 0, view.RowCount - 1, AutoScrollPosition.X, AutoScrollPosition.Y, spread.Font, True)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim view As SheetView = spread.ActiveSheet
            If view Is Nothing Then Return
            Dim x As Integer = e.X - AutoScrollPosition.X
            Dim y As Integer = e.Y - AutoScrollPosition.Y
            Dim row As Integer = 0
            While row < view.RowCount AndAlso y >= view.RowHeights(row)
                y -= view.RowHeights(row) : row += 1
            End While
            Dim column As Integer = 0
            While column < view.ColumnCount AndAlso x >= view.ColumnWidths(column)
                x -= view.ColumnWidths(column) : column += 1
            End While
            If row < view.RowCount AndAlso column < view.ColumnCount Then spread.OnCellClick(row, column, e.Button)
        End Sub
    End Class

    ' The sheet tabs under the grid; a click on a tab makes its sheet the active one.
    Friend Class TabBar
        Inherits Control
        Private ReadOnly spread As FpSpread
        Private Const TabWidth As Integer = 110

        Public Sub New(ByVal owner As FpSpread)
            spread = owner
            Dock = DockStyle.Bottom
            Height = 22
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.Control)
            For i As Integer = 0 To spread.Sheets.Count - 1
                Dim box As New Rectangle(i * TabWidth, 0, TabWidth - 2, Height - 2)
                e.Graphics.FillRectangle(If(i = spread.ActiveSheetIndex, Brushes.White, SystemBrushes.ControlLight), box)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
                TextRenderer.DrawText(e.Graphics, spread.Sheets(i).SheetName, spread.Font, box, Color.Black, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim i As Integer = e.X \ TabWidth
            If i < spread.Sheets.Count Then spread.ActiveSheetIndex = i
        End Sub
    End Class

    ' Draws rows of a sheet, with spans and merged runs, for the screen and the printer alike.
    Friend Module Painter
        Public Sub Draw(ByVal g As Graphics, ByVal view As SheetView, ByVal firstRow As Integer, ByVal lastRow As Integer, ByVal x0 As Single, ByVal y0 As Single, ByVal defaultFont As Font, ByVal showGrid As Boolean)
            Dim runs As Dictionary(Of Integer, Integer()) = view.MergeRuns()
            Dim xs(view.ColumnCount) As Single
            For c As Integer = 0 To view.ColumnCount - 1
                xs(c + 1) = xs(c) + view.ColumnWidths(c)
            Next
            Dim ys(view.RowCount) As Single
            For r As Integer = 0 To view.RowCount - 1
                ys(r + 1) = ys(r) + view.RowHeights(r)
            Next
            Dim dy As Single = y0 - ys(firstRow)
            Dim clip As RectangleF = g.VisibleClipBounds
            Dim startRow As Integer = firstRow
            While startRow < lastRow AndAlso dy + ys(startRow + 1) < clip.Top
                startRow += 1
            End While
            Dim saved As Drawing2D.GraphicsState = g.Save()
            g.SetClip(New RectangleF(x0, y0, xs(view.ColumnCount), ys(lastRow + 1) - ys(firstRow)), Drawing2D.CombineMode.Intersect)
            For r As Integer = startRow To lastRow
                If dy + ys(r) > clip.Bottom Then Exit For
                For c As Integer = 0 To view.ColumnCount - 1
                    Dim block As Rectangle = view.BlockAt(r, c, runs)
                    ' A block is drawn from its top-left cell, or from the first row drawn.
                    If block.X <> c OrElse (block.Y <> r AndAlso r <> startRow) Then Continue For
                    Dim bottom As Integer = Math.Min(block.Bottom, view.RowCount)
                    Dim box As New RectangleF(x0 + xs(c), dy + ys(block.Y), xs(Math.Min(block.Right, view.ColumnCount)) - xs(c), ys(bottom) - ys(block.Y))
                    DrawCell(g, view.Data(block.Y)(c), box, defaultFont, showGrid)
                Next
            Next
            g.Restore(saved)
        End Sub

        Private Sub DrawCell(ByVal g As Graphics, ByVal d As CellData, ByVal box As RectangleF, ByVal defaultFont As Font, ByVal showGrid As Boolean)
            If d.BackColor <> Color.Empty Then
                Using b As New SolidBrush(d.BackColor)
                    g.FillRectangle(b, box)
                End Using
            End If
            If showGrid Then g.DrawRectangle(Pens.LightGray, box.X, box.Y, box.Width, box.Height)
            If d.Value Is Nothing Then Return
            Dim text As String = Convert.ToString(d.Value)
            If text = "" Then Return
            Dim font As Font = If(d.Font, defaultFont)
            Dim format As New StringFormat(StringFormatFlags.NoWrap)
            Dim numeric As Boolean = TypeOf d.Value Is Double OrElse TypeOf d.Value Is Integer OrElse TypeOf d.Value Is Decimal OrElse TypeOf d.Value Is Long
            format.Alignment = If(d.HorizontalAlignment = CellHorizontalAlignment.Center, StringAlignment.Center, If(d.HorizontalAlignment = CellHorizontalAlignment.Right OrElse (d.HorizontalAlignment = CellHorizontalAlignment.General AndAlso numeric), StringAlignment.Far, StringAlignment.Near))
            format.LineAlignment = If(d.VerticalAlignment = CellVerticalAlignment.Top, StringAlignment.Near, If(d.VerticalAlignment = CellVerticalAlignment.Bottom, StringAlignment.Far, StringAlignment.Center))
            Dim scaled As Font = Nothing
            If d.CellType IsNot Nothing AndAlso d.CellType.ShrinkToFit Then
                Dim width As Single = g.MeasureString(text, font).Width
                If width > box.Width AndAlso box.Width > 4 Then
                    scaled = New Font(font.FontFamily, Math.Max(1.0F, font.Size * (box.Width - 2) / width), font.Style)
                End If
            End If
            Using b As New SolidBrush(If(d.ForeColor = Color.Empty, Color.Black, d.ForeColor))
                g.DrawString(text, If(scaled, font), b, box, format)
            End Using
            If scaled IsNot Nothing Then scaled.Dispose()
        End Sub
    End Module
End Namespace
