Imports FarPoint.Win.Spread

''' <summary>The report windows with forms of their own: DEBIT NOTE, the colour fabric output report and the print settings.</summary>
<Collection("Ui")>
Public Class FormTests


    <Fact>
    Public Sub TheDebitNoteListsACustomersChargesOfTheMonthWithTotals()
        ' The window is opened by its menu item's name and cast to the class that item is expected
        ' to create.
        Dim note As P_PFP94211_CUSTOMER = CType(Ui.Open("DEBITToolStripMenuItem"), P_PFP94211_CUSTOMER)
        Try
            ' Cleared so that the assertion below sees only the messages raised by this search.
            Ui.Messages.Clear()
            Ui.Run(Sub() note.btnSearch.PerformClick())
            ' A search with no customer chosen stops at a single message.
            Assert.Equal({"업체 선택 후 다시 검색 하시기 바랍니다. "}, Ui.Messages)
            ' The search stopped for want of a customer, here and at the form's load, leaves the sheet in use.
            Assert.Equal({True, False}, {note.vS1.Enabled, note.PanelP11.Visible})

            ' The customer name is queued before the title button opens the pick-list, and the
            ' code the pick yields is checked next.
            Ui.Picks.Enqueue("한빛섬유")
            Ui.Run(Sub() note.objGCODE.btnTitle.PerformClick())
            Assert.Equal("000101", note.objGCODE.Code)
            Ui.Run(Sub()
                       note.objYEAR.cboText.Text = "2026-11"
                       note.btnSearch.PerformClick()
                   End Sub)
            Dim sheet As SheetView = note.vS1.ActiveSheet
            ' Rows 0 to 10 are the note's heading: the customer is on row 4, the month on row 8
            ' and the unit on row 10.
            Assert.Equal("TO : 한빛섬유", sheet.Cells(4, 0).Text)
            Assert.Equal(" <  2026-11 >", sheet.Cells(8, 8).Text)
            Assert.Equal("(KG)", sheet.Cells(10, 5).Text)
            ' Charge rows start at row 11; 3111.11 is 56000 divided by 18 to two places, and the
            ' trailing bar leaves the last cell empty.
            Assert.Equal("1|NORTH LINE|ST-1001|CVC 30S 싱글|NAVY|18|3111.11|56000|5600|", Ui.Rows(note.vS1, 11)(0))
            ' Each total row puts its label one column further left: the style total in column 2,
            ' the buyer total in column 1 and the grand total in column 0.
            Assert.Equal({"   STYLE TOTAL", "18", "", "56000", "5600"}, {sheet.Cells(12, 2).Text, sheet.Cells(12, 5).Text, sheet.Cells(12, 6).Text, sheet.Cells(12, 7).Text, sheet.Cells(12, 8).Text})
            Assert.Equal("   BUYER TOTAL", sheet.Cells(13, 1).Text)
            Assert.Equal({"   TOTAL", "56000"}, {sheet.Cells(14, 0).Text, sheet.Cells(14, 7).Text})
            ' One charge row plus its three total rows ends at row 14, so nothing follows the
            ' grand total.
            Assert.Equal(15, sheet.RowCount)
            Assert.Equal({"전체", "DYEING"}, note.objRGCD.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Finally
            Ui.Run(Sub() note.Close())
        End Try
    End Sub

    <Fact>
    Public Sub TheColourFabricOutputReportGroupsBySheetAndOnlyTheLastSheetMayDropTheDetail()
        Dim report As P_PFP90007_CUSTOMER_6 = CType(Ui.Open("업체별ToolStripMenuItem6"), P_PFP90007_CUSTOMER_6)
        Try
            Ui.Run(Sub()
                       ' On the first sheet the detail box is locked and ticked, so that sheet
                       ' keeps its detail.
                       Assert.False(report.objSEBUCHK.objCheck(0).Enabled)
                       Assert.True(report.objSEBUCHK.objCheck(0).Checked)
                       report.objDATE.SDATE = #11/1/2026#
                       report.objDATE.EDATE = #12/31/2026#
                       report.btnSearch.PerformClick()
                   End Sub)
            ' Expected rows start at row 3, and every amount is 1600 per unit: 52 × 1600 = 83200
            ' on the first row, and 320 × 1600 = 512000 on the total.
            Assert.Equal({"20261105|ST-1001|52|23.4|83200", "20261105|소 계|52|23.4|83200"}, Ui.Rows(report.vS1, 3).Take(2))
            Assert.Equal("합 계||320|144|512000", Ui.Rows(report.vS1, 3).Last())

            Ui.Run(Sub()
                       ' Sheet index 5 unlocks the box, and left unticked it drops the detail, so
                       ' one row per customer remains.
                       report.vS1.ActiveSheetIndex = 5
                       Assert.True(report.objSEBUCHK.objCheck(0).Enabled)
                       Assert.False(report.objSEBUCHK.objCheck(0).Checked)
                       report.btnSearch.PerformClick()
                   End Sub)
            ' The customer rows add up to the total: 178 + 142 = 320, 80.2 + 63.8 = 144 and 284800
            ' + 227200 = 512000.
            Assert.Equal({"대성물산||178|80.2|284800", "한빛섬유||142|63.8|227200", "합 계||320|144|512000"}, Ui.Rows(report.vS1, 3))
        Finally
            Ui.Run(Sub() report.Close())
        End Try
    End Sub

    <Fact>
    Public Sub TheCustomersDivisionPartAndTeamListsNarrowTheSearch()
        Dim report As P_PFP90007_CUSTOMER_6 = CType(Ui.Open("업체별ToolStripMenuItem6"), P_PFP90007_CUSTOMER_6)
        Try
            Ui.Picks.Enqueue("한빛섬유")
            Ui.Run(Sub()
                       report.btnCond.PerformClick()
                       report.objGCODE.btnTitle.PerformClick()
                   End Sub)
            Ui.Run(Sub()
                       ' Each list's Data holds its entries joined by semicolons with the
                       ' all-entry first, so index 1 is the first real entry.
                       Assert.Equal("사업본부 전체;의류사업본부", report.objDEPT.Data)
                       report.objDEPT.cboText.SelectedIndex = 1
                       ' Choosing a division refills the part list, and choosing a part refills
                       ' the team list, so each list is checked only after the choice above it.
                       Assert.Equal("사업부 전체;니트사업부;우븐사업부", report.objPART.Data)
                       report.objPART.cboText.SelectedIndex = 2
                       Assert.Equal("팀 전체;영업2팀", report.objTEAM.Data)
                       report.objTEAM.cboText.SelectedIndex = 1
                       report.objDATE.SDATE = #11/1/2026#
                       report.objDATE.EDATE = #12/31/2026#
                       report.btnSearch.PerformClick()
                   End Sub)
            ' 영업2팀 has only the 3 December rows, one in each process group.
            Assert.Equal({"20261203|ST-1001|90|40.4|144000", "20261203|소 계|90|40.4|144000", "합 계||90|40.4|144000"}, Ui.Rows(report.vS1, 3))
        Finally
            Ui.Run(Sub() report.Close())
        End Try
    End Sub

    <Fact>
    Public Sub ThePrintSettingsAreAddedChangedAndDeleted()
        Dim form As P_REPORT = CType(Ui.Open("MENUREPORTUPLOAD"), P_REPORT)
        Try
            ' The window opens with every field and every choice in sight.
            Dim hidden As Func(Of Control, IEnumerable(Of String)) = Nothing
            ' Recurses through every nested control and names each visible one whose bounds spill
            ' outside its parent's client area; the Nothing assignment above lets the lambda call
            ' itself.
            hidden = Function(c) c.Controls.Cast(Of Control).Where(Function(x) x.Visible AndAlso Not c.ClientRectangle.Contains(x.Bounds)).Select(Function(x) x.GetType().Name & " " & x.Text).Concat(c.Controls.Cast(Of Control).SelectMany(hidden))
            Ui.Run(Sub() Assert.Empty(hidden(form.pnlTop)))
            Ui.Messages.Clear()
            Ui.Run(Sub()
                       form.objNAME.Data = "TEST_REPORT"
                       form.objTOP.Data = "abc"
                       ' The first save is refused because the top margin is not a number; the
                       ' second, with valid values, goes through without a message.
                       form.tsbMain2.PerformButtonClick()
                       form.objTOP.Data = "10"
                       form.objBOTTOM.Data = "20"
                       form.objREPEAT.Data = "3"
                       ' The stored settings are one below the indexes chosen: orientation index 3
                       ' is saved as 2, and centering index 2 is saved as 1.
                       form.objORIENT.SelectIndex = 3
                       form.objCENTER.SelectIndex = 2
                       form.tsbMain2.PerformButtonClick()
                   End Sub)
            Assert.Equal({"[위 여백]은 숫자로 입력하여 주십시오."}, Ui.Messages)
            ' SEARCH_REPORT returns whether the named row exists, and the values read from
            ' D_REPORT are checked afterwards.
            Assert.True(T_REPORT.SEARCH_REPORT(True, " WHERE REPORT_NAME = 'TEST_REPORT' "))
            Assert.Equal({10, 20, 3, 2, 1}, {D_REPORT.MARGIN_TOP, D_REPORT.MARGIN_BOTTON, D_REPORT.REPEATROWEND, D_REPORT.ORIENTATION, D_REPORT.CENTERING})
            ' Five settings were listed before this one was added, as the count after the delete
            ' shows.
            Assert.Equal(6, form.grdREPORT.Rows.Count)

            Ui.Run(Sub()
                       form.objTOP.Data = "15"
                       ' Saving under an existing name changes that row instead of adding one, so
                       ' the grid still counts 6.
                       form.tsbMain2.PerformButtonClick()
                   End Sub)
            Assert.True(T_REPORT.SEARCH_REPORT(True, " WHERE REPORT_NAME = 'TEST_REPORT' "))
            Assert.Equal(15, D_REPORT.MARGIN_TOP)
            Assert.Equal(6, form.grdREPORT.Rows.Count)

            Ui.Run(Sub() form.tsbMain3.PerformButtonClick())
            ' The delete asks for confirmation, naming the report, before the row goes.
            Assert.Equal("[TEST_REPORT]를 삭제하시겠습니까?", Ui.Messages.Last())
            Assert.False(T_REPORT.SEARCH_REPORT(True, " WHERE REPORT_NAME = 'TEST_REPORT' "))
            Assert.Equal(5, form.grdREPORT.Rows.Count)
        Finally
            Ui.Run(Sub() form.Close())
        End Try
    End Sub
End Class
