' Menu click handlers on the main form that open ledger report windows. Each handler builds a new
' instance of one report form class and passes it to M_L_CTRL.FRM_SHOW, along with the main form,
' a title string and a final True. The same report class is reused across the knitting, dyeing,
' print, brush and combined menus, and the amount menus (SBAMT classes) mirror the quantity menus
' (SBQTY classes). Every constructor is called without arguments, so within this code the title
' string is the only value that tells one process variant from another. The handlers share no
' state, need no call order and keep their form only in a local variable.
Option Strict Off
Option Explicit On

Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Knitting quantity entry for fabric output. P_FABRIC_OUTPUT_SBQTY is also constructed by the
    ''' dyeing, print, brush and combined output handlers below, and only the parenthesized tag in
    ''' the title changes between them.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBQTY_KNITTING.Click
        ' Typed as the base Form so that every handler uses the same variable shape whatever
        ' report class it opens. The Nothing start value is overwritten on the next statement.
        Dim l_form As Form = Nothing

        ' A fresh instance is built on every click. This handler does not look for an already open
        ' report, and once it returns it holds no reference to the form.
        l_form = New P_FABRIC_OUTPUT_SBQTY

        ' Arguments in order are Me as the calling main form, the new report, the window title and
        ' True. The -[수불-수량] suffix goes with every SBQTY class, while the SBAMT handlers further
        ' down use -[수불-금액].
        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)원단 출고 현황(편직)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Knitting stock report. The same P_Y_F_STOCK_SBQTY class is opened by the stock handlers of
    ''' every other process group, with the title tag as the only difference.
    ''' </summary>
    Private Sub M_Y_F_STOCK_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_STOCK_SBQTY_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_STOCK_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)원사원단 재고 현황(편직)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Knitting deposit charge report on P_DEPOSIT_CHARGE_SBQTY. The amount menus open a separate
    ''' P_DEPOSIT_CHARGE_SBAMT class for the same 입금 청구 title text.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBQTY_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)입금 청구 현황(편직)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Knitting overall quantity report. Its title repeats the (편직) tag before and after the report
    ''' name, a pattern every title in this file follows with its own group tag.
    ''' </summary>
    Private Sub M_OVERALL_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBQTY_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)수불 관리 현황(편직)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' The dyeing quantity group begins here. The dyeing, print, brush and combined groups list
    ''' their handlers in the same order: orders, input, insert, production, output, stock, deposit
    ''' charge, overall.
    ''' </summary>
    Private Sub M_ORDERS_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)오더 수주 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Dyeing input report. P_Y_F_INPUT_SBQTY is shared with the print, brush and combined input
    ''' handlers.
    ''' </summary>
    Private Sub M_Y_F_INPUT_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INPUT_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원사원단 입고 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Dyeing insert report. Note that INPUT and INSERT are separate classes with different titles,
    ''' 입고 versus 투입, so swapping the class names would open the wrong report under the right title.
    ''' </summary>
    Private Sub M_Y_F_INSERT_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INSERT_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INSERT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원사원단 투입 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Dyeing production report. P_FABRIC_PROD_SBQTY is also reused by the print, brush and
    ''' combined groups.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원단 생산 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Same class as the knitting output handler at the top. Here the title uses (염색) where that
    ''' one used (편직), and nothing else in the call differs.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원단 출고 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Dyeing stock report. Tag (염색) at both ends of the title.
    ''' </summary>
    Private Sub M_Y_F_STOCK_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_STOCK_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_STOCK_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원사원단 재고 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Dyeing deposit charge report, same class as the knitting deposit charge handler.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)입금 청구 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Last dyeing quantity entry, the overall report.
    ''' </summary>
    Private Sub M_OVERALL_SBQTY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBQTY_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)수불 관리 현황(염색)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' The print quantity group begins. Its titles carry the (나염) tag, and each class matches its
    ''' dyeing counterpart in the same position.
    ''' </summary>
    Private Sub M_ORDERS_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)오더 수주 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print input report, P_Y_F_INPUT_SBQTY with the (나염) tag.
    ''' </summary>
    Private Sub M_Y_F_INPUT_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INPUT_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원사원단 입고 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print insert report. It uses P_Y_F_INSERT_SBQTY, not the INPUT class of the handler above.
    ''' </summary>
    Private Sub M_Y_F_INSERT_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INSERT_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INSERT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원사원단 투입 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print production report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원단 생산 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print output report, the third process tag on P_FABRIC_OUTPUT_SBQTY after knitting and
    ''' dyeing.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원단 출고 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print stock report.
    ''' </summary>
    Private Sub M_Y_F_STOCK_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_STOCK_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_STOCK_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원사원단 재고 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print deposit charge report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)입금 청구 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Print overall quantity report, closing the (나염) group.
    ''' </summary>
    Private Sub M_OVERALL_SBQTY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBQTY_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)수불 관리 현황(나염)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' The brush quantity group begins with the (기모) tag, in the same class order as the dyeing and
    ''' print groups.
    ''' </summary>
    Private Sub M_ORDERS_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)오더 수주 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush input report.
    ''' </summary>
    Private Sub M_Y_F_INPUT_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INPUT_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원사원단 입고 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush insert report.
    ''' </summary>
    Private Sub M_Y_F_INSERT_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INSERT_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INSERT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원사원단 투입 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush production report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원단 생산 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush output report.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원단 출고 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush stock report.
    ''' </summary>
    Private Sub M_Y_F_STOCK_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_STOCK_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_STOCK_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원사원단 재고 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush deposit charge report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)입금 청구 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Brush overall quantity report, the end of the (기모) group.
    ''' </summary>
    Private Sub M_OVERALL_SBQTY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBQTY_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)수불 관리 현황(기모)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' The combined quantity group begins. These handler and menu names carry no process suffix,
    ''' and the title tag is (종합).
    ''' </summary>
    Private Sub M_ORDERS_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)오더 수주 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined input report. It is the same class the process-specific input handlers open, tagged
    ''' (종합).
    ''' </summary>
    Private Sub M_Y_F_INPUT_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INPUT_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원사원단 입고 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined insert report.
    ''' </summary>
    Private Sub M_Y_F_INSERT_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INSERT_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_INSERT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원사원단 투입 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined production report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원단 생산 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined output report. It is the fifth and last tag used with P_FABRIC_OUTPUT_SBQTY in this
    ''' file.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원단 출고 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined stock report.
    ''' </summary>
    Private Sub M_Y_F_STOCK_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_STOCK_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_Y_F_STOCK_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원사원단 재고 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined deposit charge report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)입금 청구 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' Combined overall quantity report. It is the final SBQTY handler, and everything after it
    ''' opens SBAMT classes.
    ''' </summary>
    Private Sub M_OVERALL_SBQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBQTY.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBQTY

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)수불 관리 현황(종합)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' The amount menus start here. Each process group runs orders, production, output, deposit
    ''' charge, deposit payment, receivable, overall, and the same order is kept for dyeing, print,
    ''' brush and combined.
    ''' </summary>
    Private Sub M_ORDERS_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBAMT_KNITTING.Click
        ' Same local pattern as the quantity handlers. Only the class constructed and the -[수불-금액]
        ' title suffix differ.
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)오더 수주 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Knitting production amount report, P_FABRIC_PROD_SBAMT. Its title text matches the quantity
    ''' version except for the bracketed suffix.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBAMT_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)원단 생산 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Knitting output amount report.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBAMT_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)원단 출고 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Knitting deposit charge amount report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBAMT_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)입금 청구 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Knitting deposit payment report. P_DEPOSIT_PAYMENT_SBAMT is opened only from amount menus in
    ''' this file.
    ''' </summary>
    Private Sub M_DEPOSIT_PAYMENT_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_SBAMT_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_PAYMENT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)입금 결제 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Knitting receivable report. P_RECEIVABLE_SBAMT, like deposit payment, is opened only from
    ''' amount menus here.
    ''' </summary>
    Private Sub M_RECEIVABLE_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_RECEIVABLE_SBAMT_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_RECEIVABLE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)미수금 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Knitting overall amount report. It uses P_OVERALL_SBAMT, a different class from
    ''' P_OVERALL_SBQTY, although both titles share 수불 관리 현황.
    ''' </summary>
    Private Sub M_OVERALL_SBAMT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBAMT_KNITTING.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(편직)수불 관리 현황(편직)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' The dyeing amount group begins with the (염색) tag.
    ''' </summary>
    Private Sub M_ORDERS_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)오더 수주 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Dyeing production amount report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원단 생산 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Dyeing output amount report.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)원단 출고 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Dyeing deposit charge amount report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)입금 청구 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Dyeing deposit payment report.
    ''' </summary>
    Private Sub M_DEPOSIT_PAYMENT_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_PAYMENT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)입금 결제 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Dyeing receivable report.
    ''' </summary>
    Private Sub M_RECEIVABLE_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_RECEIVABLE_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_RECEIVABLE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)미수금 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Dyeing overall amount report.
    ''' </summary>
    Private Sub M_OVERALL_SBAMT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBAMT_DYEING.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(염색)수불 관리 현황(염색)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' The print amount group begins with the (나염) tag.
    ''' </summary>
    Private Sub M_ORDERS_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)오더 수주 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Print production amount report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원단 생산 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Print output amount report.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)원단 출고 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Print deposit charge amount report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)입금 청구 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Print deposit payment report.
    ''' </summary>
    Private Sub M_DEPOSIT_PAYMENT_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_PAYMENT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)입금 결제 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Print receivable report.
    ''' </summary>
    Private Sub M_RECEIVABLE_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_RECEIVABLE_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_RECEIVABLE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)미수금 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Print overall amount report.
    ''' </summary>
    Private Sub M_OVERALL_SBAMT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBAMT_PRINT.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(나염)수불 관리 현황(나염)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' The brush amount group begins with the (기모) tag.
    ''' </summary>
    Private Sub M_ORDERS_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)오더 수주 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Brush production amount report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원단 생산 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Brush output amount report.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)원단 출고 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Brush deposit charge amount report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)입금 청구 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Brush deposit payment report.
    ''' </summary>
    Private Sub M_DEPOSIT_PAYMENT_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_PAYMENT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)입금 결제 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Brush receivable report.
    ''' </summary>
    Private Sub M_RECEIVABLE_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_RECEIVABLE_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_RECEIVABLE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)미수금 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Brush overall amount report.
    ''' </summary>
    Private Sub M_OVERALL_SBAMT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBAMT_BRUSH.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(기모)수불 관리 현황(기모)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' The combined amount group begins. The names have no process suffix, and the title tag is
    ''' (종합).
    ''' </summary>
    Private Sub M_ORDERS_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_ORDERS_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)오더 수주 현황(종합)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Combined production amount report.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_PROD_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원단 생산 현황(종합)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Combined output amount report.
    ''' </summary>
    Private Sub M_FABRIC_OUTPUT_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_OUTPUT_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_FABRIC_OUTPUT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)원단 출고 현황(종합)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Combined deposit charge amount report.
    ''' </summary>
    Private Sub M_DEPOSIT_CHARGE_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_CHARGE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)입금 청구 현황(종합)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Combined deposit payment report.
    ''' </summary>
    Private Sub M_DEPOSIT_PAYMENT_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_DEPOSIT_PAYMENT_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)입금 결제 현황(종합)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Combined receivable report.
    ''' </summary>
    Private Sub M_RECEIVABLE_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_RECEIVABLE_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_RECEIVABLE_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)미수금 현황(종합)-[수불-금액]", True)
    End Sub

    ''' <summary>
    ''' Combined overall amount report, the last handler. Any new report menu would follow this same
    ''' construct-then-FRM_SHOW shape, with a matching tag and suffix in its title.
    ''' </summary>
    Private Sub M_OVERALL_SBAMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OVERALL_SBAMT.Click
        Dim l_form As Form = Nothing

        l_form = New P_OVERALL_SBAMT

        Call M_L_CTRL.FRM_SHOW(Me, l_form, "(종합)수불 관리 현황(종합)-[수불-금액]", True)
    End Sub

End Class
