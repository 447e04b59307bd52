' Opens report and status screens from the main form's menu items. Each handler creates a new
' screen object and passes it to FRM_SHOW, with Me first, a caption string, and True. The report
' handlers first store a process code string in the shared field Pub.GJCODE and then create a
' P_RPT_REPORT_GONG. One screen class therefore serves every process, and the code, together with
' the caption, is what sets each menu item apart. The cover-sheet, status and quantity handlers
' set no code, and among handlers that create the same class, the caption string is the only
' argument that differs. Pub.GJCODE is never reset here, so its value persists after a handler
' returns until another report handler overwrites it.
Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each report handler in this class follows the same three steps: store a process code in
    ''' Pub.GJCODE, create a new P_RPT_REPORT_GONG, then pass it to FRM_SHOW with a caption. Only
    ''' the code and the caption vary from one handler to the next.
    ''' </summary>
    Private Sub 프리세팅ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 프리세팅ToolStripMenuItem1.Click
        ' The code is written before the form object exists, so any read of Pub.GJCODE made while
        ' P_RPT_REPORT_GONG is constructed or while FRM_SHOW runs sees "PRESETTING" rather than
        ' the code left by an earlier click. Moving this assignment below the New would change
        ' that.
        Pub.GJCODE = "PRESETTING"
        Dim oForm As Form = Nothing
        ' A fresh form instance is created on every click. oForm is local, so this handler keeps
        ' no reference to the form after FRM_SHOW returns.
        oForm = New P_RPT_REPORT_GONG
        ' Every FRM_SHOW call in this class passes Me as the first argument and True as the last.
        ' Only the form object and the caption differ between calls.
        FRM_SHOW(Me, oForm, "생지텐타 레포트", True)
    End Sub

    Private Sub 쇼핑ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 쇼핑ToolStripMenuItem1.Click
        ' Every code stored by the report handlers in this class is a distinct string. As long as
        ' no other code writes the field, the value left in Pub.GJCODE identifies which of these
        ' menu items ran last.
        Pub.GJCODE = "SOAPPING"
        ' oForm is typed as the base Form, so FRM_SHOW receives every screen through the same
        ' type. The Nothing initializer is replaced on the next line and never reaches FRM_SHOW.
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "쇼핑 레포트", True)
    End Sub

    Private Sub 포염ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 포염ToolStripMenuItem1.Click
        ' The caption is a separate literal from the code: here "DYEING" is stored while the
        ' window text is "포염 레포트". Changing one therefore does not change the other.
        Pub.GJCODE = "DYEING"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "포염 레포트", True)
    End Sub

    Private Sub 봉침ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 봉침ToolStripMenuItem1.Click
        ' Because Pub.GJCODE is shared, opening a second report screen overwrites the code the
        ' first one was opened with. An already open screen that read the field again would see
        ' the newer value.
        Pub.GJCODE = "BONGCHIM"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "봉침 레포트", True)
    End Sub

    Private Sub 개폭탈수ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 개폭탈수ToolStripMenuItem1.Click
        Pub.GJCODE = "GAEPOKTALSOO"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "개폭탈수 레포트", True)
    End Sub

    Private Sub 유연탈수ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 유연탈수ToolStripMenuItem1.Click
        Pub.GJCODE = "YUYENTALSOO"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "유연탈수 레포트", True)
    End Sub

    Private Sub 건조ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 건조ToolStripMenuItem1.Click
        ' Short codes such as "DRY" are assigned the same way as longer ones, with no length or
        ' format check before the assignment.
        Pub.GJCODE = "DRY"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "건조 레포트", True)
    End Sub

    Private Sub 텐타1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 텐타1ToolStripMenuItem.Click
        ' The first tenter item stores "TENTER1-1" and the 텐타12 handler stores "TENTER1-2". The
        ' two share the prefix "TENTER1-" and differ only in the final digit.
        Pub.GJCODE = "TENTER1-1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "텐타1-1 레포트", True)
    End Sub

    Private Sub 텐타12ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 텐타12ToolStripMenuItem.Click
        Pub.GJCODE = "TENTER1-2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "텐타1-2 레포트", True)
    End Sub

    Private Sub 튜브컴팩1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 튜브컴팩1ToolStripMenuItem.Click
        Pub.GJCODE = "TUBECOMPACK1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "튜브컴팩1 레포트", True)
    End Sub

    Private Sub 오픈컴팩1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 오픈컴팩1ToolStripMenuItem.Click
        Pub.GJCODE = "OCOMPACT1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "오픈컴팩1 레포트", True)
    End Sub

    Private Sub 덤블12ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 덤블12ToolStripMenuItem.Click
        ' The handler named 덤블12 stores "TUMBLE1-2", while 덤블1 below stores "TUMBLE1-1". Each
        ' handler is bound to its menu item by the Handles clause, not by its position in the
        ' file, so this order has no effect.
        Pub.GJCODE = "TUMBLE1-2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "덤블1-2 레포트", True)
    End Sub

    Private Sub 덤블1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 덤블1ToolStripMenuItem.Click
        Pub.GJCODE = "TUMBLE1-1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "덤블1 레포트", True)
    End Sub

    Private Sub 피치기모1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 피치기모1ToolStripMenuItem.Click
        ' The caption "PEACH1 레포트" reuses the code text, whereas most captions use Korean menu
        ' wording. FRM_SHOW receives whichever literal is written here, and "SHARING1 레포트" below
        ' follows the same style.
        Pub.GJCODE = "PEACH1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "PEACH1 레포트", True)
    End Sub

    Private Sub 핀기모1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 핀기모1ToolStripMenuItem.Click
        Pub.GJCODE = "RAISING1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "핀기모1 레포트", True)
    End Sub

    Private Sub 샤링1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 샤링1ToolStripMenuItem.Click
        Pub.GJCODE = "SHARING1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "SHARING1 레포트", True)
    End Sub

    Private Sub 생지피치ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 생지피치ToolStripMenuItem.Click
        ' "SANGJIPEACH" and "SANGJIKIMO" are separate strings from "PEACH1" and "RAISING1", so
        ' each of these menu items leaves its own value in Pub.GJCODE.
        Pub.GJCODE = "SANGJIPEACH"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "생지피치 레포트", True)
    End Sub

    Private Sub 생지핀기모ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 생지핀기모ToolStripMenuItem.Click
        Pub.GJCODE = "SANGJIKIMO"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "생지기모 레포트", True)
    End Sub

    Private Sub PSDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSDToolStripMenuItem.Click
        ' For PSD, CSD and some other items, the caption is simply the code followed by " 레포트".
        Pub.GJCODE = "PSD"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "PSD 레포트", True)
    End Sub

    Private Sub TENTER1PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TENTER1PToolStripMenuItem.Click
        ' The stored code "TENTER1-P" and the caption "TENTER1-1_P 레포트" are different text. Code
        ' reading Pub.GJCODE gets "TENTER1-P", not the caption wording.
        Pub.GJCODE = "TENTER1-P"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "TENTER1-1_P 레포트", True)
    End Sub

    Private Sub CSDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSDToolStripMenuItem.Click
        Pub.GJCODE = "CSD"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "CSD 레포트", True)
    End Sub

    Private Sub DDBSDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DDBSDToolStripMenuItem.Click
        ' The code "D/D,BSD" contains a slash and a comma and is stored as one string. Nothing
        ' here splits it into parts.
        Pub.GJCODE = "D/D,BSD"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "D/D,BSD 레포트", True)
    End Sub

    Private Sub 나염ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 나염ToolStripMenuItem3.Click
        Pub.GJCODE = "PRINT"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "나염 레포트", True)
    End Sub

    Private Sub 증열ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 증열ToolStripMenuItem1.Click
        Pub.GJCODE = "STEAM"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "증열 레포트", True)
    End Sub

    ''' <summary>
    ''' "RINSING", "STEAM" and "PRINT" are single-word codes with no digit, unlike the numbered
    ''' tenter, tumble and compact codes.
    ''' </summary>
    Private Sub 수세ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 수세ToolStripMenuItem1.Click
        Pub.GJCODE = "RINSING"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "수세 레포트", True)
    End Sub

    Private Sub 텐타2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 텐타2ToolStripMenuItem.Click
        ' The second-line codes follow the first-line pattern with 2 in place of 1. For example,
        ' "TENTER2-1" sits beside "TENTER1-1" and "TUMBLE2-1" beside "TUMBLE1-1".
        Pub.GJCODE = "TENTER2-1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "텐타2-1 레포트", True)
    End Sub

    Private Sub 오픈컴팩2ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 오픈컴팩2ToolStripMenuItem1.Click
        Pub.GJCODE = "OCOMPACK2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "오픈컴팩2 레포트", True)
    End Sub

    Private Sub 덤블2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 덤블2ToolStripMenuItem.Click
        Pub.GJCODE = "TUMBLE2-1"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "덤블2-1 레포트", True)
    End Sub

    Private Sub 피치기모2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 피치기모2ToolStripMenuItem.Click
        Pub.GJCODE = "PEACH2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "피치기모2 레포트", True)
    End Sub

    Private Sub 핀기모2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 핀기모2ToolStripMenuItem.Click
        ' "RAISING2" and "PEACH2" take a bare trailing digit rather than the "-1" form used by the
        ' tenter and tumble codes.
        Pub.GJCODE = "RAISING2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "핀기모2 레포트", True)
    End Sub

    Private Sub 샤링2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 샤링2ToolStripMenuItem.Click
        Pub.GJCODE = "SHARING2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "샤링2 레포트", True)
    End Sub

    Private Sub 텐타22ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 텐타22ToolStripMenuItem.Click
        ' This caption, "TENTER2-2 레포트", is in ASCII while its sibling "TENTER2-1" uses Korean
        ' text. Only the window text differs in style; the code format is the same.
        Pub.GJCODE = "TENTER2-2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "TENTER2-2 레포트", True)
    End Sub

    Private Sub 덤블22ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 덤블22ToolStripMenuItem.Click
        Pub.GJCODE = "TUMBLE2-2"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "TUMBLE2-2 레포트", True)
    End Sub

    ''' <summary>
    ''' No Handles clause is attached here, so this procedure runs only if it is attached with
    ''' AddHandler or called directly. The four procedures that follow are in the same state.
    ''' </summary>
    Private Sub 피치ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This procedure stores "BRUSHING" with the caption "핀기모 레포트", and the next stores "PEACH"
        ' with "피치기모 레포트". Each code and caption pairing is fixed exactly as written.
        Pub.GJCODE = "BRUSHING"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "핀기모 레포트", True)
    End Sub

    Private Sub 브러쉬ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Pub.GJCODE = "PEACH"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "피치기모 레포트", True)
    End Sub

    Private Sub 샤링ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' "SHEARING" is a different string from "SHARING1" and "SHARING2", so a text comparison
        ' against either of them does not match.
        Pub.GJCODE = "SHEARING"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "샤링 레포트", True)
    End Sub

    Private Sub 텐타3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' "TENTER3" and "TUMBLE3" carry no "-1" style suffix, unlike the first- and second-line
        ' tenter and tumble codes.
        Pub.GJCODE = "TENTER3"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "텐타3 레포트", True)
    End Sub

    Private Sub 덤블3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Pub.GJCODE = "TUMBLE3"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "덤블3 레포트", True)
    End Sub

    ''' <summary>
    ''' Unlike the five procedures above it, this one has a Handles clause. It runs on each click of
    ''' 선적ToolStripMenuItem1 and stores "DELIVERY".
    ''' </summary>
    Private Sub 선적ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 선적ToolStripMenuItem1.Click
        Pub.GJCODE = "DELIVERY"
        Dim oForm As Form = Nothing
        oForm = New P_RPT_REPORT_GONG
        FRM_SHOW(Me, oForm, "선적 레포트", True)
    End Sub

    '공정커버지
    Private Sub 편직커버지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 편직커버지ToolStripMenuItem.Click
        ' The cover-sheet handlers create P_PROCESS_MID_COVER and never write Pub.GJCODE. The
        ' field still holds whatever the last report handler stored, or its initial value if none
        ' has run.
        Dim oForm As Form = Nothing
        oForm = New P_PROCESS_MID_COVER()
        ' The caption is the only argument that differs among the six cover-sheet handlers, since
        ' each passes a new P_PROCESS_MID_COVER, Me and True.
        FRM_SHOW(Me, oForm, "KNITTING_MID_COVER_KNITTING", True)
    End Sub

    Private Sub 염색커버지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 염색커버지ToolStripMenuItem.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROCESS_MID_COVER()
        FRM_SHOW(Me, oForm, "DYEING_MID_COVER_DYEING", True)
    End Sub

    Private Sub 나염커버지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 나염커버지ToolStripMenuItem.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROCESS_MID_COVER()
        FRM_SHOW(Me, oForm, "PRINT_MID_COVER_PRINT", True)
    End Sub

    Private Sub 기모커버지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 기모커버지ToolStripMenuItem.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROCESS_MID_COVER()
        FRM_SHOW(Me, oForm, "BRUSH_MID_COVER_BRUSH", True)
    End Sub

    Private Sub 선적커버지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 선적커버지ToolStripMenuItem.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROCESS_MID_COVER()
        FRM_SHOW(Me, oForm, "SHIP_MID_COVER_SHIP", True)
    End Sub

    Private Sub 전체커버지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 전체커버지ToolStripMenuItem.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROCESS_MID_COVER()
        ' The other five captions repeat the process word at both ends, as in
        ' "SHIP_MID_COVER_SHIP". This one is "WHOLE_PROCESS_COVER", with no repeated part.
        FRM_SHOW(Me, oForm, "WHOLE_PROCESS_COVER", True)
    End Sub

    '수주 캔슬 현황
    '(편직)
    Private Sub M_ORD_CANCEL_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORD_CANCEL_KNITTING.Click
        Dim oForm As Form = Nothing
        ' New P_ORD_CANCEL() with empty parentheses and New P_INPUT_RETURN without them both call
        ' the parameterless constructor, because Visual Basic treats the two forms the same.
        oForm = New P_ORD_CANCEL()
        ' The status screens come in five groups: (편직), (염색), (나염), (기모) and (종합). Within a group,
        ' the group label is written both before and after the screen title in the caption.
        FRM_SHOW(Me, oForm, "(편직)수주 캔슬 현황(편직)", True)
    End Sub

    '입고 반품 현황(편직)
    Private Sub M_INPUT_RETURN_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INPUT_RETURN_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_INPUT_RETURN
        FRM_SHOW(Me, oForm, "(편직)입고 반품 현황(편직)", True)
    End Sub

    '투입 반입 현황(편직)
    Private Sub M_INSERT_CARRY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INSERT_CARRY_KNITTING.Click
        Dim oForm As Form = Nothing
        ' Each status handler creates its own instance, so opening the same status screen from two
        ' groups yields two separate objects that differ only in caption text.
        oForm = New P_INSERT_CARRY
        FRM_SHOW(Me, oForm, "(편직)투입 반입 현황(편직)", True)
    End Sub

    '생산 불량 현황(편직)
    Private Sub M_PROD_DEFECTIVE_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_PROD_DEFECTIVE_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROD_DEFECTIVE
        FRM_SHOW(Me, oForm, "(편직)생산 불량 현황(편직)", True)
    End Sub

    '출고 반입 현황(편직)
    Private Sub M_OUTPUT_CARRY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OUTPUT_CARRY_KNITTING.Click
        Dim oForm As Form = Nothing
        ' The class is named P_OUPUT_CARRY and is created under that name in all five groups.
        oForm = New P_OUPUT_CARRY
        FRM_SHOW(Me, oForm, "(편직)출고 반입 현황(편직)", True)
    End Sub

    '입금청구 현황(편직)
    Private Sub M_DEPOSIT_CHARGE_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_CHARGE
        FRM_SHOW(Me, oForm, "(편직)입금 청구 현황(편직)", True)
    End Sub

    '입금 결제 현황(편직)
    Private Sub M_DEPOSIT_PAYMENT_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_PAYMENT
        FRM_SHOW(Me, oForm, "(편직)입금 결제 현황(편직)", True)
    End Sub

    '(염색)
    '수주 캔슬 현황(염색)
    Private Sub M_ORD_CANCEL_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORD_CANCEL_DYEING.Click
        ' The dyeing group repeats the knitting group's seven screen classes in the same order:
        ' P_ORD_CANCEL, P_INPUT_RETURN, P_INSERT_CARRY, P_PROD_DEFECTIVE, P_OUPUT_CARRY,
        ' P_DEPOSIT_CHARGE, P_DEPOSIT_PAYMENT.
        Dim oForm As Form = Nothing
        oForm = New P_ORD_CANCEL()
        FRM_SHOW(Me, oForm, "(염색)수주 캔슬 현황(염색)", True)
    End Sub

    '입고 반품 현황(염색)
    Private Sub M_INPUT_RETURN_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INPUT_RETURN_DYEING.Click
        Dim oForm As Form = Nothing
        oForm = New P_INPUT_RETURN
        FRM_SHOW(Me, oForm, "(염색)입고 반품 현황(염색)", True)
    End Sub

    '투입 반입 현황(염색)
    Private Sub M_INSERT_CARRY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INSERT_CARRY_DYEING.Click
        Dim oForm As Form = Nothing
        oForm = New P_INSERT_CARRY
        FRM_SHOW(Me, oForm, "(염색)투입 반입 현황(염색)", True)
    End Sub

    '생산 불량 현황(염색)
    Private Sub M_PROD_DEFECTIVE_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_PROD_DEFECTIVE_DYEING.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROD_DEFECTIVE
        FRM_SHOW(Me, oForm, "(염색)생산 불량 현황(염색)", True)
    End Sub

    '출고 반입 현황(염색)
    Private Sub M_OUTPUT_CARRY_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OUTPUT_CARRY_DYEING.Click
        Dim oForm As Form = Nothing
        oForm = New P_OUPUT_CARRY
        FRM_SHOW(Me, oForm, "(염색)출고 반입 현황(염색)", True)
    End Sub

    '입금 청구 현황(염색)
    Private Sub M_DEPOSIT_CHARGE_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_DYEING.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_CHARGE
        FRM_SHOW(Me, oForm, "(염색)입금 청구 현황(염색)", True)
    End Sub

    '입금 결제 현황(염색)
    Private Sub M_DEPOSIT_PAYMENT_DYEING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_DYEING.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_PAYMENT
        FRM_SHOW(Me, oForm, "(염색)입금 결제 현황(염색)", True)
    End Sub

    '(나염)
    '수주 캔슬 현황(나염)
    Private Sub M_ORD_CANCEL_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORD_CANCEL_PRINT.Click
        ' Like the other status handlers, this one leaves Pub.GJCODE as it was. Only the (나염)
        ' label in the caption sets it apart from the other P_ORD_CANCEL handlers.
        Dim oForm As Form = Nothing
        oForm = New P_ORD_CANCEL()
        FRM_SHOW(Me, oForm, "(나염)수주 캔슬 현황(나염)", True)
    End Sub

    '입고 반품 현황(나염)
    Private Sub M_INPUT_RETURN_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INPUT_RETURN_PRINT.Click
        Dim oForm As Form = Nothing
        oForm = New P_INPUT_RETURN
        FRM_SHOW(Me, oForm, "(나염)입고 반품 현황(나염)", True)
    End Sub

    '투입 반입 현황(나염)
    Private Sub M_INSERT_CARRY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INSERT_CARRY_PRINT.Click
        Dim oForm As Form = Nothing
        oForm = New P_INSERT_CARRY
        FRM_SHOW(Me, oForm, "(나염)투입 반입 현황(나염)", True)
    End Sub

    '생산 불량 현황(나염)
    Private Sub M_PROD_DEFECTIVE_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_PROD_DEFECTIVE_PRINT.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROD_DEFECTIVE
        FRM_SHOW(Me, oForm, "(나염)생산 불량 현황(나염)", True)
    End Sub

    '출고 반입 현황(나염)
    Private Sub M_OUTPUT_CARRY_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OUTPUT_CARRY_PRINT.Click
        Dim oForm As Form = Nothing
        oForm = New P_OUPUT_CARRY
        FRM_SHOW(Me, oForm, "(나염)출고 반입 현황(나염)", True)
    End Sub

    '입금 청구 현황(나염)
    Private Sub M_DEPOSIT_CHARGE_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_PRINT.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_CHARGE
        FRM_SHOW(Me, oForm, "(나염)입금 청구 현황(나염)", True)
    End Sub

    '입금 결제 현황(나염)
    Private Sub M_DEPOSIT_PAYMENT_PRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_PRINT.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_PAYMENT
        FRM_SHOW(Me, oForm, "(나염)입금 결제 현황(나염)", True)
    End Sub

    '(기모)
    '수주 캔슬 현황(기모)
    Private Sub M_ORD_CANCEL_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORD_CANCEL_BRUSH.Click
        ' The (기모) group's handler names end in _BRUSH, and each Handles clause binds a handler to
        ' the menu item with the matching name.
        Dim oForm As Form = Nothing
        oForm = New P_ORD_CANCEL()
        FRM_SHOW(Me, oForm, "(기모)수주 캔슬 현황(기모)", True)
    End Sub

    '입고 반품 현황(기모)
    Private Sub M_INPUT_RETURN_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INPUT_RETURN_BRUSH.Click
        Dim oForm As Form = Nothing
        oForm = New P_INPUT_RETURN
        FRM_SHOW(Me, oForm, "(기모)입고 반품 현황(기모)", True)
    End Sub

    '투입 반입 현황(기모)
    Private Sub M_INSERT_CARRY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INSERT_CARRY_BRUSH.Click
        Dim oForm As Form = Nothing
        oForm = New P_INSERT_CARRY
        FRM_SHOW(Me, oForm, "(기모)투입 반입 현황(기모)", True)
    End Sub

    '생산 불량 현황(기모)
    Private Sub M_PROD_DEFECTIVE_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_PROD_DEFECTIVE_BRUSH.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROD_DEFECTIVE
        FRM_SHOW(Me, oForm, "(기모)생산 불량 현황(기모)", True)
    End Sub

    '출고 반입 현황(기모)
    Private Sub M_OUTPUT_CARRY_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OUTPUT_CARRY_BRUSH.Click
        Dim oForm As Form = Nothing
        oForm = New P_OUPUT_CARRY
        FRM_SHOW(Me, oForm, "(기모)출고 반입 현황(기모)", True)
    End Sub

    '입금 청구 현황(기모)
    Private Sub M_DEPOSIT_CHARGE_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE_BRUSH.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_CHARGE
        FRM_SHOW(Me, oForm, "(기모)입금 청구 현황(기모)", True)
    End Sub

    '입금 결제 현황(기모)
    Private Sub M_DEPOSIT_PAYMENT_BRUSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT_BRUSH.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_PAYMENT
        FRM_SHOW(Me, oForm, "(기모)입금 결제 현황(기모)", True)
    End Sub

    '(종합)
    '수주 캔슬 현황(종합)
    Private Sub M_ORD_CANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORD_CANCEL.Click
        ' The (종합) handlers have no group suffix in their names (M_ORD_CANCEL and so on), yet they
        ' create the same classes as the per-group handlers.
        Dim oForm As Form = Nothing
        oForm = New P_ORD_CANCEL()
        FRM_SHOW(Me, oForm, "(종합)수주 캔슬 현황(종합)", True)
    End Sub

    '입고 반품 현황(종합)
    Private Sub M_INPUT_RETURN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INPUT_RETURN.Click
        Dim oForm As Form = Nothing
        oForm = New P_INPUT_RETURN
        FRM_SHOW(Me, oForm, "(종합)입고 반품 현황(종합)", True)
    End Sub
    '투입 반입 현황(종합)
    Private Sub M_INSERT_CARRY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_INSERT_CARRY.Click
        Dim oForm As Form = Nothing
        oForm = New P_INSERT_CARRY
        FRM_SHOW(Me, oForm, "(종합)투입 반입 현황(종합)", True)
    End Sub
    '생산 불량 현황(종합)
    Private Sub M_PROD_DEFECTIVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_PROD_DEFECTIVE.Click
        Dim oForm As Form = Nothing
        oForm = New P_PROD_DEFECTIVE
        FRM_SHOW(Me, oForm, "(종합)생산 불량 현황(종합)", True)
    End Sub
    '출고 반입 현황(종합)
    Private Sub M_OUTPUT_CARRY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_OUTPUT_CARRY.Click
        ' The total group's outbound screen uses the same P_OUPUT_CARRY class as the four process
        ' groups, so the caption alone tells them apart.
        Dim oForm As Form = Nothing
        oForm = New P_OUPUT_CARRY
        FRM_SHOW(Me, oForm, "(종합)출고 반입 현황(종합)", True)
    End Sub
    '입금 청구 현황(종합)
    Private Sub M_DEPOSIT_CHARGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_CHARGE.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_CHARGE
        FRM_SHOW(Me, oForm, "(종합)입금 청구 현황(종합)", True)
    End Sub
    '입금 결제 현황(종합)
    Private Sub M_DEPOSIT_PAYMENT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_DEPOSIT_PAYMENT.Click
        Dim oForm As Form = Nothing
        oForm = New P_DEPOSIT_PAYMENT
        FRM_SHOW(Me, oForm, "(종합)입금 결제 현황(종합)", True)
    End Sub

    ''' <summary>
    ''' The four quantity screens below appear only with the (편직) label in this class. Each caption
    ''' ends with "-[수불-수량]" after the repeated group label.
    ''' </summary>
    Private Sub M_ORDERS_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_ORDERS_SBQTY_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_ORDERS_SBQTY
        FRM_SHOW(Me, oForm, "(편직)오더 수주 현황(편직)-[수불-수량]", True)
    End Sub

    Private Sub M_Y_F_INPUT_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INPUT_SBQTY_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_Y_F_INPUT_SBQTY
        FRM_SHOW(Me, oForm, "(편직)원사원단 입고 현황(편직)-[수불-수량]", True)
    End Sub

    Private Sub M_Y_F_INSERT_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Y_F_INSERT_SBQTY_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_Y_F_INSERT_SBQTY
        FRM_SHOW(Me, oForm, "(편직)원사원단 투입 현황(편직)-[수불-수량]", True)
    End Sub

    ''' <summary>
    ''' P_FABRIC_PROD_SBQTY is created with no arguments and no shared field is set first. The
    ''' caption string is the only group-specific value this handler passes.
    ''' </summary>
    Private Sub M_FABRIC_PROD_SBQTY_KNITTING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_FABRIC_PROD_SBQTY_KNITTING.Click
        Dim oForm As Form = Nothing
        oForm = New P_FABRIC_PROD_SBQTY
        FRM_SHOW(Me, oForm, "(편직)원단 생산 현황(편직)-[수불-수량]", True)
    End Sub


End Class
