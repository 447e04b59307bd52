Imports FarPoint.Win.Spread

''' <summary>
''' The report windows opened from the menu: their search on the stand-in server, the rows they lay
''' into the grid, and printing to a preview.
''' </summary>
<Collection("Ui")>
Public Class ReportTests


    ' Opens the report of the menu item, searches the style over November and December 2026.
    Private Shared Function Search(ByVal item As String, ByVal style As String) As P_REPORT_FORMAT
        ' Style, dates and search are set in one step, so the search runs with all three.
        Dim report As P_REPORT_FORMAT = CType(Ui.Open(item), P_REPORT_FORMAT)
        Ui.Run(Sub()
                   report.objSTYLE.Data = style
                   report.objDATE.SDATE = #11/1/2026#
                   report.objDATE.EDATE = #12/31/2026#
                   report.btnSearch.PerformClick()
               End Sub)
        Return report
    End Function

    Private Shared Sub Close(ByVal form As Form)
        Ui.Run(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub ACustomerReportListsTheRowsWithSubtotalsDayTotalsAndTotalAndPrintsThem()
        Dim report As P_REPORT_FORMAT = Search("업체별ToolStripMenuItem5", "ST-1001")
        Try
            ' Rows start at row 8: each customer's rows with a subtotal, then a total per day,
            ' then the grand total; 140 = 55 + 85, 110 = 40 + 70, and 250 = 140 + 110 = 40 + 55 +
            ' 70 + 85.
            Assert.Equal({"대성물산|20261120|ST-1001|T/C 20S 후라이스|55|24.8",
                          "대성물산|20261210|ST-1001|T/C 20S 후라이스|85|38.2",
                          "대성물산||소 계||140|63",
                          "한빛섬유|20261105|ST-1001|CVC 30S 싱글|40|18",
                          "한빛섬유|20261203|ST-1001|CVC 30S 싱글|70|31.5",
                          "한빛섬유||소 계||110|49.5",
                          "  |일 계|20261105||40|18",
                          "  |일 계|20261120||55|24.8",
                          "  |일 계|20261203||70|31.5",
                          "  |일 계|20261210||85|38.2",
                          " |합 계|||250|112.5"}, Ui.Rows(report.vS1, 8))
            Dim sheet As SheetView = report.vS1.ActiveSheet
            ' Detail cells stay uncoloured; row 10 is the first subtotal, row 14 the first day
            ' total and row 18 the grand total, each in its own colour.
            Assert.Equal(Color.Empty, sheet.Cells(10, 1).BackColor)
            Assert.Equal(M_CTR.cRPTETOT1, sheet.Cells(10, 2).BackColor)
            Assert.Equal(M_CTR.cRPTETOT3, sheet.Cells(14, 0).BackColor)
            Assert.Equal(M_CTR.cRPTETOT2, sheet.Cells(18, 0).BackColor)
            ' The header takes the style's customer, vendor and order.
            Assert.Equal("사업장: 베트남 (주)velsarix  업체: 한빛섬유", sheet.Cells(0, 0).Text)
            Assert.Equal("작업기준: 전체  ORDER.NO: OD-1001", sheet.Cells(2, 0).Text)
            ' The title names the report by its menu item's caption.
            Assert.Equal("본작업 전체 S/# ST-1001 업체별 오더 수주 현황", sheet.Cells(3, 3).Text)

            ' Cleared so that only the pages of this preview are counted.
            Ui.PreviewPages.Clear()
            Ui.Run(Sub() report.tsbMain5.PerformButtonClick())
            Assert.Equal({1}, Ui.PreviewPages)
            ' The sheet's print info is expected as a top margin of 30, landscape, and rows
            ' through 7 repeating; row 7 is the last heading row above the data at row 8.
            Assert.Equal(30, sheet.PrintInfo.Margin.Top)
            Assert.Equal(PrintOrientation.Landscape, sheet.PrintInfo.Orientation)
            Assert.Equal(7, sheet.PrintInfo.RepeatRowEnd)
        Finally
            Close(report)
        End Try
    End Sub

    <Fact>
    Public Sub EveryReportOfTheMenuFindsRowsForTheSampleStyle()
        Dim main As F_MAIN = Ui.Shell()
        Dim empty As New List(Of String)
        For Each job As String() In Ui.MenuJobs()
            Ui.Messages.Clear()
            Ui.Run(Sub()
                       Ui.FindItem(main.mnuMain.Items, job(0)).PerformClick()
                       ' Only P_REPORT_FORMAT windows are searched, and any other child is just
                       ' closed.
                       Dim report As P_REPORT_FORMAT = TryCast(main.MdiChildren.Single(), P_REPORT_FORMAT)
                       If report IsNot Nothing Then
                           report.objSTYLE.Data = "ST-1001"
                           report.objDATE.SDATE = #11/1/2026#
                           report.objDATE.EDATE = #12/31/2026#
                           report.btnSearch.PerformClick()
                           ' Nine rows is the bare heading that an empty search leaves, so a count
                           ' of 9 or less, or any message, marks the report as empty.
                           If report.vS1.ActiveSheet.RowCount <= 9 OrElse Ui.Messages.Count > 0 Then empty.Add(job(0) & " " & String.Join(" ", Ui.Messages))
                       End If
                       main.MdiChildren.Single().Close()
                   End Sub)
        Next
        Assert.Empty(empty)
    End Sub

    <Fact>
    Public Sub ATeamMonthReportTotalsEachMonthAndTheYear()
        Dim report As P_REPORT_FORMAT = Search("영업팀별월ToolStripMenuItem", "ST-1001")
        Try
            ' Month totals add the teams' rows by month: 55 + 40 = 95 and 24.8 + 18 = 42.8 for the
            ' first month, and 85 + 70 = 155 for the second; the year and grand totals both come
            ' to 250.
            Assert.Equal({"수출1팀|202611|ST-1001|T/C 20S 후라이스|55|24.8",
                          "수출1팀|202612|ST-1001|T/C 20S 후라이스|85|38.2",
                          "수출1팀||소 계||140|63",
                          "영업1팀|202611|ST-1001|CVC 30S 싱글|40|18",
                          "영업1팀||소 계||40|18",
                          "영업2팀|202612|ST-1001|CVC 30S 싱글|70|31.5",
                          "영업2팀||소 계||70|31.5",
                          "   |월 계|202611||95|42.8",
                          "   |월 계|202612||155|69.7",
                          "    |년 계|2026||250|112.5",
                          " |합 계|||250|112.5"}, Ui.Rows(report.vS1, 8))
        Finally
            Close(report)
        End Try
    End Sub

    <Fact>
    Public Sub AStockThatComesToNothingTotalsExactlyZero()
        Dim report As P_REPORT_FORMAT = Search("업체별ToolStripMenuItem13", "ST-1001")
        Try
            ' The stock rows cancel out, and the total must read 0 in both columns with no
            ' leftover fraction.
            Assert.Equal(" |합 계|||0|0", Ui.Rows(report.vS1, 8).Last())
        Finally
            Close(report)
        End Try
    End Sub

    <Fact>
    Public Sub ASearchNeedsAKnownStyleAndSaysWhenNothingMatches()
        Ui.Messages.Clear()
        ' An empty style raises the first message, an unknown style the second, and a known style
        ' without rows the third.
        Dim report As P_REPORT_FORMAT = Search("업체별ToolStripMenuItem5", "")
        Try
            Ui.Run(Sub()
                       report.objSTYLE.Data = "NO-SUCH"
                       report.btnSearch.PerformClick()
                       report.objSTYLE.Data = "ST-1002"
                       report.btnSearch.PerformClick()
                   End Sub)
            Assert.Equal({"[S/#]를 [선택]하여 주십시오.", "스타일 번호를 확인해 주세요.", "[조건]을 만족하는 [자료]가 없습니다."}, Ui.Messages)
            ' With no rows found, the grid keeps only its 9 heading rows and the header's customer
            ' stays empty.
            Assert.Equal(9, report.vS1.ActiveSheet.RowCount)
            Assert.Equal("사업장: 베트남 (주)velsarix  업체: ", report.vS1.ActiveSheet.Cells(0, 0).Text)
        Finally
            Close(report)
        End Try
    End Sub

    <Fact>
    Public Sub ASearchThatFailsOnTheServerLeavesTheGridInUse()
        Dim report As P_REPORT_FORMAT = CType(Ui.Open("업체별ToolStripMenuItem5"), P_REPORT_FORMAT)
        Try
            ' The report names a procedure that the server lacks.
            GetType(P_REPORT_FORMAT).GetField("xPROCEDURE", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(report, "USP_NO_SUCH")
            Ui.Messages.Clear()
            Ui.Run(Sub()
                       report.objSTYLE.Data = "ST-1001"
                       report.btnSearch.PerformClick()
                   End Sub)
            ' The server's error reaches the user as one message that names the procedure.
            Assert.Contains("USP_NO_SUCH", Ui.Messages.Single())
            ' After the failure the grid is enabled and visible, the progress panel is hidden and
            ' the wait cursor is gone.
            Assert.Equal({True, True, False, False}, {report.vS1.Enabled, report.vS1.Visible, report.PanelP11.Visible, report.Cursor Is Cursors.WaitCursor})
        Finally
            Close(report)
        End Try
    End Sub

    <Fact>
    Public Sub TheProcessComesFromTheCaptionOrFromTheProcessMenu()
        ' The last row of the grid, read from row 8, is the grand total.
        Dim total As Func(Of P_REPORT_FORMAT, String) = Function(r) Ui.Rows(r.vS1, 8).Last()
        Dim knitting As P_REPORT_FORMAT = Search("M_ORD_CANCEL_KNITTING", "ST-1001")
        Dim all As P_REPORT_FORMAT = Search("M_ORD_CANCEL", "ST-1001")
        Dim batching As P_REPORT_FORMAT = Search("배색ToolStripMenuItem1", "ST-1001")
        Try
            ' Order cancellations: four rows in each of four process groups.
            Assert.Equal(" |합 계|||250|112.5", total(knitting))
            ' All cancellations give four times the knitting group: 4 × 250 = 1000 and 4 × 112.5 =
            ' 450.
            Assert.Equal(" |합 계|||1000|450", total(all))
            ' The batching report keeps only two of the four rows, each with its own subtotal.
            Assert.Equal({"대성물산|20261120|ST-1001|T/C 20S 후라이스|55|24.8",
                          "대성물산||소 계||55|24.8",
                          "한빛섬유|20261203|ST-1001|CVC 30S 싱글|70|31.5",
                          "한빛섬유||소 계||70|31.5"}, Ui.Rows(batching.vS1, 8).Take(4))
        Finally
            Close(knitting)
            Close(all)
            Close(batching)
        End Try
    End Sub

    <Fact>
    Public Sub TheCoverSheetSearchesTheProcedureOfItsSheet()
        Dim cover As P_REPORT_FORMAT = CType(Ui.Open("편직커버지ToolStripMenuItem"), P_REPORT_FORMAT)
        Try
            Ui.Run(Sub()
                       ' The cover has 8 sheets, and index 6 is chosen before the search so that
                       ' its procedure is used.
                       Assert.Equal(8, cover.vS1.Sheets.Count)
                       cover.vS1.ActiveSheetIndex = 6
                       cover.objSTYLE.Data = "ST-1001"
                       cover.objDATE.SDATE = #11/1/2026#
                       cover.objDATE.EDATE = #12/31/2026#
                       cover.btnSearch.PerformClick()
                   End Sub)
            ' Knitting stock, input less output as of the end date, by process.
            Assert.Equal("KNITTING|20261105|ST-1001|CVC 30S 싱글|5|2.2|3000", Ui.Rows(cover.vS1, 8).First())
            ' The title of the chosen sheet ends in the stock-status wording.
            Assert.EndsWith("재고 현황", cover.vS1.ActiveSheet.Cells(3, 3).Text)
        Finally
            Close(cover)
        End Try
    End Sub
End Class
