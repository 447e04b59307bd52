Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The daily report (일보) items, in menu order: each opens a new report form in frmActive, shown
    ''' by M_L_CTRL.FRM_SHOW with its caption and False.
    ''' </summary>
    Private Sub 영업팀별월별ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem2.Click

        ' Every handler in this file has this shape: a new instance is built on each click and
        ' stored in frmActive, which replaces the reference to the form opened before, and then it
        ' is passed to FRM_SHOW with this main form, a caption and False; only the class and the
        ' caption differ from handler to handler.
        frmActive = New P_PFP91004_CUSTOMER_3M()
        ' The caption passed here is the only report title this file sets, so renaming a report
        ' means editing this string; the trailing False is the same in every handler.
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 배색 지시 일보", False)

    End Sub

    ''' <summary>
    ''' In every handler of this file the class suffix and the caption agree: classes ending in _6
    ''' or _6w get 업체별 captions, those ending in _3 or _3w get 영업팀별, and a trailing M means a 월
    ''' caption while its absence means 일. The P_PFP91005 handlers, all named with 3, come in the
    ''' order company day, company month, team day, team month.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem3.Click

        frmActive = New P_PFP91005_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 배색 투입 일보", False)

    End Sub

    ''' <summary>
    ''' Same report as the handler above at month level; only the M class and the 월 caption change.
    ''' </summary>
    Private Sub 업체별월별ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem3.Click

        frmActive = New P_PFP91005_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 배색 투입 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem3.Click

        ' Switching the _6 class for the _3 class is what turns the company report into the team
        ' one.
        frmActive = New P_PFP91005_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 배색 투입 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem3.Click

        ' Team month form; with the three above it completes the P_PFP91005 set of four.
        frmActive = New P_PFP91005_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 배색 투입 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP91006 handlers keep the same four-way order, with item names ending in 4; the
    ''' number in an item name does not match the class number, so look a report up by its class
    ''' rather than its handler name.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem4.Click

        frmActive = New P_PFP91006_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 염색 계획 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem4.Click

        frmActive = New P_PFP91006_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 염색 계획 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem4.Click

        frmActive = New P_PFP91006_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 염색 계획 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem4.Click

        ' Team month form of P_PFP91006, named with 4 like its three siblings.
        frmActive = New P_PFP91006_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 염색 계획 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP91007, with items ending in 5 and the same order again; its captions say 생산 where the
    ''' P_PFP91006 ones say 계획.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem5.Click

        frmActive = New P_PFP91007_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 염색 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem5.Click

        ' Company month form of P_PFP91007, the 생산 counterpart of the 계획 form opened by
        ' 업체별월별ToolStripMenuItem4.
        frmActive = New P_PFP91007_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 염색 생산 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem5.Click

        frmActive = New P_PFP91007_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 염색 생산 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem5.Click

        ' Team month form closing the P_PFP91007 set.
        frmActive = New P_PFP91007_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 염색 생산 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP91008 captions are word for word those of the P_PFP92007 handlers further down, so
    ''' two different classes open under the same window title.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem6.Click

        frmActive = New P_PFP91008_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 가공 중간 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem6.Click

        frmActive = New P_PFP91008_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 가공 중간 생산 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem6.Click

        frmActive = New P_PFP91008_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 가공 중간 생산 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem6.Click

        ' Team month form of P_PFP91008, with the caption also passed by the
        ' P_PFP92007_CUSTOMER_3M handler.
        frmActive = New P_PFP91008_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 가공 중간 생산 일보", False)

    End Sub

    ''' <summary>
    ''' Same caption overlap here: the P_PFP91009 titles repeat in the P_PFP92008 handlers.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem7.Click

        frmActive = New P_PFP91009_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 가공 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem7.Click

        frmActive = New P_PFP91009_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 가공 생산 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem7.Click

        frmActive = New P_PFP91009_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 가공 생산 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem7.Click

        ' Team month form of P_PFP91009, titled like P_PFP92008_CUSTOMER_3M.
        frmActive = New P_PFP91009_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 가공 생산 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP91010 titles likewise repeat in the P_PFP92009 handlers; only the class tells the
    ''' two reports apart.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem8.Click

        frmActive = New P_PFP91010_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 품질 검사 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem8.Click

        frmActive = New P_PFP91010_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 품질 검사 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem8.Click

        frmActive = New P_PFP91010_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 품질 검사 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem8.Click

        ' Team month form of P_PFP91010, titled like P_PFP92009_CUSTOMER_3M.
        frmActive = New P_PFP91010_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 품질 검사 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP91011 titles repeat in the P_PFP92001 handlers, whose items end in different
    ''' numbers.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem9.Click

        frmActive = New P_PFP91011_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 색지 입고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem9.Click

        frmActive = New P_PFP91011_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem9.Click

        frmActive = New P_PFP91011_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem9.Click

        ' Team month form of P_PFP91011, the last group whose four item names share one number.
        frmActive = New P_PFP91011_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 색지 입고 일보", False)

    End Sub

    ''' <summary>
    ''' From the P_PFP91012 group on, item numbers no longer go one per group: its four handlers end
    ''' in 10, 11, 10 and 10, and names ending in 10 also appear among the P_PFP92001 handlers for a
    ''' different report.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem10.Click

        frmActive = New P_PFP91012_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' Despite its 일별 item name, this handler opens the month class P_PFP91012_CUSTOMER_6M with a 월
    ''' caption; the class and caption decide what the user gets.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem11.Click

        frmActive = New P_PFP91012_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 색지 출고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem10.Click

        frmActive = New P_PFP91012_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 색지 출고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem10.Click

        ' Both team items of P_PFP91012 carry 10 in their names, day and month alike.
        frmActive = New P_PFP91012_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP91013 items end in 28, 24, 27 and 25, and these 반품 색지 입고 titles repeat in the
    ''' P_PFP92012 handlers.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem28.Click

        frmActive = New P_PFP91013_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 반품 색지 입고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem24.Click

        frmActive = New P_PFP91013_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 반품 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem27.Click

        frmActive = New P_PFP91013_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem25.Click

        ' Team month form of P_PFP91013, titled like P_PFP92012_CUSTOMER_3M.
        frmActive = New P_PFP91013_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 반품 색지 입고 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP91014 items end in 29, 25 and 28, and the team month item has a name of its own
    ''' with no number.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem29.Click

        frmActive = New P_PFP91014_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 반품 색지 출고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem25.Click

        frmActive = New P_PFP91014_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 반품 색지 출고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem28.Click

        frmActive = New P_PFP91014_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' The 월일별 item name aside, this opens the team month class P_PFP91014_CUSTOMER_3M with a 월
    ''' caption.
    ''' </summary>
    Private Sub 영업팀별월일별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월일별ToolStripMenuItem.Click

        frmActive = New P_PFP91014_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 반품 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP90000 items are named by measure instead of period: the 수량 items open P_6 or P_3
    ''' with 수주량 captions, the 금액 items open P_6w or P_3w with 수주금 captions, and all four are day
    ''' (일) reports.
    ''' </summary>
    Private Sub 업체별수량ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별수량ToolStripMenuItem.Click

        frmActive = New P_PFP90000_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 오더 수주량 현황", False)

    End Sub

    Private Sub 업체별금액ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별금액ToolStripMenuItem.Click

        ' The w class gives the 금액 view of the company report opened just above.
        frmActive = New P_PFP90000_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 오더 수주금 현황", False)

    End Sub

    Private Sub 영업팀별수량ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별수량ToolStripMenuItem.Click

        ' Team counterpart of the company 수량 item: P_3 instead of P_6 and an 영업팀별 caption.
        frmActive = New P_PFP90000_CUSTOMER_P_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 오더 수주량 현황", False)

    End Sub

    Private Sub 영업팀별금액ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별금액ToolStripMenuItem.Click

        ' Team 금액 view, pairing with the team 수량 item above as the company pair does.
        frmActive = New P_PFP90000_CUSTOMER_P_3w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 오더 수주금 현황", False)

    End Sub

    ''' <summary>
    ''' The P_PFP92001 group reuses the titles of P_PFP91011, with items ending in 12, 10, 11 and
    ''' 11.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem12.Click

        frmActive = New P_PFP92001_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 색지 입고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem10.Click

        frmActive = New P_PFP92001_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem11.Click

        frmActive = New P_PFP92001_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem11.Click

        ' Team month form of P_PFP92001, titled like P_PFP91011_CUSTOMER_3M.
        frmActive = New P_PFP92001_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 색지 입고 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP92002 company items are numbered 13 and 14.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem13.Click

        frmActive = New P_PFP92002_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 색지 투입 일보", False)

    End Sub

    Private Sub 업체별일별ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem14.Click

        ' Builds the same class with the same caption as the 업체별일별ToolStripMenuItem13 handler just
        ' above, so those two menu items open identical windows.
        frmActive = New P_PFP92002_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 색지 투입 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem12.Click

        ' The P_PFP92002 team items keep the usual day then month order, both numbered 12.
        frmActive = New P_PFP92002_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 색지 투입 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem12.Click

        frmActive = New P_PFP92002_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 색지 투입 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92003, items ending in 15, 11, 13 and 13: the 수주 reports, whose titles appear only in
    ''' this group.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem15.Click

        frmActive = New P_PFP92003_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 수주 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem11.Click

        frmActive = New P_PFP92003_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 수주 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem13.Click

        frmActive = New P_PFP92003_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 수주 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem13.Click

        ' Team month form of P_PFP92003.
        frmActive = New P_PFP92003_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 수주 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92004, the 작업 지시 reports, in the usual four-way order with items ending in 16, 12, 14
    ''' and 14.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem16.Click

        frmActive = New P_PFP92004_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 작업 지시 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem12.Click

        frmActive = New P_PFP92004_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 작업 지시 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem14.Click

        frmActive = New P_PFP92004_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 작업 지시 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem14.Click

        frmActive = New P_PFP92004_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 작업 지시 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92005 opens the 나염 계획 reports and P_PFP92006 after it the 나염 생산 ones, both in the usual
    ''' order.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem17.Click

        frmActive = New P_PFP92005_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 나염 계획 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem13.Click

        frmActive = New P_PFP92005_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 나염 계획 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem15.Click

        frmActive = New P_PFP92005_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 나염 계획 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem15.Click

        frmActive = New P_PFP92005_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 나염 계획 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92006, items ending in 18, 14, 16 and 16.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem18.Click

        frmActive = New P_PFP92006_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 나염 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem14.Click

        frmActive = New P_PFP92006_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 나염 생산 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem16.Click

        frmActive = New P_PFP92006_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 나염 생산 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem16.Click

        ' Team month form of P_PFP92006, the 생산 counterpart of P_PFP92005_CUSTOMER_3M.
        frmActive = New P_PFP92006_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 나염 생산 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP92007 titles are those already used by P_PFP91008.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem19.Click

        frmActive = New P_PFP92007_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 가공 중간 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem15.Click

        frmActive = New P_PFP92007_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 가공 중간 생산 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem17.Click

        frmActive = New P_PFP92007_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 가공 중간 생산 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem17.Click

        ' Team month form of P_PFP92007, titled like P_PFP91008_CUSTOMER_3M.
        frmActive = New P_PFP92007_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 가공 중간 생산 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP92008 titles repeat those of P_PFP91009.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem20.Click

        frmActive = New P_PFP92008_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 가공 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem16.Click

        frmActive = New P_PFP92008_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 가공 생산 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem18.Click

        frmActive = New P_PFP92008_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 가공 생산 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem18.Click

        ' Team month form of P_PFP92008, titled like P_PFP91009_CUSTOMER_3M.
        frmActive = New P_PFP92008_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 가공 생산 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP92009 titles repeat those of P_PFP91010.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem21.Click

        frmActive = New P_PFP92009_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 품질 검사 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem17.Click

        frmActive = New P_PFP92009_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 품질 검사 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem19.Click

        frmActive = New P_PFP92009_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 품질 검사 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem19.Click

        ' Team month form of P_PFP92009, titled like P_PFP91010_CUSTOMER_3M.
        frmActive = New P_PFP92009_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 품질 검사 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92010 and the P_PFP92011 group after it give the 제품 입고 and 제품 출고 reports, each in
    ''' company day, company month, team day, team month order.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem22.Click

        frmActive = New P_PFP92010_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 제품 입고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem18.Click

        frmActive = New P_PFP92010_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 제품 입고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem20.Click

        frmActive = New P_PFP92010_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 제품 입고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem20.Click

        frmActive = New P_PFP92010_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 제품 입고 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92011, items ending in 23, 19, 21 and 21.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem23.Click

        frmActive = New P_PFP92011_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 제품 출고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem19.Click

        frmActive = New P_PFP92011_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 제품 출고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem21.Click

        frmActive = New P_PFP92011_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 제품 출고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem21.Click

        frmActive = New P_PFP92011_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 제품 출고 일보", False)

    End Sub

    ''' <summary>
    ''' The P_PFP92012 titles repeat those of P_PFP91013.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem24.Click

        frmActive = New P_PFP92012_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 반품 색지 입고 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem20.Click

        frmActive = New P_PFP92012_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 반품 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem22.Click

        frmActive = New P_PFP92012_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 입고 일보", False)

    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem22.Click

        ' Team month form of P_PFP92012, titled like P_PFP91013_CUSTOMER_3M.
        frmActive = New P_PFP92012_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 반품 색지 입고 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92013 handlers: company day, company month, then two team items numbered 23 and 24.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem25.Click

        frmActive = New P_PFP92013_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 반품 색지 투입 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem21.Click

        frmActive = New P_PFP92013_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 반품 색지 투입 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem23.Click

        frmActive = New P_PFP92013_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 투입 일보", False)

    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem24.Click

        ' Builds the same P_PFP92013_CUSTOMER_3 class with the same caption as the
        ' 영업팀별일별ToolStripMenuItem23 handler above, so both menu items open identical team day
        ' windows.
        frmActive = New P_PFP92013_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 투입 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92014 has company day and month handlers whose captions add 나염 생산 to the 반품 색지 wording.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem26.Click

        frmActive = New P_PFP92014_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 반품 색지 나염 생산 일보", False)

    End Sub

    Private Sub 업체별월별ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem22.Click

        ' Company month form of P_PFP92014, following the same M and 월 rule as every handler
        ' above.
        frmActive = New P_PFP92014_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 반품 색지 나염 생산 일보", False)

    End Sub

End Class
