Partial Class F_MAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mitFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mitFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mitWindow = New System.Windows.Forms.ToolStripMenuItem
        Me.mitWindowC = New System.Windows.Forms.ToolStripMenuItem
        Me.mitWindowH = New System.Windows.Forms.ToolStripMenuItem
        Me.mitWindowV = New System.Windows.Forms.ToolStripMenuItem
        Me.REPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MENUREPORTUPLOAD = New System.Windows.Forms.ToolStripMenuItem
        Me.염가공ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.오더수주현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.생지입고현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.생지출고현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.배색지시현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.배색투입현황ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색생산현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.색지입고현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.색지출고현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색청구현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.수량ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.금액ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.염색가공입금청구현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.수량ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.금액ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색입금결제현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색지급청구현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.수량ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.금액ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색지급결제현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.생지입고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.생지출고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.오더수주일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.배색투입일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색생산현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.가공생산현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.색지입고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.반품색지입고일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.반품색지출고일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월일별ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.입금청구일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.입금결제일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.지급청구일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별생지현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별생산현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.BT접수현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.BT미진행일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.BT미발송일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.BT미채택일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.창고생지재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색원단재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.가공원단재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.창고색지재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.오더수주현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별수량ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별금액ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별수량ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별금액ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.원단입고현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별수량ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별금액ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별수량ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별금액ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.원단투입현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별수량ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별금액ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별수량ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별금액ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염생산현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별수량ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별금액ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별수량ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별금액ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.가공생산현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별수량ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별금액ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별수량ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별금액ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.원단출고현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별수량ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별금액ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별수량ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별금액ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염입금청구현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.수량ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.금액ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염가공입금청구현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.수량ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.금액ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염입금결제현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.색지입고일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.색지투입일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염생산일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.중간가공생산일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.가공생산일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.반품색지입고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.반품색지나염생산일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.반품색지출고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별일별ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별월별ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.입금결제일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별일별ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별월별ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별색지현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별생산현황ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.품목별청구입금현황ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.견본일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.수주일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.재고일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.창고색지재고일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염원단재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.가공원단재고일보ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.창고제품재고일보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.업체별ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.영업팀별ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.수불ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.수불ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DEBITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.정산내역서ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.염색정산내역서ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.염색가공정산내역서ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.나염정산내역서ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.나염가공정산내역서ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.추가레포트ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.편직ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.편직ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.염색ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.배색ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.연폭미싱ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.터닝ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.생지개폭ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.프리세팅ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.생지피치ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.생지핀기모ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.물세팅ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.봉침ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.쇼핑ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.포염ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PSDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TENTER1PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CSDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DDBSDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.개폭탈수ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.유연탈수ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.건조ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.텐타1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.덤블1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.피치기모1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.핀기모1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.샤링1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.텐타12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.덤블12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.튜브컴팩1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.오픈컴팩1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.나염ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.나염ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.증열ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.수세ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.텐타2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.덤블2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.피치기모2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.핀기모2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.샤링2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.텐타22ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.덤블22ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.오픈컴팩2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.선적ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.선적ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.공정관리ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.편직커버지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.염색커버지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.나염커버지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.기모커버지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.선적커버지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.전체커버지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.송장관리ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.편직ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORD_CANCEL_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INPUT_RETURN_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INSERT_CARRY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_PROD_DEFECTIVE_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OUTPUT_CARRY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.염색ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORD_CANCEL_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INPUT_RETURN_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INSERT_CARRY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_PROD_DEFECTIVE_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OUTPUT_CARRY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.나염ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORD_CANCEL_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INPUT_RETURN_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INSERT_CARRY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_PROD_DEFECTIVE_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OUTPUT_CARRY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.기모ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORD_CANCEL_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INPUT_RETURN_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INSERT_CARRY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_PROD_DEFECTIVE_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OUTPUT_CARRY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.종합ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORD_CANCEL = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INPUT_RETURN = New System.Windows.Forms.ToolStripMenuItem
        Me.M_INSERT_CARRY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_PROD_DEFECTIVE = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OUTPUT_CARRY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT = New System.Windows.Forms.ToolStripMenuItem
        Me.수불관리수량ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.편직ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INPUT_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INSERT_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_STOCK_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBQTY_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.염색ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INPUT_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INSERT_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_STOCK_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBQTY_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.나염ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INPUT_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INSERT_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_STOCK_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBQTY_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.기모ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INPUT_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INSERT_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_STOCK_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBQTY_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.종합ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INPUT_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_INSERT_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_Y_F_STOCK_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBQTY = New System.Windows.Forms.ToolStripMenuItem
        Me.수불관리금액ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.편직ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_RECEIVABLE_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBAMT_KNITTING = New System.Windows.Forms.ToolStripMenuItem
        Me.염색ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_RECEIVABLE_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBAMT_DYEING = New System.Windows.Forms.ToolStripMenuItem
        Me.나염ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_RECEIVABLE_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBAMT_PRINT = New System.Windows.Forms.ToolStripMenuItem
        Me.기모ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_RECEIVABLE_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBAMT_BRUSH = New System.Windows.Forms.ToolStripMenuItem
        Me.종합ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M_ORDERS_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_PROD_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_FABRIC_OUTPUT_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_CHARGE_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_DEPOSIT_PAYMENT_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_RECEIVABLE_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.M_OVERALL_SBAMT = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mitFile, Me.mitWindow, Me.REPORTToolStripMenuItem, Me.염가공ToolStripMenuItem, Me.나염ToolStripMenuItem, Me.수불ToolStripMenuItem, Me.수불ToolStripMenuItem1, Me.추가레포트ToolStripMenuItem})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.MdiWindowListItem = Me.mitWindow
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(641, 24)
        Me.mnuMain.TabIndex = 3
        Me.mnuMain.Text = "MenuStrip1"
        Me.mnuMain.Visible = False
        '
        'mitFile
        '
        Me.mitFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mitFileExit})
        Me.mitFile.Name = "mitFile"
        Me.mitFile.Size = New System.Drawing.Size(57, 20)
        Me.mitFile.Text = "파일(&F)"
        '
        'mitFileExit
        '
        Me.mitFileExit.Name = "mitFileExit"
        Me.mitFileExit.Size = New System.Drawing.Size(125, 22)
        Me.mitFileExit.Text = "끝내기(&X)"
        '
        'mitWindow
        '
        Me.mitWindow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mitWindowC, Me.mitWindowH, Me.mitWindowV})
        Me.mitWindow.Name = "mitWindow"
        Me.mitWindow.Size = New System.Drawing.Size(50, 20)
        Me.mitWindow.Text = "창(&W)"
        '
        'mitWindowC
        '
        Me.mitWindowC.Name = "mitWindowC"
        Me.mitWindowC.Size = New System.Drawing.Size(139, 22)
        Me.mitWindowC.Text = "계단식(&C)"
        '
        'mitWindowH
        '
        Me.mitWindowH.Name = "mitWindowH"
        Me.mitWindowH.Size = New System.Drawing.Size(139, 22)
        Me.mitWindowH.Text = "수평배열(&H)"
        '
        'mitWindowV
        '
        Me.mitWindowV.Name = "mitWindowV"
        Me.mitWindowV.Size = New System.Drawing.Size(139, 22)
        Me.mitWindowV.Text = "수직배열(&V)"
        '
        'REPORTToolStripMenuItem
        '
        Me.REPORTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENUREPORTUPLOAD})
        Me.REPORTToolStripMenuItem.Name = "REPORTToolStripMenuItem"
        Me.REPORTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.REPORTToolStripMenuItem.Text = "REPORT"
        '
        'MENUREPORTUPLOAD
        '
        Me.MENUREPORTUPLOAD.Name = "MENUREPORTUPLOAD"
        Me.MENUREPORTUPLOAD.Size = New System.Drawing.Size(146, 22)
        Me.MENUREPORTUPLOAD.Text = "레포트업로드"
        '
        '염가공ToolStripMenuItem
        '
        Me.염가공ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.현황ToolStripMenuItem, Me.일보ToolStripMenuItem, Me.품목별현황ToolStripMenuItem, Me.ToolStripMenuItem18, Me.재고일보ToolStripMenuItem})
        Me.염가공ToolStripMenuItem.Name = "염가공ToolStripMenuItem"
        Me.염가공ToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.염가공ToolStripMenuItem.Text = "염가공"
        '
        '현황ToolStripMenuItem
        '
        Me.현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.오더수주현황ToolStripMenuItem1, Me.생지입고현황ToolStripMenuItem1, Me.생지출고현황ToolStripMenuItem1, Me.배색지시현황ToolStripMenuItem, Me.배색투입현황ToolStripMenuItem2, Me.염색생산현황ToolStripMenuItem1, Me.색지입고현황ToolStripMenuItem1, Me.색지출고현황ToolStripMenuItem1, Me.염색청구현황ToolStripMenuItem, Me.염색가공입금청구현황ToolStripMenuItem, Me.염색입금결제현황ToolStripMenuItem, Me.염색지급청구현황ToolStripMenuItem, Me.염색지급결제현황ToolStripMenuItem})
        Me.현황ToolStripMenuItem.Name = "현황ToolStripMenuItem"
        Me.현황ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.현황ToolStripMenuItem.Text = "현황"
        '
        '오더수주현황ToolStripMenuItem1
        '
        Me.오더수주현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem5, Me.영업팀별ToolStripMenuItem5})
        Me.오더수주현황ToolStripMenuItem1.Name = "오더수주현황ToolStripMenuItem1"
        Me.오더수주현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.오더수주현황ToolStripMenuItem1.Text = "오더 수주 현황"
        '
        '업체별ToolStripMenuItem5
        '
        Me.업체별ToolStripMenuItem5.Name = "업체별ToolStripMenuItem5"
        Me.업체별ToolStripMenuItem5.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem5.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem5
        '
        Me.영업팀별ToolStripMenuItem5.Name = "영업팀별ToolStripMenuItem5"
        Me.영업팀별ToolStripMenuItem5.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem5.Text = "영업팀별"
        '
        '생지입고현황ToolStripMenuItem1
        '
        Me.생지입고현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem12, Me.영업팀별ToolStripMenuItem6})
        Me.생지입고현황ToolStripMenuItem1.Name = "생지입고현황ToolStripMenuItem1"
        Me.생지입고현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.생지입고현황ToolStripMenuItem1.Text = "생지 입고 현황"
        '
        '업체별ToolStripMenuItem12
        '
        Me.업체별ToolStripMenuItem12.Name = "업체별ToolStripMenuItem12"
        Me.업체별ToolStripMenuItem12.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem12.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem6
        '
        Me.영업팀별ToolStripMenuItem6.Name = "영업팀별ToolStripMenuItem6"
        Me.영업팀별ToolStripMenuItem6.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem6.Text = "영업팀별"
        '
        '생지출고현황ToolStripMenuItem1
        '
        Me.생지출고현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem11, Me.영업팀별ToolStripMenuItem7})
        Me.생지출고현황ToolStripMenuItem1.Name = "생지출고현황ToolStripMenuItem1"
        Me.생지출고현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.생지출고현황ToolStripMenuItem1.Text = "생지 출고 현황"
        '
        '업체별ToolStripMenuItem11
        '
        Me.업체별ToolStripMenuItem11.Name = "업체별ToolStripMenuItem11"
        Me.업체별ToolStripMenuItem11.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem11.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem7
        '
        Me.영업팀별ToolStripMenuItem7.Name = "영업팀별ToolStripMenuItem7"
        Me.영업팀별ToolStripMenuItem7.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem7.Text = "영업팀별"
        '
        '배색지시현황ToolStripMenuItem
        '
        Me.배색지시현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem10, Me.영업팀별ToolStripMenuItem8})
        Me.배색지시현황ToolStripMenuItem.Name = "배색지시현황ToolStripMenuItem"
        Me.배색지시현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.배색지시현황ToolStripMenuItem.Text = "배색 지시 현황"
        '
        '업체별ToolStripMenuItem10
        '
        Me.업체별ToolStripMenuItem10.Name = "업체별ToolStripMenuItem10"
        Me.업체별ToolStripMenuItem10.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem10.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem8
        '
        Me.영업팀별ToolStripMenuItem8.Name = "영업팀별ToolStripMenuItem8"
        Me.영업팀별ToolStripMenuItem8.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem8.Text = "영업팀별"
        '
        '배색투입현황ToolStripMenuItem2
        '
        Me.배색투입현황ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem9, Me.영업팀별ToolStripMenuItem9})
        Me.배색투입현황ToolStripMenuItem2.Name = "배색투입현황ToolStripMenuItem2"
        Me.배색투입현황ToolStripMenuItem2.Size = New System.Drawing.Size(206, 22)
        Me.배색투입현황ToolStripMenuItem2.Text = "배색 투입 현황"
        '
        '업체별ToolStripMenuItem9
        '
        Me.업체별ToolStripMenuItem9.Name = "업체별ToolStripMenuItem9"
        Me.업체별ToolStripMenuItem9.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem9.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem9
        '
        Me.영업팀별ToolStripMenuItem9.Name = "영업팀별ToolStripMenuItem9"
        Me.영업팀별ToolStripMenuItem9.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem9.Text = "영업팀별"
        '
        '염색생산현황ToolStripMenuItem1
        '
        Me.염색생산현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem8, Me.영업팀별ToolStripMenuItem10})
        Me.염색생산현황ToolStripMenuItem1.Name = "염색생산현황ToolStripMenuItem1"
        Me.염색생산현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.염색생산현황ToolStripMenuItem1.Text = "염색 생산 현황"
        '
        '업체별ToolStripMenuItem8
        '
        Me.업체별ToolStripMenuItem8.Name = "업체별ToolStripMenuItem8"
        Me.업체별ToolStripMenuItem8.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem8.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem10
        '
        Me.영업팀별ToolStripMenuItem10.Name = "영업팀별ToolStripMenuItem10"
        Me.영업팀별ToolStripMenuItem10.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem10.Text = "영업팀별"
        '
        '색지입고현황ToolStripMenuItem1
        '
        Me.색지입고현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem7, Me.영업팀별ToolStripMenuItem11})
        Me.색지입고현황ToolStripMenuItem1.Name = "색지입고현황ToolStripMenuItem1"
        Me.색지입고현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.색지입고현황ToolStripMenuItem1.Text = "색지 입고 현황"
        '
        '업체별ToolStripMenuItem7
        '
        Me.업체별ToolStripMenuItem7.Name = "업체별ToolStripMenuItem7"
        Me.업체별ToolStripMenuItem7.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem7.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem11
        '
        Me.영업팀별ToolStripMenuItem11.Name = "영업팀별ToolStripMenuItem11"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
