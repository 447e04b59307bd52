' Stand-in for the FarPoint Spread grid (FarPoint.Win.Spread), a commercial control that no
' package registry serves. This file holds the print settings and prints a sheet through
' System.Drawing.Printing: fitted to the page width by the scale rule, repeated rows on each page,
' the footer with its page codes, and a preview when PrintInfo.Preview is set.
Imports System.Drawing.Printing

Namespace FarPoint.Win.Spread
    Public Enum PrintType
        All = 0
        CurrentPage = 1
        PageRange = 2
        CellRange = 3
    End Enum

    Public Enum PrintPageOrder
        Auto = 0
        DownThenOver = 1
        OverThenDown = 2
        ToRightThenDown = 3
    End Enum

    Public Enum PrintHeader
        [Default] = 0
        Show = 1
        Hide = 2
        Inherit = 3
    End Enum

    Public Enum PrintTitle
        [Default] = 0
        Show = 1
        Hide = 2
    End Enum

    Public Enum PrintNotes
        None = 0
        AsDisplayed = 1
        Hide = 2
    End Enum

    Public Enum PdfWriteMode
        [Default] = 0
        [New] = 1
        Low = 2
    End Enum

    Public Enum PdfWriteTo
        [Default] = 0
        File = 1
    End Enum

    Public Enum PrintOrientation
        Auto = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum Centering
        None = 0
        Horizontal = 1
        Vertical = 2
        Both = 3
    End Enum

    Public Enum ResetOption
        None = 0
        All = 1
    End Enum

    Public MustInherit Class SmartPrintRule
        Public Property ResetOption As ResetOption

        Protected Sub New(ByVal reset As ResetOption)
            ResetOption = reset
        End Sub
    End Class

    ' Scales from StartFactor down to EndFactor in steps of Interval until the sheet fits.
    Public Class ScaleRule
        Inherits SmartPrintRule
        Public Property StartFactor As Single
        Public Property EndFactor As Single
        Public Property Interval As Single

        Public Sub New(ByVal reset As ResetOption, ByVal startFactor As Single, ByVal endFactor As Single, ByVal interval As Single)
            MyBase.New(reset)
            Me.StartFactor = startFactor : Me.EndFactor = endFactor : Me.Interval = interval
        End Sub
    End Class

    Public Class BestFitColumnRule
        Inherits SmartPrintRule

        Public Sub New(ByVal reset As ResetOption)
            MyBase.New(reset)
        End Sub
    End Class

    Public Class LandscapeRule
        Inherits SmartPrintRule

        Public Sub New(ByVal reset As ResetOption)
            MyBase.New(reset)
        End Sub
    End Class

    Public Class SmartPrintRulesCollection
        Inherits List(Of SmartPrintRule)
    End Class

    ' Margins in hundredths of an inch.
    Public Class PrintMargin
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Left As Integer
        Public Property Right As Integer
    End Class

    Public Class PrintInfo
        Public Property SmartPrintRules As New SmartPrintRulesCollection()
        Public Property ZoomFactor As Single = 1
        Public Property FirstPageNumber As Integer = 1
        Public Property PrintType As PrintType
        Public Property PageOrder As PrintPageOrder
        Public Property BestFitCols As Boolean
        Public Property BestFitRows As Boolean
        Public Property PageStart As Integer = -1
        Public Property PageEnd As Integer = -1
        Public Property Preview As Boolean
        Public Property ShowBorder As Boolean = True
        Public Property ShowGrid As Boolean = True
        Public Property ShowColor As Boolean = True
        Public Property ShowShadows As Boolean
        Public Property ShowColumnHeader As PrintHeader
        Public Property ShowRowHeader As PrintHeader
        Public Property ShowColumnFooter As PrintHeader
        Public Property ShowColumnFooterEachPage As Boolean
        Public Property ShowTitle As PrintTitle
        Public Property ShowSubtitle As PrintTitle
        Public Property ShowPrintDialog As Boolean
        Public Property UseMax As Boolean
        Public Property UseSmartPrint As Boolean
        Public Property Opacity As Integer = 255
        Public Property PrintNotes As PrintNotes
        Public Property PrintShapes As Boolean
        Public Property RepeatColStart As Integer = -1
        Public Property RepeatColEnd As Integer = -1
        Public Property RepeatRowStart As Integer = -1
        Public Property RepeatRowEnd As Integer = -1
        Public Property SmartPrintPagesTall As Integer = 1
        Public Property SmartPrintPagesWide As Integer = 1
        Public Property HeaderHeight As Integer = -1
        Public Property FooterHeight As Integer = -1
        ''' <summary>
        ''' PrintToPdf is only stored here and nothing writes a PDF, whereas FarPoint Spread sends
        ''' the print to a PDF file when it is set.
        ''' </summary>
        Public Property PrintToPdf As Boolean
        Public Property PdfWriteMode As PdfWriteMode
        Public Property PdfWriteTo As PdfWriteTo
        Public Property Margin As New PrintMargin()
        Public Property Orientation As PrintOrientation
        Public Property Centering As Centering
        Public Property Footer As String = ""
    End Class

    Friend Module Printer
        ' Prints the sheet with its PrintInfo: a preview dialog when Preview is set, otherwise the
        ' print dialog when ShowPrintDialog is set, then the printer.
        Public Sub Print(ByVal view As SheetView, ByVal font As Font)
            Dim info As PrintInfo = view.PrintInfo
            Using doc As PrintDocument = CreateDocument(view, font)
                If info.Preview Then
                    Using dlg As New PrintPreviewDialog()
                        dlg.Document = doc
                        dlg.ShowDialog()
                    End Using
                ElseIf info.ShowPrintDialog Then
                    Using dlg As New PrintDialog()
                        dlg.Document = doc
                        If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub

        Public Function CreateDocument(ByVal view As SheetView, ByVal font As Font) As PrintDocument
            Dim info As PrintInfo = view.PrintInfo
            Dim doc As New PrintDocument()
            doc.DocumentName = view.SheetName
            ' Auto turns to landscape whenever a LandscapeRule is in the list, even with
            ' UseSmartPrint False. FarPoint Spread applies smart print rules only when
            ' UseSmartPrint is set, and FitScale here ignores that flag too.
            doc.DefaultPageSettings.Landscape = info.Orientation = PrintOrientation.Landscape OrElse
                (info.Orientation = PrintOrientation.Auto AndAlso info.SmartPrintRules.Exists(Function(r) TypeOf r Is LandscapeRule))
            ' Centering is never read in this stub, so a narrow sheet is drawn from the left
            ' margin, where FarPoint Spread centers it as set.
            doc.DefaultPageSettings.Margins = New Margins(info.Margin.Left, info.Margin.Right, info.Margin.Top, info.Margin.Bottom)

            Dim pages As List(Of Integer) = Nothing
            Dim scale As Single = 1
            Dim page As Integer = 0
            AddHandler doc.BeginPrint, Sub(s, e)
                                           page = 0
                                           pages = Nothing
                                       End Sub
            AddHandler doc.PrintPage,
                Sub(s, e)
                    Dim area As Rectangle = e.MarginBounds
                    Dim footerHeight As Integer = 20
                    If pages Is Nothing Then
                        scale = FitScale(view, info, area.Width)
                        pages = Paginate(view, info, (area.Height - footerHeight) / scale)
                    End If
                    ' PrintType, PageStart and PageEnd are never read here, so every page prints,
                    ' where FarPoint Spread prints only the current page or the given range.
                    Dim first As Integer = pages(page)
                    Dim last As Integer = If(page + 1 < pages.Count, pages(page + 1), view.RowCount) - 1
                    Dim saved As Drawing2D.GraphicsState = e.Graphics.Save()
                    e.Graphics.TranslateTransform(area.Left, area.Top)
                    e.Graphics.ScaleTransform(scale, scale)
                    Dim y As Single = 0
                    If page > 0 AndAlso info.RepeatRowStart >= 0 AndAlso info.RepeatRowEnd >= info.RepeatRowStart Then
                        Painter.Draw(e.Graphics, view, info.RepeatRowStart, info.RepeatRowEnd, 0, 0, font, info.ShowGrid)
                        y = RowsHeight(view, info.RepeatRowStart, info.RepeatRowEnd)
                    End If
                    If last >= first Then Painter.Draw(e.Graphics, view, first, last, 0, y, font, info.ShowGrid)
                    e.Graphics.Restore(saved)
                    DrawFooter(e.Graphics, info.Footer, New Rectangle(area.Left, area.Bottom - footerHeight, area.Width, footerHeight), info.FirstPageNumber + page, pages.Count, font)
                    page += 1
                    e.HasMorePages = page < pages.Count
                End Sub
            Return doc
        End Function

        Private Function RowsHeight(ByVal view As SheetView, ByVal first As Integer, ByVal last As Integer) As Single
            Dim h As Single = 0
            For r As Integer = first To Math.Min(last, view.RowCount - 1)
                h += view.RowHeights(r)
            Next
            Return h
        End Function

        ' With a scale rule and one page wide, the largest step of the rule that fits the width.
        Private Function FitScale(ByVal view As SheetView, ByVal info As PrintInfo, ByVal width As Single) As Single
            Dim rule As ScaleRule = CType(info.SmartPrintRules.Find(Function(r) TypeOf r Is ScaleRule), ScaleRule)
            Dim total As Single = view.ColumnWidths.Sum()
            If rule Is Nothing OrElse info.SmartPrintPagesWide <> 1 OrElse total <= 0 Then Return If(info.ZoomFactor > 0, info.ZoomFactor, 1)
            Dim factor As Single = rule.StartFactor
            While factor - rule.Interval >= rule.EndFactor AndAlso total * factor > width
                factor -= rule.Interval
            End While
            Return factor
        End Function

        ' The first row of each page; pages after the first leave room for the repeated rows.
        Private Function Paginate(ByVal view As SheetView, ByVal info As PrintInfo, ByVal height As Single) As List(Of Integer)
            Dim starts As New List(Of Integer) From {0}
            Dim repeat As Single = If(info.RepeatRowStart >= 0 AndAlso info.RepeatRowEnd >= info.RepeatRowStart, RowsHeight(view, info.RepeatRowStart, info.RepeatRowEnd), 0)
            Dim used As Single = 0
            For r As Integer = 0 To view.RowCount - 1
                If used + view.RowHeights(r) > height AndAlso used > If(starts.Count > 1, repeat, 0) Then
                    starts.Add(r)
                    used = repeat
                End If
                used += view.RowHeights(r)
            Next
            Return starts
        End Function

        ' Footer codes: /l /c /r alignment, /fz"n" font size, /p page number, /pc page count.
        Private Sub DrawFooter(ByVal g As Graphics, ByVal footer As String, ByVal box As Rectangle, ByVal page As Integer, ByVal count As Integer, ByVal font As Font)
            If String.IsNullOrEmpty(footer) Then Return
            Dim format As New StringFormat() With {.LineAlignment = StringAlignment.Center}
            Dim size As Single = font.Size
            Dim text As String = footer.Replace("/pc", ChrW(1))
            Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(text, "/fz""(\d+)""")
            If m.Success Then size = Single.Parse(m.Groups(1).Value) : text = text.Replace(m.Value, "")
            ' This stub gives the whole footer one alignment, with /c winning over /r. In FarPoint
            ' Spread, /l, /c and /r each start their own section of the line, and codes beyond the
            ' ones handled here stay in the printed text.
            If text.Contains("/r") Then format.Alignment = StringAlignment.Far
            If text.Contains("/c") Then format.Alignment = StringAlignment.Center
            text = text.Replace("/l", "").Replace("/r", "").Replace("/c", "").Replace("/p", page.ToString()).Replace(ChrW(1), count.ToString()).Trim()
            Using f As New Font(font.FontFamily, size)
                g.DrawString(text, f, Brushes.Black, box, format)
            End Using
        End Sub
    End Module
End Namespace
