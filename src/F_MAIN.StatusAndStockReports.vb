' Menu click handlers on the main window, each opening one report or status form: daily and
' monthly reports, quantity and amount status views, stock reports, settlement statements, billing
' and payment views, per-item status and process reports. Nearly every handler builds a fresh form
' instance, stores it in the shared frmActive field, and passes it to M_L_CTRL.FRM_SHOW with Me, a
' Korean caption and False. The five process-report handlers at the end differ: they first write a
' process code into M_L_VAR.Pub.GJCODE, then create P_RPT_REPORT_GONG in a local variable and pass
' True, which leaves frmActive unchanged. No handler reads sender or e, so what a menu item opens
' depends only on which handler its Handles clause binds it to.
Option Explicit On

Imports System.Windows.Forms

Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each click constructs a new P_PFP92014_CUSTOMER_3, so clicking twice builds two separate
    ''' instances rather than reusing the first one.
    ''' </summary>
    Private Sub 영업팀별일별ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem25.Click

        ' Assigning to frmActive replaces the reference left by any earlier click, and nothing in
        ' this handler closes or disposes the form that reference pointed to.
        frmActive = New P_PFP92014_CUSTOMER_3()
        ' Apart from the form type, the caption string is the only argument that differs from the
        ' sibling handlers. The trailing False matches every handler here except the
        ' P_RPT_REPORT_GONG ones, which pass True.
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 나염 생산 일보", False)

    End Sub

    ''' <summary>
    ''' This is the monthly counterpart of the handler above: the class gains an M suffix and the
    ''' caption swaps 일 for 월. The same day/month pairing repeats for P_PFP92015 and for P_PFP91017
    ''' through P_PFP91020, P_PFP92016 and P_PFP92017.
    ''' </summary>
    Private Sub 영업팀별월별ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem23.Click

        frmActive = New P_PFP92014_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 반품 색지 나염 생산 일보", False)

    End Sub

    ''' <summary>
    ''' Company-level variants use a class ending in _6, and sales-team variants end in _3. In this
    ''' file, every _3 or _3M class is shown under a caption beginning with 영업팀별.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem27.Click

        frmActive = New P_PFP92015_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 반품 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' This is the monthly partner of the daily handler just above, pairing P_PFP92015_CUSTOMER_6M
    ''' with P_PFP92015_CUSTOMER_6.
    ''' </summary>
    Private Sub 업체별월별ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem23.Click

        frmActive = New P_PFP92015_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 반품 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' The number at the end of a menu item name (26 here, 24 in the next handler) does not follow
    ''' the order of the forms it opens. Locate a handler by its Handles clause or form class, not
    ''' by that number.
    ''' </summary>
    Private Sub 영업팀별일별ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem26.Click

        frmActive = New P_PFP92015_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 반품 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' This pairs with the handler above: the _3M class and the 월 caption mirror _3 and 일.
    ''' </summary>
    Private Sub 영업팀별월별ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem24.Click

        frmActive = New P_PFP92015_CUSTOMER_3M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 월 반품 색지 출고 일보", False)

    End Sub

    ''' <summary>
    ''' This starts the sales-team sample series P_PFP92601 to P_PFP92605, with one class per
    ''' caption. Only this first handler has a Korean menu name; the other four are bound to
    ''' ToolStripMenuItem14 to ToolStripMenuItem17 in order.
    ''' </summary>
    Private Sub 수주일보ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수주일보ToolStripMenuItem.Click

        frmActive = New P_PFP92601_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 견본 수주 일보", False)

    End Sub

    ''' <summary>
    ''' Handles ties this method to ToolStripMenuItem14, which must exist as a WithEvents member of
    ''' F_MAIN. Renaming that menu item without updating this clause stops the code from compiling.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click

        frmActive = New P_PFP92602_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 견본 제도 일보", False)

    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click

        frmActive = New P_PFP92603_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 견본 제판 일보", False)

    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click

        frmActive = New P_PFP92604_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 견본 조색 일보", False)

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click

        frmActive = New P_PFP92605_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 견본 샘플 일보", False)

    End Sub

    ''' <summary>
    ''' In the B/T series P_PFP91701 to P_PFP91707, Korean-named items (접수, 미진행, 미발송, 미채택) take the
    ''' odd class numbers. ToolStripMenuItem19, 20 and 21 take 91702, 91704 and 91706.
    ''' </summary>
    Private Sub BT접수현황ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT접수현황ToolStripMenuItem.Click

        frmActive = New P_PFP91701_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 접수 일보", False)

    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click

        frmActive = New P_PFP91702_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 진행 일보", False)

    End Sub

    ''' <summary>
    ''' BT미진행일보ToolStripMenuItem opens 91703, which sits between ToolStripMenuItem19 (91702) and
    ''' ToolStripMenuItem20 (91704) in class order.
    ''' </summary>
    Private Sub BT미진행일보ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT미진행일보ToolStripMenuItem.Click

        frmActive = New P_PFP91703_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 미진행 일보", False)

    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click

        frmActive = New P_PFP91704_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 발송 일보", False)

    End Sub

    ''' <summary>
    ''' BT미발송일보ToolStripMenuItem opens 91705, which falls between the classes opened by
    ''' ToolStripMenuItem20 and ToolStripMenuItem21.
    ''' </summary>
    Private Sub BT미발송일보ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT미발송일보ToolStripMenuItem.Click

        frmActive = New P_PFP91705_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 미발송 일보", False)

    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click

        frmActive = New P_PFP91706_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 채택 일보", False)

    End Sub

    Private Sub BT미채택일보ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT미채택일보ToolStripMenuItem.Click

        frmActive = New P_PFP91707_CUSTOMER_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 B/T 미채택 일보", False)

    End Sub

    ''' <summary>
    ''' This begins the company-level quantity/amount pairs. A 수량 handler opens a class without the
    ''' w suffix and a caption ending in 량, while its 금액 partner opens the w class with a caption
    ''' ending in 금. For example, P_PFP90001_CUSTOMER_P_6 shows 입고량 and P_PFP90001_CUSTOMER_P_6w
    ''' shows 입고금.
    ''' </summary>
    Private Sub 업체별수량ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별수량ToolStripMenuItem1.Click

        frmActive = New P_PFP90001_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 원단 입고량 현황", False)

    End Sub
    ''' <summary>
    ''' The number suffixes run in opposite directions in this block. 업체별수량ToolStripMenuItemN pairs
    ''' with 업체별금액ToolStripMenuItem(6−N), so 수량2 and 금액4 both open P_PFP90002 classes, and 금액1
    ''' belongs to 90005.
    ''' </summary>
    Private Sub 업체별금액ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별금액ToolStripMenuItem5.Click

        frmActive = New P_PFP90001_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 원단 입고금 현황", False)

    End Sub
    Private Sub 업체별수량ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별수량ToolStripMenuItem2.Click

        frmActive = New P_PFP90002_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 원단 투입량 현황", False)

    End Sub
    Private Sub 업체별금액ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별금액ToolStripMenuItem4.Click

        frmActive = New P_PFP90002_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 원단 투입금 현황", False)

    End Sub
    Private Sub 업체별수량ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별수량ToolStripMenuItem3.Click

        frmActive = New P_PFP90003_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 나염 생산량 현황", False)

    End Sub
    Private Sub 업체별금액ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별금액ToolStripMenuItem3.Click

        frmActive = New P_PFP90003_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 나염 생산금 현황", False)

    End Sub
    Private Sub 업체별수량ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별수량ToolStripMenuItem4.Click

        frmActive = New P_PFP90004_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 가공 생산량 현황", False)

    End Sub
    Private Sub 업체별금액ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별금액ToolStripMenuItem2.Click

        frmActive = New P_PFP90004_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 가공 생산금 현황", False)

    End Sub
    Private Sub 업체별수량ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별수량ToolStripMenuItem5.Click

        frmActive = New P_PFP90005_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 원단 출고량 현황", False)

    End Sub
    Private Sub 업체별금액ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별금액ToolStripMenuItem1.Click

        frmActive = New P_PFP90005_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 원단 출고금 현황", False)

    End Sub
    ''' <summary>
    ''' The sales-team block mirrors the company block one for one, using _P_3 and _P_3w classes. It
    ''' follows the same 6−N numbering: 영업팀별수량ToolStripMenuItem4 and 영업팀별금액ToolStripMenuItem2 both
    ''' open P_PFP90004 classes.
    ''' </summary>
    Private Sub 영업팀별수량ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별수량ToolStripMenuItem1.Click

        frmActive = New P_PFP90001_CUSTOMER_P_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 원단 입고량 현황", False)

    End Sub
    Private Sub 영업팀별금액ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별금액ToolStripMenuItem5.Click

        frmActive = New P_PFP90001_CUSTOMER_P_3w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 원단 입고금 현황", False)

    End Sub
    Private Sub 영업팀별수량ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별수량ToolStripMenuItem2.Click

        frmActive = New P_PFP90002_CUSTOMER_P_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 원단 투입량 현황", False)

    End Sub
    Private Sub 영업팀별금액ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별금액ToolStripMenuItem4.Click

        frmActive = New P_PFP90002_CUSTOMER_P_3w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 원단 투입금 현황", False)

    End Sub
    Private Sub 영업팀별수량ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별수량ToolStripMenuItem3.Click

        frmActive = New P_PFP90003_CUSTOMER_P_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 나염 생산량 현황", False)

    End Sub
    Private Sub 영업팀별금액ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별금액ToolStripMenuItem3.Click

        frmActive = New P_PFP90003_CUSTOMER_P_3w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 나염 생산금 현황", False)

    End Sub
    Private Sub 영업팀별수량ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별수량ToolStripMenuItem4.Click

        frmActive = New P_PFP90004_CUSTOMER_P_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 가공 생산량 현황", False)

    End Sub
    Private Sub 영업팀별금액ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별금액ToolStripMenuItem2.Click

        frmActive = New P_PFP90004_CUSTOMER_P_3w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 가공 생산금 현황", False)

    End Sub
    Private Sub 영업팀별수량ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별수량ToolStripMenuItem5.Click

        frmActive = New P_PFP90005_CUSTOMER_P_3()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 원단 출고량 현황", False)

    End Sub
    Private Sub 영업팀별금액ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별금액ToolStripMenuItem1.Click

        frmActive = New P_PFP90005_CUSTOMER_P_3w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 일 원단 출고금 현황", False)

    End Sub
    ''' <summary>
    ''' Stock forms P_PFP91501 to P_PFP91504 are created with New and no parentheses. Visual Basic
    ''' treats this the same as calling the parameterless constructor with empty parentheses.
    ''' </summary>
    Private Sub 영업팀별ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem1.Click

        frmActive = New P_PFP91501_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 창고 생지 재고 일보", False)

    End Sub

    ''' <summary>
    ''' 영업팀별ToolStripMenuItem1 to 4 map in order to classes 91501 to 91504 with the _3 suffix.
    ''' </summary>
    Private Sub 영업팀별ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem2.Click

        frmActive = New P_PFP91502_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 염색 원단 재고 일보", False)

    End Sub

    Private Sub 영업팀별ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem3.Click

        frmActive = New P_PFP91503_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 가공 원단 재고 일보", False)

    End Sub

    Private Sub 영업팀별ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem4.Click

        frmActive = New P_PFP91504_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 창고 색지 재고 일보", False)

    End Sub

    ''' <summary>
    ''' 업체별ToolStripMenuItem1 to 4 map in order to the same four class numbers with the _6 suffix,
    ''' and each caption matches its sales-team twin except for the prefix.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem1.Click

        frmActive = New P_PFP91501_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 창고 생지 재고 일보", False)

    End Sub

    Private Sub 업체별ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem2.Click

        frmActive = New P_PFP91502_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 염색 원단 재고 일보", False)

    End Sub

    Private Sub 업체별ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem3.Click

        frmActive = New P_PFP91503_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 가공 원단 재고 일보", False)

    End Sub

    Private Sub 업체별ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem4.Click

        frmActive = New P_PFP91504_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 창고 색지 재고 일보", False)

    End Sub

    ''' <summary>
    ''' P_PFP92501_CUSTOMER_6 uses the same caption as P_PFP91504_CUSTOMER_6 above, 업체별 창고 색지 재고 일보.
    ''' Likewise, 영업팀별ToolStripMenuItem16 shares its caption with 영업팀별ToolStripMenuItem4, so the
    ''' window title alone does not show which of the two forms is open.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem13.Click

        frmActive = New P_PFP92501_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 창고 색지 재고 일보", False)

    End Sub

    Private Sub 영업팀별ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem16.Click

        frmActive = New P_PFP92501_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 창고 색지 재고 일보", False)

    End Sub

    ''' <summary>
    ''' From here the 925xx stock handlers come in company/sales-team pairs. The company item
    ''' numbers rise (14, 15, 16) while the matching sales-team item numbers fall (15, 14, 13).
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem14.Click

        frmActive = New P_PFP92502_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 나염 원단 재고 일보", False)

    End Sub

    Private Sub 영업팀별ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem15.Click

        frmActive = New P_PFP92502_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 나염 원단 재고 일보", False)

    End Sub

    Private Sub 업체별ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem15.Click

        frmActive = New P_PFP92503_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 가공 원단 재고 일보", False)

    End Sub

    Private Sub 영업팀별ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem14.Click

        frmActive = New P_PFP92503_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 가공 원단 재고 일보", False)

    End Sub

    Private Sub 업체별ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem16.Click

        frmActive = New P_PFP92504_CUSTOMER_6
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 창고 제품 재고 일보", False)

    End Sub

    Private Sub 영업팀별ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem13.Click

        frmActive = New P_PFP92504_CUSTOMER_3
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "영업팀별 창고 제품 재고 일보", False)

    End Sub

    ''' <summary>
    ''' Settlement statements P_PFP94201 to P_PFP94204 have no _3 or _6 suffix and no 업체별 or 영업팀별
    ''' prefix in the caption. Each is therefore a single menu entry rather than one half of a pair.
    ''' </summary>
    Private Sub 염색정산내역서ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 염색정산내역서ToolStripMenuItem.Click

        frmActive = New P_PFP94201_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 정산내역서", False)

    End Sub

    Private Sub 염색가공정산내역서ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 염색가공정산내역서ToolStripMenuItem.Click

        frmActive = New P_PFP94202_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 가공 정산내역서", False)

    End Sub

    Private Sub 나염정산내역서ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 나염정산내역서ToolStripMenuItem.Click

        frmActive = New P_PFP94203_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염 정산내역서", False)

    End Sub

    Private Sub 나염가공정산내역서ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 나염가공정산내역서ToolStripMenuItem.Click

        frmActive = New P_PFP94204_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염 가공 정산내역서", False)

    End Sub


    ''' <summary>
    ''' This handler continues the 942xx numbering at 94211 and is the only one in this file with an
    ''' English caption.
    ''' </summary>
    Private Sub DEBITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEBITToolStripMenuItem.Click

        frmActive = New P_PFP94211_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "DEBIT NOTE", False)

    End Sub

    ''' <summary>
    ''' In the billing pairs, the 염색 captions (90008, 90009) use _6 and _6w classes, and the 나염
    ''' captions (90006, 90007) use _P_6 and _P_6w. Unlike the 90001 to 90005 blocks,
    ''' 수량ToolStripMenuItemN and 금액ToolStripMenuItemN here share the same N.
    ''' </summary>
    Private Sub 수량ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수량ToolStripMenuItem.Click

        frmActive = New P_PFP90008_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 입금 청구량 현황", False)

    End Sub
    Private Sub 금액ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 금액ToolStripMenuItem.Click

        frmActive = New P_PFP90008_CUSTOMER_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 입금 청구금 현황", False)

    End Sub
    Private Sub 수량ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수량ToolStripMenuItem1.Click

        frmActive = New P_PFP90009_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색가공 입금 청구량 현황", False)

    End Sub
    Private Sub 금액ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 금액ToolStripMenuItem1.Click

        frmActive = New P_PFP90009_CUSTOMER_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색가공 입금 청구금 현황", False)

    End Sub
    Private Sub 수량ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수량ToolStripMenuItem2.Click

        frmActive = New P_PFP90006_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염 입금 청구량 현황", False)

    End Sub
    Private Sub 금액ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 금액ToolStripMenuItem2.Click

        frmActive = New P_PFP90006_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염 입금 청구금 현황", False)

    End Sub
    Private Sub 수량ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수량ToolStripMenuItem3.Click

        frmActive = New P_PFP90007_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염가공 입금 청구량 현황", False)

    End Sub
    Private Sub 금액ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 금액ToolStripMenuItem3.Click

        frmActive = New P_PFP90007_CUSTOMER_P_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염가공 입금 청구금 현황", False)

    End Sub
    ''' <summary>
    ''' P_PFP90010_CUSTOMER_6 and P_PFP90010_CUSTOMER_P_6 (opened below by 업체별ToolStripMenuItem23)
    ''' share the number 90010 and differ only by _P. Their captions are 염색 입금 결제 현황 and 나염 입금 결제
    ''' 현황.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem20.Click

        frmActive = New P_PFP90010_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 입금 결제 현황", False)

    End Sub
    ''' <summary>
    ''' The 91017 and 92016 daily forms use the identical caption 업체별 일 입금 청구 일보, and their monthly
    ''' forms share 업체별 월 입금 청구 일보. The 91018 and 92017 pairs do the same for 결제, so only the form
    ''' class tells them apart.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem30.Click

        frmActive = New P_PFP91017_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 입금 청구 일보", False)

    End Sub
    Private Sub 업체별월별ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem26.Click

        frmActive = New P_PFP91017_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 입금 청구 일보", False)

    End Sub
    Private Sub 업체별일별ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem31.Click

        frmActive = New P_PFP91018_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 입금 결제 일보", False)

    End Sub
    Private Sub 업체별월별ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem27.Click

        frmActive = New P_PFP91018_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 입금 결제 일보", False)

    End Sub
    ''' <summary>
    ''' 수량ToolStripMenuItem4 and 금액ToolStripMenuItem4 share N = 4, opening P_PFP90011 as _6 and _6w
    ''' respectively.
    ''' </summary>
    Private Sub 수량ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수량ToolStripMenuItem4.Click

        frmActive = New P_PFP90011_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 지급 청구량 현황", False)

    End Sub
    Private Sub 금액ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 금액ToolStripMenuItem4.Click

        frmActive = New P_PFP90011_CUSTOMER_6w()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 지급 청구금 현황", False)

    End Sub
    ''' <summary>
    ''' This handler pairs with the 90010 입금 결제 form in naming style. It uses 업체별ToolStripMenuItem22
    ''' even though its caption has no 업체별 prefix.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem22.Click

        frmActive = New P_PFP90012_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "염색 지급 결제 현황", False)

    End Sub
    ''' <summary>
    ''' Of the 910xx daily/monthly pairs, 91019 and 91020 are the ones whose captions say 지급 rather
    ''' than 입금.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem32.Click

        frmActive = New P_PFP91019_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 지급 청구 일보", False)

    End Sub
    Private Sub 업체별월별ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem28.Click

        frmActive = New P_PFP91019_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 지급 청구 일보", False)

    End Sub
    Private Sub 업체별일별ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem33.Click

        frmActive = New P_PFP91020_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 지급 결제 일보", False)

    End Sub
    Private Sub 업체별월별ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem29.Click

        frmActive = New P_PFP91020_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 지급 결제 일보", False)

    End Sub
    ''' <summary>
    ''' This is the _P twin of P_PFP90010_CUSTOMER_6. Its menu item number, 23, sits next to
    ''' 업체별ToolStripMenuItem22 above, although the two open different class numbers.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem23.Click

        frmActive = New P_PFP90010_CUSTOMER_P_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "나염 입금 결제 현황", False)

    End Sub
    Private Sub 업체별일별ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem34.Click

        frmActive = New P_PFP92016_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 입금 청구 일보", False)

    End Sub
    Private Sub 업체별월별ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem30.Click

        frmActive = New P_PFP92016_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 입금 청구 일보", False)

    End Sub
    Private Sub 업체별일별ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem35.Click

        frmActive = New P_PFP92017_CUSTOMER_6()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 일 입금 결제 일보", False)

    End Sub
    Private Sub 업체별월별ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem31.Click

        frmActive = New P_PFP92017_CUSTOMER_6M()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "업체별 월 입금 결제 일보", False)

    End Sub
    ''' <summary>
    ''' Per-item status forms P_PFP91401 to 91403 and P_PFP92401 to 92403 have no suffix. 91402 and
    ''' 92402 share the caption 품목별 생산 현황, and 91403 and 92403 share 품목별 청구.입금 현황, while 91401 and
    ''' 92401 differ (생지 versus 색지).
    ''' </summary>
    Private Sub 품목별생지현황ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 품목별생지현황ToolStripMenuItem.Click

        frmActive = New P_PFP91401_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "품목별 생지 현황", False)

    End Sub
    Private Sub 품목별생산현황ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 품목별생산현황ToolStripMenuItem.Click

        frmActive = New P_PFP91402_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "품목별 생산 현황", False)

    End Sub
    ''' <summary>
    ''' ToolStripMenuItem25 is a different member from 영업팀별일별ToolStripMenuItem25 at the top. Both
    ''' names end in 25, but each Handles clause binds to its own member.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click

        frmActive = New P_PFP91403_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "품목별 청구.입금 현황", False)

    End Sub
    Private Sub 품목별색지현황ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 품목별색지현황ToolStripMenuItem.Click

        frmActive = New P_PFP92401_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "품목별 색지 현황", False)

    End Sub
    Private Sub 품목별생산현황ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 품목별생산현황ToolStripMenuItem1.Click

        frmActive = New P_PFP92402_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "품목별 생산 현황", False)

    End Sub
    Private Sub 품목별청구입금현황ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 품목별청구입금현황ToolStripMenuItem.Click

        frmActive = New P_PFP92403_CUSTOMER()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "품목별 청구.입금 현황", False)

    End Sub
    ''' <summary>
    ''' P_RPT_KNITTING follows the same frmActive-and-False pattern as the reports above, unlike the
    ''' remaining handlers, which share one form class.
    ''' </summary>
    Private Sub 편직ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 편직ToolStripMenuItem1.Click

        frmActive = New P_RPT_KNITTING()
        Call M_L_CTRL.FRM_SHOW(Me, frmActive, "편직 레포트", False)

    End Sub
    ''' <summary>
    ''' The process code must be written to M_L_VAR.Pub.GJCODE before New P_RPT_REPORT_GONG runs.
    ''' All five handlers build the same class, and apart from the caption, GJCODE is the only value
    ''' set here that differs between them.
    ''' </summary>
    Private Sub 배색ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 배색ToolStripMenuItem1.Click

        ' GJCODE is a shared setting rather than a constructor argument, so it keeps the last
        ' value written. Opening 배색 and then 터닝 leaves it at TURNING.
        M_L_VAR.Pub.GJCODE = "BATCHING"
        ' The form goes into the local f instead of frmActive, so after this handler frmActive
        ' still refers to whatever form an earlier handler created.
        Dim f As Form = Nothing
        f = New P_RPT_REPORT_GONG()
        ' True is passed here and in the other four P_RPT_REPORT_GONG handlers, and nowhere else
        ' in this file.
        Call M_L_CTRL.FRM_SHOW(Me, f, "배색 레포트", True)

    End Sub
    ''' <summary>
    ''' This follows the same three steps as the 배색 handler, using the code SEWING. The GJCODE
    ''' values are English words, while the captions stay Korean.
    ''' </summary>
    Private Sub 연폭미싱ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 연폭미싱ToolStripMenuItem1.Click

        M_L_VAR.Pub.GJCODE = "SEWING"
        Dim f As Form = Nothing
        f = New P_RPT_REPORT_GONG()
        Call M_L_CTRL.FRM_SHOW(Me, f, "연폭미싱 레포트", True)

    End Sub
    ''' <summary>
    ''' This is the same sequence with TURNING. If the order of the first two lines is swapped, the
    ''' form would be created while GJCODE still holds the previous handler's code.
    ''' </summary>
    Private Sub 터닝ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 터닝ToolStripMenuItem1.Click

        M_L_VAR.Pub.GJCODE = "TURNING"
        Dim f As Form = Nothing
        f = New P_RPT_REPORT_GONG()
        Call M_L_CTRL.FRM_SHOW(Me, f, "터닝 레포트", True)

    End Sub
    ''' <summary>
    ''' This is the identical pattern with SANGJIKAEPOK. This handler and the next have no blank
    ''' lines around their bodies but behave the same as the three above.
    ''' </summary>
    Private Sub 생지개폭ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 생지개폭ToolStripMenuItem1.Click
        M_L_VAR.Pub.GJCODE = "SANGJIKAEPOK"
        Dim f As Form = Nothing
        f = New P_RPT_REPORT_GONG()
        Call M_L_CTRL.FRM_SHOW(Me, f, "생지개폭 레포트", True)
    End Sub
    ''' <summary>
    ''' This is the last of the five codes: BATCHING, SEWING, TURNING, SANGJIKAEPOK, WATERSETTING.
    ''' Adding another process report means repeating three steps in this order: set GJCODE, create
    ''' P_RPT_REPORT_GONG, then call FRM_SHOW with True.
    ''' </summary>
    Private Sub 물세팅ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 물세팅ToolStripMenuItem1.Click
        M_L_VAR.Pub.GJCODE = "WATERSETTING"
        Dim f As Form = Nothing
        f = New P_RPT_REPORT_GONG()
        Call M_L_CTRL.FRM_SHOW(Me, f, "물세팅 레포트", True)
    End Sub
End Class
