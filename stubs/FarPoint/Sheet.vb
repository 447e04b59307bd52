' Stand-in for the FarPoint Spread grid (FarPoint.Win.Spread), a commercial control that no
' package registry serves. Only the members the program calls, each doing its work: this file
' holds the sheet model (cells with values and styles, rows, spans, column merges).
Imports System.ComponentModel

Namespace FarPoint.Win.Spread.Model
    Public Enum MergePolicy
        None = 0
        Always = 1
        Restricted = 2
    End Enum
End Namespace

Namespace FarPoint.Win.Spread.CellType
    Public Class TextCellType
        Public Property ShrinkToFit As Boolean
    End Class
End Namespace

Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment
        General = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum

    Public Enum CellVerticalAlignment
        General = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    ' One cell: its value and its style.
    Friend Class CellData
        Public Value As Object
        Public Tag As Object
        Public BackColor As Color = Color.Empty
        Public ForeColor As Color = Color.Empty
        Public Font As Font
        Public HorizontalAlignment As CellHorizontalAlignment
        Public VerticalAlignment As CellVerticalAlignment
        Public CellType As CellType.TextCellType

        Public Function Clone() As CellData
            Return DirectCast(MemberwiseClone(), CellData)
        End Function

        Public Sub CopyStyle(ByVal source As CellData)
            BackColor = source.BackColor : ForeColor = source.ForeColor : Font = source.Font
            HorizontalAlignment = source.HorizontalAlignment : VerticalAlignment = source.VerticalAlignment
            CellType = source.CellType
        End Sub
    End Class

    Public Class Row
        Public Property Index As Integer
    End Class

    ' A cell or a rectangular range of cells: reading gives the first cell, setting sets every cell.
    Public Class Cell
        Private ReadOnly sheet As SheetView
        Private ReadOnly row1, col1, row2, col2 As Integer

        Friend Sub New(ByVal owner As SheetView, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            sheet = owner : row1 = r1 : col1 = c1 : row2 = r2 : col2 = c2
        End Sub

        ' Reading past the sheet's end gives an empty cell; writing there grows the sheet.
        Private ReadOnly Property First As CellData
            Get
                If row1 >= sheet.RowCount OrElse col1 >= sheet.ColumnCount Then Return New CellData()
                Return sheet.CellAt(row1, col1)
            End Get
        End Property

        Private Sub SetAll(ByVal change As Action(Of CellData))
            For r As Integer = row1 To row2
                For c As Integer = col1 To col2
                    change(sheet.CellAt(r, c))
                Next
            Next
            sheet.Changed()
        End Sub

        Public Property Value As Object
            Get
                Return First.Value
            End Get
            Set(ByVal v As Object)
                SetAll(Sub(d) d.Value = v)
            End Set
        End Property

        Public Property Text As String
            Get
                Return If(First.Value Is Nothing, "", Convert.ToString(First.Value))
            End Get
            Set(ByVal v As String)
                SetAll(Sub(d) d.Value = v)
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return First.Tag
            End Get
            Set(ByVal v As Object)
                SetAll(Sub(d) d.Tag = v)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return First.BackColor
            End Get
            Set(ByVal v As Color)
                SetAll(Sub(d) d.BackColor = v)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return First.ForeColor
            End Get
            Set(ByVal v As Color)
                SetAll(Sub(d) d.ForeColor = v)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return First.Font
            End Get
            Set(ByVal v As Font)
                SetAll(Sub(d) d.Font = v)
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return First.HorizontalAlignment
            End Get
            Set(ByVal v As CellHorizontalAlignment)
                SetAll(Sub(d) d.HorizontalAlignment = v)
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return First.VerticalAlignment
            End Get
            Set(ByVal v As CellVerticalAlignment)
                SetAll(Sub(d) d.VerticalAlignment = v)
            End Set
        End Property

        Public Property CellType As CellType.TextCellType
            Get
                Return First.CellType
            End Get
            Set(ByVal v As CellType.TextCellType)
                SetAll(Sub(d) d.CellType = v)
            End Set
        End Property
    End Class

    Public Class Cells
        Private ReadOnly sheet As SheetView

        Friend Sub New(ByVal owner As SheetView)
            sheet = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As Cell
            Get
                Return New Cell(sheet, row, column, row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer, ByVal row2 As Integer, ByVal column2 As Integer) As Cell
            Get
                Return New Cell(sheet, row, column, row2, column2)
            End Get
        End Property
    End Class

    Public Class SheetView
        Implements ISupportInitialize

        Public Const DefaultRowHeight As Integer = 20
        Public Const DefaultColumnWidth As Integer = 60

        Friend Owner As FpSpread
        Friend ReadOnly Data As New List(Of List(Of CellData))
        Friend ReadOnly RowHeights As New List(Of Integer)
        Friend ReadOnly ColumnWidths As New List(Of Integer)
        ' A span: X = column, Y = row, Width = column count, Height = row count.
        Friend ReadOnly Spans As New List(Of Rectangle)
        Friend ReadOnly Merges As New Dictionary(Of Integer, Model.MergePolicy)

        Public Property SheetName As String = "Sheet1"
        Public Property PrintInfo As New PrintInfo()
        Public ReadOnly Property ActiveRow As New Row()
        Public ReadOnly Property Cells As Cells

        Public Sub New()
            Cells = New Cells(Me)
            Reset()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.SheetChanged(Me)
        End Sub

        ' Back to an empty sheet of 500 rows and 20 columns.
        Public Sub Reset()
            Data.Clear() : RowHeights.Clear() : ColumnWidths.Clear() : Spans.Clear() : Merges.Clear()
            ColumnCount = 20
            RowCount = 500
        End Sub

        Public Property RowCount As Integer
            Get
                Return Data.Count
            End Get
            Set(ByVal value As Integer)
                While Data.Count > value
                    Data.RemoveAt(Data.Count - 1) : RowHeights.RemoveAt(RowHeights.Count - 1)
                End While
                While Data.Count < value
                    Data.Add(NewRow()) : RowHeights.Add(DefaultRowHeight)
                End While
                Spans.RemoveAll(Function(s) s.Y >= value)
                Changed()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return ColumnWidths.Count
            End Get
            Set(ByVal value As Integer)
                While ColumnWidths.Count > value
                    ColumnWidths.RemoveAt(ColumnWidths.Count - 1)
                End While
                While ColumnWidths.Count < value
                    ColumnWidths.Add(DefaultColumnWidth)
                End While
                For Each r As List(Of CellData) In Data
                    Fit(r)
                Next
                Spans.RemoveAll(Function(s) s.X >= value)
                Changed()
            End Set
        End Property

        Private Function NewRow() As List(Of CellData)
            Dim r As New List(Of CellData)
            Fit(r)
            Return r
        End Function

        Private Sub Fit(ByVal r As List(Of CellData))
            While r.Count > ColumnWidths.Count
                r.RemoveAt(r.Count - 1)
            End While
            While r.Count < ColumnWidths.Count
                r.Add(New CellData())
            End While
        End Sub

        ' The cell at row, column; rows and columns grow to reach it, as the grid's own do.
        Friend Function CellAt(ByVal row As Integer, ByVal column As Integer) As CellData
            If column >= ColumnCount Then ColumnCount = column + 1
            If row >= RowCount Then RowCount = row + 1
            Return Data(row)(column)
        End Function

        Public Sub AddRows(ByVal row As Integer, ByVal count As Integer)
            For i As Integer = 0 To count - 1
                Data.Insert(row, NewRow())
                RowHeights.Insert(row, DefaultRowHeight)
            Next
            For i As Integer = 0 To Spans.Count - 1
                If Spans(i).Y >= row Then Spans(i) = New Rectangle(Spans(i).X, Spans(i).Y + count, Spans(i).Width, Spans(i).Height)
            Next
            Changed()
        End Sub

        ' Copies values, and with dataOnly False the style as well.
        Public Sub CopyRange(ByVal fromRow As Integer, ByVal fromColumn As Integer, ByVal toRow As Integer, ByVal toColumn As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer, ByVal dataOnly As Boolean)
            Dim copies As New List(Of CellData)
            For r As Integer = 0 To rowCount - 1
                For c As Integer = 0 To columnCount - 1
                    copies.Add(CellAt(fromRow + r, fromColumn + c).Clone())
                Next
            Next
            Dim k As Integer = 0
            For r As Integer = 0 To rowCount - 1
                For c As Integer = 0 To columnCount - 1
                    Dim target As CellData = CellAt(toRow + r, toColumn + c)
                    target.Value = copies(k).Value
                    target.Tag = copies(k).Tag
                    If Not dataOnly Then target.CopyStyle(copies(k))
                    k += 1
                Next
            Next
            Changed()
        End Sub

        ' Clears values, and with dataOnly False the style and spans too.
        Public Sub ClearRange(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer, ByVal dataOnly As Boolean)
            Dim lastRow As Integer = Math.Min(row + rowCount, Me.RowCount) - 1
            Dim lastColumn As Integer = Math.Min(column + columnCount, Me.ColumnCount) - 1
            For r As Integer = row To lastRow
                For c As Integer = column To lastColumn
                    If dataOnly Then
                        Data(r)(c).Value = Nothing
                        Data(r)(c).Tag = Nothing
                    Else
                        Data(r)(c) = New CellData()
                    End If
                Next
            Next
            If Not dataOnly Then Spans.RemoveAll(Function(s) s.Y >= row AndAlso s.Y <= lastRow AndAlso s.X >= column AndAlso s.X <= lastColumn)
            Changed()
        End Sub

        Public Sub AddSpanCell(ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer)
            Spans.RemoveAll(Function(s) s.X = column AndAlso s.Y = row)
            Spans.Add(New Rectangle(column, row, columnCount, rowCount))
            Changed()
        End Sub

        Public Sub SetColumnMerge(ByVal column As Integer, ByVal policy As Model.MergePolicy)
            Merges(column) = policy
            Changed()
        End Sub

        Public Sub SetRowHeight(ByVal row As Integer, ByVal height As Integer)
            If row >= RowCount Then Return
            RowHeights(row) = height
            Changed()
        End Sub

        Friend Function TextAt(ByVal row As Integer, ByVal column As Integer) As String
            Dim v As Object = Data(row)(column).Value
            Return If(v Is Nothing, "", Convert.ToString(v))
        End Function

        ' For each merged column, the first row of the run each row belongs to. Always merges equal
        ' non-empty neighbours; Restricted only those also inside one run of the column to its left.
        Friend Function MergeRuns() As Dictionary(Of Integer, Integer())
            Dim runs As New Dictionary(Of Integer, Integer())
            For c As Integer = 0 To ColumnCount - 1
                If Not Merges.ContainsKey(c) OrElse Merges(c) = Model.MergePolicy.None Then Continue For
                Dim start(RowCount - 1) As Integer
                Dim left As Integer() = Nothing
                If Merges(c) = Model.MergePolicy.Restricted Then runs.TryGetValue(c - 1, left)
                For r As Integer = 0 To RowCount - 1
                    start(r) = r
                    If r = 0 Then Continue For
                    Dim text As String = TextAt(r, c)
                    If text = "" OrElse text <> TextAt(r - 1, c) Then Continue For
                    If Merges(c) = Model.MergePolicy.Restricted AndAlso (left Is Nothing OrElse left(r) <> left(r - 1)) Then Continue For
                    start(r) = start(r - 1)
                Next
                runs(c) = start
            Next
            Return runs
        End Function

        ' The block of cells (X column, Y row, Width, Height) that covers row, column.
        Friend Function BlockAt(ByVal row As Integer, ByVal column As Integer, ByVal runs As Dictionary(Of Integer, Integer())) As Rectangle
            For Each s As Rectangle In Spans
                If row >= s.Y AndAlso row < s.Bottom AndAlso column >= s.X AndAlso column < s.Right Then Return s
            Next
            Dim start As Integer() = Nothing
            If runs.TryGetValue(column, start) Then
                Dim last As Integer = row
                While last + 1 < RowCount AndAlso start(last + 1) = start(row)
                    last += 1
                End While
                Return New Rectangle(column, start(row), 1, last - start(row) + 1)
            End If
            Return New Rectangle(column, row, 1, 1)
        End Function
    End Class

    Public Class SheetViewCollection
        Inherits List(Of SheetView)
        Private ReadOnly owner As FpSpread

        Friend Sub New(ByVal spread As FpSpread)
            owner = spread
        End Sub

        Public Overloads Sub AddRange(ByVal views As SheetView())
            For Each v As SheetView In views
                v.Owner = owner
                Add(v)
            Next
            owner.SheetChanged(Nothing)
        End Sub
    End Class
End Namespace
