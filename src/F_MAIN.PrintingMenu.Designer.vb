Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        '영업팀별금액ToolStripMenuItem4
        '
        Me.영업팀별금액ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별금액ToolStripMenuItem4.Text = "영업팀별 - 금액"
        '
        '나염생산현황ToolStripMenuItem
        '
        Me.나염생산현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별수량ToolStripMenuItem3, Me.업체별금액ToolStripMenuItem3, Me.영업팀별수량ToolStripMenuItem3, Me.영업팀별금액ToolStripMenuItem3})
        Me.나염생산현황ToolStripMenuItem.Name = "나염생산현황ToolStripMenuItem"
        Me.나염생산현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.나염생산현황ToolStripMenuItem.Text = "나염 생산 현황"
        '
        '업체별수량ToolStripMenuItem3
        '
        Me.업체별수량ToolStripMenuItem3.Name = "업체별수량ToolStripMenuItem3"
        Me.업체별수량ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.업체별수량ToolStripMenuItem3.Text = "업체별 - 수량"
        '
        '업체별금액ToolStripMenuItem3
        '
        Me.업체별금액ToolStripMenuItem3.Name = "업체별금액ToolStripMenuItem3"
        Me.업체별금액ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.업체별금액ToolStripMenuItem3.Text = "업체별 - 금액"
        '
        '영업팀별수량ToolStripMenuItem3
        '
        Me.영업팀별수량ToolStripMenuItem3.Name = "영업팀별수량ToolStripMenuItem3"
        Me.영업팀별수량ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별수량ToolStripMenuItem3.Text = "영업팀별 - 수량"
        '
        '영업팀별금액ToolStripMenuItem3
        '
        Me.영업팀별금액ToolStripMenuItem3.Name = "영업팀별금액ToolStripMenuItem3"
        Me.영업팀별금액ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별금액ToolStripMenuItem3.Text = "영업팀별 - 금액"
        '
        '가공생산현황ToolStripMenuItem1
        '
        Me.가공생산현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별수량ToolStripMenuItem4, Me.업체별금액ToolStripMenuItem2, Me.영업팀별수량ToolStripMenuItem4, Me.영업팀별금액ToolStripMenuItem2})
        Me.가공생산현황ToolStripMenuItem1.Name = "가공생산현황ToolStripMenuItem1"
        Me.가공생산현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.가공생산현황ToolStripMenuItem1.Text = "가공 생산 현황"
        '
        '업체별수량ToolStripMenuItem4
        '
        Me.업체별수량ToolStripMenuItem4.Name = "업체별수량ToolStripMenuItem4"
        Me.업체별수량ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.업체별수량ToolStripMenuItem4.Text = "업체별 - 수량"
        '
        '업체별금액ToolStripMenuItem2
        '
        Me.업체별금액ToolStripMenuItem2.Name = "업체별금액ToolStripMenuItem2"
        Me.업체별금액ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.업체별금액ToolStripMenuItem2.Text = "업체별 - 금액"
        '
        '영업팀별수량ToolStripMenuItem4
        '
        Me.영업팀별수량ToolStripMenuItem4.Name = "영업팀별수량ToolStripMenuItem4"
        Me.영업팀별수량ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별수량ToolStripMenuItem4.Text = "영업팀별 - 수량"
        '
        '영업팀별금액ToolStripMenuItem2
        '
        Me.영업팀별금액ToolStripMenuItem2.Name = "영업팀별금액ToolStripMenuItem2"
        Me.영업팀별금액ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별금액ToolStripMenuItem2.Text = "영업팀별 - 금액"
        '
        '원단출고현황ToolStripMenuItem
        '
        Me.원단출고현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별수량ToolStripMenuItem5, Me.업체별금액ToolStripMenuItem1, Me.영업팀별수량ToolStripMenuItem5, Me.영업팀별금액ToolStripMenuItem1})
        Me.원단출고현황ToolStripMenuItem.Name = "원단출고현황ToolStripMenuItem"
        Me.원단출고현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.원단출고현황ToolStripMenuItem.Text = "원단 출고 현황"
        '
        '업체별수량ToolStripMenuItem5
        '
        Me.업체별수량ToolStripMenuItem5.Name = "업체별수량ToolStripMenuItem5"
        Me.업체별수량ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.업체별수량ToolStripMenuItem5.Text = "업체별 - 수량"
        '
        '업체별금액ToolStripMenuItem1
        '
        Me.업체별금액ToolStripMenuItem1.Name = "업체별금액ToolStripMenuItem1"
        Me.업체별금액ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.업체별금액ToolStripMenuItem1.Text = "업체별 - 금액"
        '
        '영업팀별수량ToolStripMenuItem5
        '
        Me.영업팀별수량ToolStripMenuItem5.Name = "영업팀별수량ToolStripMenuItem5"
        Me.영업팀별수량ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별수량ToolStripMenuItem5.Text = "영업팀별 - 수량"
        '
        '영업팀별금액ToolStripMenuItem1
        '
        Me.영업팀별금액ToolStripMenuItem1.Name = "영업팀별금액ToolStripMenuItem1"
        Me.영업팀별금액ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별금액ToolStripMenuItem1.Text = "영업팀별 - 금액"
        '
        '나염입금청구현황ToolStripMenuItem
        '
        Me.나염입금청구현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem18})
        Me.나염입금청구현황ToolStripMenuItem.Name = "나염입금청구현황ToolStripMenuItem"
        Me.나염입금청구현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.나염입금청구현황ToolStripMenuItem.Text = "나염 입금 청구 현황"
        '
        '업체별ToolStripMenuItem18
        '
        Me.업체별ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.수량ToolStripMenuItem2, Me.금액ToolStripMenuItem2})
        Me.업체별ToolStripMenuItem18.Name = "업체별ToolStripMenuItem18"
        Me.업체별ToolStripMenuItem18.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem18.Text = "업체별"
        '
        '수량ToolStripMenuItem2
        '
        Me.수량ToolStripMenuItem2.Name = "수량ToolStripMenuItem2"
        Me.수량ToolStripMenuItem2.Size = New System.Drawing.Size(98, 22)
        Me.수량ToolStripMenuItem2.Text = "수량"
        '
        '금액ToolStripMenuItem2
        '
        Me.금액ToolStripMenuItem2.Name = "금액ToolStripMenuItem2"
        Me.금액ToolStripMenuItem2.Size = New System.Drawing.Size(98, 22)
        Me.금액ToolStripMenuItem2.Text = "금액"
        '
        '나염가공입금청구현황ToolStripMenuItem
        '
        Me.나염가공입금청구현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem19})
        Me.나염가공입금청구현황ToolStripMenuItem.Name = "나염가공입금청구현황ToolStripMenuItem"
        Me.나염가공입금청구현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.나염가공입금청구현황ToolStripMenuItem.Text = "나염가공 입금 청구 현황"
        '
        '업체별ToolStripMenuItem19
        '
        Me.업체별ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.수량ToolStripMenuItem3, Me.금액ToolStripMenuItem3})
        Me.업체별ToolStripMenuItem19.Name = "업체별ToolStripMenuItem19"
        Me.업체별ToolStripMenuItem19.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem19.Text = "업체별"
        '
        '수량ToolStripMenuItem3
        '
        Me.수량ToolStripMenuItem3.Name = "수량ToolStripMenuItem3"
        Me.수량ToolStripMenuItem3.Size = New System.Drawing.Size(98, 22)
        Me.수량ToolStripMenuItem3.Text = "수량"
        '
        '금액ToolStripMenuItem3
        '
        Me.금액ToolStripMenuItem3.Name = "금액ToolStripMenuItem3"
        Me.금액ToolStripMenuItem3.Size = New System.Drawing.Size(98, 22)
        Me.금액ToolStripMenuItem3.Text = "금액"
        '
        '나염입금결제현황ToolStripMenuItem
        '
        Me.나염입금결제현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem23})
        Me.나염입금결제현황ToolStripMenuItem.Name = "나염입금결제현황ToolStripMenuItem"
        Me.나염입금결제현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.나염입금결제현황ToolStripMenuItem.Text = "나염 입금 결제 현황"
        '
        '업체별ToolStripMenuItem23
        '
        Me.업체별ToolStripMenuItem23.Name = "업체별ToolStripMenuItem23"
        Me.업체별ToolStripMenuItem23.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem23.Text = "업체별"
        '
        '일보ToolStripMenuItem1
        '
        Me.일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.색지입고일보ToolStripMenuItem1, Me.색지투입일보ToolStripMenuItem, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.나염생산일보ToolStripMenuItem, Me.중간가공생산일보ToolStripMenuItem, Me.가공생산일보ToolStripMenuItem, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.반품색지입고일보ToolStripMenuItem, Me.ToolStripMenuItem13, Me.반품색지나염생산일보ToolStripMenuItem, Me.반품색지출고일보ToolStripMenuItem, Me.ToolStripMenuItem24, Me.입금결제일보ToolStripMenuItem1})
        Me.일보ToolStripMenuItem1.Name = "일보ToolStripMenuItem1"
        Me.일보ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.일보ToolStripMenuItem1.Text = "일보"
        '
        '색지입고일보ToolStripMenuItem1
        '
        Me.색지입고일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem12, Me.업체별월별ToolStripMenuItem10, Me.영업팀별일별ToolStripMenuItem11, Me.영업팀별월별ToolStripMenuItem11})
        Me.색지입고일보ToolStripMenuItem1.Name = "색지입고일보ToolStripMenuItem1"
        Me.색지입고일보ToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.색지입고일보ToolStripMenuItem1.Text = "색지 입고 일보"
        '
        '업체별일별ToolStripMenuItem12
        '
        Me.업체별일별ToolStripMenuItem12.Name = "업체별일별ToolStripMenuItem12"
        Me.업체별일별ToolStripMenuItem12.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem12.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem10
        '
        Me.업체별월별ToolStripMenuItem10.Name = "업체별월별ToolStripMenuItem10"
        Me.업체별월별ToolStripMenuItem10.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem10.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem11
        '
        Me.영업팀별일별ToolStripMenuItem11.Name = "영업팀별일별ToolStripMenuItem11"
        Me.영업팀별일별ToolStripMenuItem11.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem11.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem11
        '
        Me.영업팀별월별ToolStripMenuItem11.Name = "영업팀별월별ToolStripMenuItem11"
        Me.영업팀별월별ToolStripMenuItem11.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem11.Text = "영업팀별 - 월별"
        '
        '색지투입일보ToolStripMenuItem
        '
        Me.색지투입일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem13, Me.업체별일별ToolStripMenuItem14, Me.영업팀별일별ToolStripMenuItem12, Me.영업팀별월별ToolStripMenuItem12})
        Me.색지투입일보ToolStripMenuItem.Name = "색지투입일보ToolStripMenuItem"
        Me.색지투입일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.색지투입일보ToolStripMenuItem.Text = "색지 투입 일보"
        '
        '업체별일별ToolStripMenuItem13
        '
        Me.업체별일별ToolStripMenuItem13.Name = "업체별일별ToolStripMenuItem13"
        Me.업체별일별ToolStripMenuItem13.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem13.Text = "업체별 - 일별"
        '
        '업체별일별ToolStripMenuItem14
        '
        Me.업체별일별ToolStripMenuItem14.Name = "업체별일별ToolStripMenuItem14"
        Me.업체별일별ToolStripMenuItem14.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem14.Text = "업체별 - 일별"
        '
        '영업팀별일별ToolStripMenuItem12
        '
        Me.영업팀별일별ToolStripMenuItem12.Name = "영업팀별일별ToolStripMenuItem12"
        Me.영업팀별일별ToolStripMenuItem12.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem12.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem12
        '
        Me.영업팀별월별ToolStripMenuItem12.Name = "영업팀별월별ToolStripMenuItem12"
        Me.영업팀별월별ToolStripMenuItem12.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem12.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem15, Me.업체별월별ToolStripMenuItem11, Me.영업팀별일별ToolStripMenuItem13, Me.영업팀별월별ToolStripMenuItem13})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem7.Text = "수주 일보"
        '
        '업체별일별ToolStripMenuItem15
        '
        Me.업체별일별ToolStripMenuItem15.Name = "업체별일별ToolStripMenuItem15"
        Me.업체별일별ToolStripMenuItem15.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem15.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem11
        '
        Me.업체별월별ToolStripMenuItem11.Name = "업체별월별ToolStripMenuItem11"
        Me.업체별월별ToolStripMenuItem11.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem11.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem13
        '
        Me.영업팀별일별ToolStripMenuItem13.Name = "영업팀별일별ToolStripMenuItem13"
        Me.영업팀별일별ToolStripMenuItem13.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem13.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem13
        '
        Me.영업팀별월별ToolStripMenuItem13.Name = "영업팀별월별ToolStripMenuItem13"
        Me.영업팀별월별ToolStripMenuItem13.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem13.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem16, Me.업체별월별ToolStripMenuItem12, Me.영업팀별일별ToolStripMenuItem14, Me.영업팀별월별ToolStripMenuItem14})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem8.Text = "작업 지시 일보"
        '
        '업체별일별ToolStripMenuItem16
        '
        Me.업체별일별ToolStripMenuItem16.Name = "업체별일별ToolStripMenuItem16"
        Me.업체별일별ToolStripMenuItem16.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem16.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem12
        '
        Me.업체별월별ToolStripMenuItem12.Name = "업체별월별ToolStripMenuItem12"
        Me.업체별월별ToolStripMenuItem12.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem12.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem14
        '
        Me.영업팀별일별ToolStripMenuItem14.Name = "영업팀별일별ToolStripMenuItem14"
        Me.영업팀별일별ToolStripMenuItem14.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem14.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem14
        '
        Me.영업팀별월별ToolStripMenuItem14.Name = "영업팀별월별ToolStripMenuItem14"
        Me.영업팀별월별ToolStripMenuItem14.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem14.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem17, Me.업체별월별ToolStripMenuItem13, Me.영업팀별일별ToolStripMenuItem15, Me.영업팀별월별ToolStripMenuItem15})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem9.Text = "나염 계획 일보"
        '
        '업체별일별ToolStripMenuItem17
        '
        Me.업체별일별ToolStripMenuItem17.Name = "업체별일별ToolStripMenuItem17"
        Me.업체별일별ToolStripMenuItem17.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem17.Text = "업체별  - 일별"
        '
        '업체별월별ToolStripMenuItem13
        '
        Me.업체별월별ToolStripMenuItem13.Name = "업체별월별ToolStripMenuItem13"
        Me.업체별월별ToolStripMenuItem13.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem13.Text = "업체별  - 월별"
        '
        '영업팀별일별ToolStripMenuItem15
        '
        Me.영업팀별일별ToolStripMenuItem15.Name = "영업팀별일별ToolStripMenuItem15"
        Me.영업팀별일별ToolStripMenuItem15.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem15.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem15
        '
        Me.영업팀별월별ToolStripMenuItem15.Name = "영업팀별월별ToolStripMenuItem15"
        Me.영업팀별월별ToolStripMenuItem15.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem15.Text = "영업팀별 - 월별"
        '
        '나염생산일보ToolStripMenuItem
        '
        Me.나염생산일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem18, Me.업체별월별ToolStripMenuItem14, Me.영업팀별일별ToolStripMenuItem16, Me.영업팀별월별ToolStripMenuItem16})
        Me.나염생산일보ToolStripMenuItem.Name = "나염생산일보ToolStripMenuItem"
        Me.나염생산일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.나염생산일보ToolStripMenuItem.Text = "나염 생산 일보"
        '
        '업체별일별ToolStripMenuItem18
        '
        Me.업체별일별ToolStripMenuItem18.Name = "업체별일별ToolStripMenuItem18"
        Me.업체별일별ToolStripMenuItem18.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem18.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem14
        '
        Me.업체별월별ToolStripMenuItem14.Name = "업체별월별ToolStripMenuItem14"
        Me.업체별월별ToolStripMenuItem14.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem14.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem16
        '
        Me.영업팀별일별ToolStripMenuItem16.Name = "영업팀별일별ToolStripMenuItem16"
        Me.영업팀별일별ToolStripMenuItem16.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem16.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem16
        '
        Me.영업팀별월별ToolStripMenuItem16.Name = "영업팀별월별ToolStripMenuItem16"
        Me.영업팀별월별ToolStripMenuItem16.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem16.Text = "영업팀별 - 월별"
        '
        '중간가공생산일보ToolStripMenuItem
        '
        Me.중간가공생산일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem19, Me.업체별월별ToolStripMenuItem15, Me.영업팀별일별ToolStripMenuItem17, Me.영업팀별월별ToolStripMenuItem17})
        Me.중간가공생산일보ToolStripMenuItem.Name = "중간가공생산일보ToolStripMenuItem"
        Me.중간가공생산일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.중간가공생산일보ToolStripMenuItem.Text = "가공 중간 생산 일보"
        '
        '업체별일별ToolStripMenuItem19
        '
        Me.업체별일별ToolStripMenuItem19.Name = "업체별일별ToolStripMenuItem19"
        Me.업체별일별ToolStripMenuItem19.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem19.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem15
        '
        Me.업체별월별ToolStripMenuItem15.Name = "업체별월별ToolStripMenuItem15"
        Me.업체별월별ToolStripMenuItem15.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem15.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem17
        '
        Me.영업팀별일별ToolStripMenuItem17.Name = "영업팀별일별ToolStripMenuItem17"
        Me.영업팀별일별ToolStripMenuItem17.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem17.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem17
        '
        Me.영업팀별월별ToolStripMenuItem17.Name = "영업팀별월별ToolStripMenuItem17"
        Me.영업팀별월별ToolStripMenuItem17.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem17.Text = "영업팀별 - 월별"
        '
        '가공생산일보ToolStripMenuItem
        '
        Me.가공생산일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem20, Me.업체별월별ToolStripMenuItem16, Me.영업팀별일별ToolStripMenuItem18, Me.영업팀별월별ToolStripMenuItem18})
        Me.가공생산일보ToolStripMenuItem.Name = "가공생산일보ToolStripMenuItem"
        Me.가공생산일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.가공생산일보ToolStripMenuItem.Text = "가공 생산 일보"
        '
        '업체별일별ToolStripMenuItem20
        '
        Me.업체별일별ToolStripMenuItem20.Name = "업체별일별ToolStripMenuItem20"
        Me.업체별일별ToolStripMenuItem20.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem20.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem16
        '
        Me.업체별월별ToolStripMenuItem16.Name = "업체별월별ToolStripMenuItem16"
        Me.업체별월별ToolStripMenuItem16.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem16.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem18
        '
        Me.영업팀별일별ToolStripMenuItem18.Name = "영업팀별일별ToolStripMenuItem18"
        Me.영업팀별일별ToolStripMenuItem18.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem18.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem18
        '
        Me.영업팀별월별ToolStripMenuItem18.Name = "영업팀별월별ToolStripMenuItem18"
        Me.영업팀별월별ToolStripMenuItem18.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem18.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem21, Me.업체별월별ToolStripMenuItem17, Me.영업팀별일별ToolStripMenuItem19, Me.영업팀별월별ToolStripMenuItem19})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem10.Text = "품질 검사 일보"
        '
        '업체별일별ToolStripMenuItem21
        '
        Me.업체별일별ToolStripMenuItem21.Name = "업체별일별ToolStripMenuItem21"
        Me.업체별일별ToolStripMenuItem21.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem21.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem17
        '
        Me.업체별월별ToolStripMenuItem17.Name = "업체별월별ToolStripMenuItem17"
        Me.업체별월별ToolStripMenuItem17.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem17.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem19
        '
        Me.영업팀별일별ToolStripMenuItem19.Name = "영업팀별일별ToolStripMenuItem19"
        Me.영업팀별일별ToolStripMenuItem19.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem19.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem19
        '
        Me.영업팀별월별ToolStripMenuItem19.Name = "영업팀별월별ToolStripMenuItem19"
        Me.영업팀별월별ToolStripMenuItem19.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem19.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem22, Me.업체별월별ToolStripMenuItem18, Me.영업팀별일별ToolStripMenuItem20, Me.영업팀별월별ToolStripMenuItem20})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem11.Text = "제품 입고 일보"
        '
        '업체별일별ToolStripMenuItem22
        '
        Me.업체별일별ToolStripMenuItem22.Name = "업체별일별ToolStripMenuItem22"
        Me.업체별일별ToolStripMenuItem22.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem22.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem18
        '
        Me.업체별월별ToolStripMenuItem18.Name = "업체별월별ToolStripMenuItem18"
        Me.업체별월별ToolStripMenuItem18.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem18.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem20
        '
        Me.영업팀별일별ToolStripMenuItem20.Name = "영업팀별일별ToolStripMenuItem20"
        Me.영업팀별일별ToolStripMenuItem20.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem20.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem20
        '
        Me.영업팀별월별ToolStripMenuItem20.Name = "영업팀별월별ToolStripMenuItem20"
        Me.영업팀별월별ToolStripMenuItem20.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem20.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem23, Me.업체별월별ToolStripMenuItem19, Me.영업팀별일별ToolStripMenuItem21, Me.영업팀별월별ToolStripMenuItem21})
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem12.Text = "제품 출고 일보"
        '
        '업체별일별ToolStripMenuItem23
        '
        Me.업체별일별ToolStripMenuItem23.Name = "업체별일별ToolStripMenuItem23"
        Me.업체별일별ToolStripMenuItem23.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem23.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem19
        '
        Me.업체별월별ToolStripMenuItem19.Name = "업체별월별ToolStripMenuItem19"
        Me.업체별월별ToolStripMenuItem19.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem19.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem21
        '
        Me.영업팀별일별ToolStripMenuItem21.Name = "영업팀별일별ToolStripMenuItem21"
        Me.영업팀별일별ToolStripMenuItem21.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem21.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem21
        '
        Me.영업팀별월별ToolStripMenuItem21.Name = "영업팀별월별ToolStripMenuItem21"
        Me.영업팀별월별ToolStripMenuItem21.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem21.Text = "영업팀별 - 월별"
        '
        '반품색지입고일보ToolStripMenuItem
        '
        Me.반품색지입고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem24, Me.업체별월별ToolStripMenuItem20, Me.영업팀별일별ToolStripMenuItem22, Me.영업팀별월별ToolStripMenuItem22})
        Me.반품색지입고일보ToolStripMenuItem.Name = "반품색지입고일보ToolStripMenuItem"
        Me.반품색지입고일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.반품색지입고일보ToolStripMenuItem.Text = "반품 색지 입고 일보"
        '
        '업체별일별ToolStripMenuItem24
        '
        Me.업체별일별ToolStripMenuItem24.Name = "업체별일별ToolStripMenuItem24"
        Me.업체별일별ToolStripMenuItem24.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem24.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem20
        '
        Me.업체별월별ToolStripMenuItem20.Name = "업체별월별ToolStripMenuItem20"
        Me.업체별월별ToolStripMenuItem20.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem20.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem22
        '
        Me.영업팀별일별ToolStripMenuItem22.Name = "영업팀별일별ToolStripMenuItem22"
        Me.영업팀별일별ToolStripMenuItem22.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem22.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem22
        '
        Me.영업팀별월별ToolStripMenuItem22.Name = "영업팀별월별ToolStripMenuItem22"
        Me.영업팀별월별ToolStripMenuItem22.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem22.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem25, Me.업체별월별ToolStripMenuItem21, Me.영업팀별일별ToolStripMenuItem23, Me.영업팀별일별ToolStripMenuItem24})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem13.Text = "반품 색지 투입 일보"
        '
        '업체별일별ToolStripMenuItem25
        '
        Me.업체별일별ToolStripMenuItem25.Name = "업체별일별ToolStripMenuItem25"
        Me.업체별일별ToolStripMenuItem25.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem25.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem21
        '
        Me.업체별월별ToolStripMenuItem21.Name = "업체별월별ToolStripMenuItem21"
        Me.업체별월별ToolStripMenuItem21.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem21.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem23
        '
        Me.영업팀별일별ToolStripMenuItem23.Name = "영업팀별일별ToolStripMenuItem23"
        Me.영업팀별일별ToolStripMenuItem23.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem23.Text = "영업팀별 - 일별"
        '
        '영업팀별일별ToolStripMenuItem24
        '
        Me.영업팀별일별ToolStripMenuItem24.Name = "영업팀별일별ToolStripMenuItem24"
        Me.영업팀별일별ToolStripMenuItem24.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem24.Text = "영업팀별 - 일별"
        '
        '반품색지나염생산일보ToolStripMenuItem
        '
        Me.반품색지나염생산일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem26, Me.업체별월별ToolStripMenuItem22, Me.영업팀별일별ToolStripMenuItem25, Me.영업팀별월별ToolStripMenuItem23})
        Me.반품색지나염생산일보ToolStripMenuItem.Name = "반품색지나염생산일보ToolStripMenuItem"
        Me.반품색지나염생산일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.반품색지나염생산일보ToolStripMenuItem.Text = "반품 색지 나염 생산 일보"
        '
        '업체별일별ToolStripMenuItem26
        '
        Me.업체별일별ToolStripMenuItem26.Name = "업체별일별ToolStripMenuItem26"
        Me.업체별일별ToolStripMenuItem26.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem26.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem22
        '
        Me.업체별월별ToolStripMenuItem22.Name = "업체별월별ToolStripMenuItem22"
        Me.업체별월별ToolStripMenuItem22.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem22.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem25
        '
        Me.영업팀별일별ToolStripMenuItem25.Name = "영업팀별일별ToolStripMenuItem25"
        Me.영업팀별일별ToolStripMenuItem25.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem25.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem23
        '
        Me.영업팀별월별ToolStripMenuItem23.Name = "영업팀별월별ToolStripMenuItem23"
        Me.영업팀별월별ToolStripMenuItem23.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem23.Text = "영업팀별 - 월별"
        '
        '반품색지출고일보ToolStripMenuItem
        '
        Me.반품색지출고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem27, Me.업체별월별ToolStripMenuItem23, Me.영업팀별일별ToolStripMenuItem26, Me.영업팀별월별ToolStripMenuItem24})
        Me.반품색지출고일보ToolStripMenuItem.Name = "반품색지출고일보ToolStripMenuItem"
        Me.반품색지출고일보ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.반품색지출고일보ToolStripMenuItem.Text = "반품 색지 출고 일보"
        '
        '업체별일별ToolStripMenuItem27
        '
        Me.업체별일별ToolStripMenuItem27.Name = "업체별일별ToolStripMenuItem27"
        Me.업체별일별ToolStripMenuItem27.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem27.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem23
        '
        Me.업체별월별ToolStripMenuItem23.Name = "업체별월별ToolStripMenuItem23"
        Me.업체별월별ToolStripMenuItem23.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem23.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem26
        '
        Me.영업팀별일별ToolStripMenuItem26.Name = "영업팀별일별ToolStripMenuItem26"
        Me.영업팀별일별ToolStripMenuItem26.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem26.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem24
        '
        Me.영업팀별월별ToolStripMenuItem24.Name = "영업팀별월별ToolStripMenuItem24"
        Me.영업팀별월별ToolStripMenuItem24.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem24.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem34, Me.업체별월별ToolStripMenuItem30})
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem24.Text = "입금 청구 일보"
        '
        '업체별일별ToolStripMenuItem34
        '
        Me.업체별일별ToolStripMenuItem34.Name = "업체별일별ToolStripMenuItem34"
        Me.업체별일별ToolStripMenuItem34.Size = New System.Drawing.Size(139, 22)
        Me.업체별일별ToolStripMenuItem34.Text = "업체별-일별"
        '
        '업체별월별ToolStripMenuItem30
        '
        Me.업체별월별ToolStripMenuItem30.Name = "업체별월별ToolStripMenuItem30"
        Me.업체별월별ToolStripMenuItem30.Size = New System.Drawing.Size(139, 22)
        Me.업체별월별ToolStripMenuItem30.Text = "업체별-월별"
        '
        '입금결제일보ToolStripMenuItem1
        '
        Me.입금결제일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem35, Me.업체별월별ToolStripMenuItem31})
        Me.입금결제일보ToolStripMenuItem1.Name = "입금결제일보ToolStripMenuItem1"
        Me.입금결제일보ToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.입금결제일보ToolStripMenuItem1.Text = "입금 결제 일보"
        '
        '업체별일별ToolStripMenuItem35
        '
        Me.업체별일별ToolStripMenuItem35.Name = "업체별일별ToolStripMenuItem35"
        Me.업체별일별ToolStripMenuItem35.Size = New System.Drawing.Size(139, 22)
        Me.업체별일별ToolStripMenuItem35.Text = "업체별-일별"
        '
        '업체별월별ToolStripMenuItem31
        '
        Me.업체별월별ToolStripMenuItem31.Name = "업체별월별ToolStripMenuItem31"
        Me.업체별월별ToolStripMenuItem31.Size = New System.Drawing.Size(139, 22)
        Me.업체별월별ToolStripMenuItem31.Text = "업체별-월별"
        '
        '품목별현황ToolStripMenuItem1
        '
        Me.품목별현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.품목별색지현황ToolStripMenuItem, Me.품목별생산현황ToolStripMenuItem1, Me.품목별청구입금현황ToolStripMenuItem})
        Me.품목별현황ToolStripMenuItem1.Name = "품목별현황ToolStripMenuItem1"
        Me.품목별현황ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.품목별현황ToolStripMenuItem1.Text = "품목별 현황"
        '
        '품목별색지현황ToolStripMenuItem
        '
        Me.품목별색지현황ToolStripMenuItem.Name = "품목별색지현황ToolStripMenuItem"
        Me.품목별색지현황ToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.품목별색지현황ToolStripMenuItem.Text = "품목별 색지 현황"
        '
        '품목별생산현황ToolStripMenuItem1
        '
        Me.품목별생산현황ToolStripMenuItem1.Name = "품목별생산현황ToolStripMenuItem1"
        Me.품목별생산현황ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.품목별생산현황ToolStripMenuItem1.Text = "품목별 생산 현황"
        '
        '품목별청구입금현황ToolStripMenuItem
        '
        Me.품목별청구입금현황ToolStripMenuItem.Name = "품목별청구입금현황ToolStripMenuItem"
        Me.품목별청구입금현황ToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.품목별청구입금현황ToolStripMenuItem.Text = "품목별 청구,입금 현황"
        '
        '견본일보ToolStripMenuItem
        '
        Me.견본일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.수주일보ToolStripMenuItem, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem17, Me.ToolStripMenuItem16})
        Me.견본일보ToolStripMenuItem.Name = "견본일보ToolStripMenuItem"
        Me.견본일보ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.견본일보ToolStripMenuItem.Text = "견본 일보"
        '
        '수주일보ToolStripMenuItem
        '
        Me.수주일보ToolStripMenuItem.Name = "수주일보ToolStripMenuItem"
        Me.수주일보ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.수주일보ToolStripMenuItem.Text = "수주 일보"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem14.Text = "제도 일보"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem15.Text = "제판 일보"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem17.Text = "샘플 일보"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem16.Text = "조색 일보"
        '
        '재고일보ToolStripMenuItem1
        '
        Me.재고일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.창고색지재고일보ToolStripMenuItem1, Me.나염원단재고일보ToolStripMenuItem, Me.가공원단재고일보ToolStripMenuItem1, Me.창고제품재고일보ToolStripMenuItem})
        Me.재고일보ToolStripMenuItem1.Name = "재고일보ToolStripMenuItem1"
        Me.재고일보ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.재고일보ToolStripMenuItem1.Text = "재고 일보"
        '
        '창고색지재고일보ToolStripMenuItem1
        '
        Me.창고색지재고일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem13, Me.영업팀별ToolStripMenuItem16})
        Me.창고색지재고일보ToolStripMenuItem1.Name = "창고색지재고일보ToolStripMenuItem1"
        Me.창고색지재고일보ToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.창고색지재고일보ToolStripMenuItem1.Text = "창고 색지 재고 일보"
        '
        '업체별ToolStripMenuItem13
        '
        Me.업체별ToolStripMenuItem13.Name = "업체별ToolStripMenuItem13"
        Me.업체별ToolStripMenuItem13.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem13.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem16
        '
        Me.영업팀별ToolStripMenuItem16.Name = "영업팀별ToolStripMenuItem16"
        Me.영업팀별ToolStripMenuItem16.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem16.Text = "영업팀별"
        '
        '나염원단재고일보ToolStripMenuItem
        '
        Me.나염원단재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem14, Me.영업팀별ToolStripMenuItem15})
        Me.나염원단재고일보ToolStripMenuItem.Name = "나염원단재고일보ToolStripMenuItem"
        Me.나염원단재고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.나염원단재고일보ToolStripMenuItem.Text = "나염 원단 재고 일보"
        '
        '업체별ToolStripMenuItem14
        '
        Me.업체별ToolStripMenuItem14.Name = "업체별ToolStripMenuItem14"
        Me.업체별ToolStripMenuItem14.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem14.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem15
        '
        Me.영업팀별ToolStripMenuItem15.Name = "영업팀별ToolStripMenuItem15"
        Me.영업팀별ToolStripMenuItem15.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem15.Text = "영업팀별"
        '
        '가공원단재고일보ToolStripMenuItem1
        '
        Me.가공원단재고일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem15, Me.영업팀별ToolStripMenuItem14})
        Me.가공원단재고일보ToolStripMenuItem1.Name = "가공원단재고일보ToolStripMenuItem1"
        Me.가공원단재고일보ToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.가공원단재고일보ToolStripMenuItem1.Text = "가공 원단 재고 일보"
        '
        '업체별ToolStripMenuItem15
        '
        Me.업체별ToolStripMenuItem15.Name = "업체별ToolStripMenuItem15"
        Me.업체별ToolStripMenuItem15.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem15.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem14
        '
        Me.영업팀별ToolStripMenuItem14.Name = "영업팀별ToolStripMenuItem14"
        Me.영업팀별ToolStripMenuItem14.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem14.Text = "영업팀별"
        '
        '창고제품재고일보ToolStripMenuItem
        '
        Me.창고제품재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem16, Me.영업팀별ToolStripMenuItem13})
        Me.창고제품재고일보ToolStripMenuItem.Name = "창고제품재고일보ToolStripMenuItem"
        Me.창고제품재고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.창고제품재고일보ToolStripMenuItem.Text = "창고 제품 재고 일보"
        '
        '업체별ToolStripMenuItem16
        '
        Me.업체별ToolStripMenuItem16.Name = "업체별ToolStripMenuItem16"
        Me.업체별ToolStripMenuItem16.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem16.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem13
        '
        Me.영업팀별ToolStripMenuItem13.Name = "영업팀별ToolStripMenuItem13"
        Me.영업팀별ToolStripMenuItem13.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem13.Text = "영업팀별"
        '
        '수불ToolStripMenuItem
        '
        Me.수불ToolStripMenuItem.Name = "수불ToolStripMenuItem"
        Me.수불ToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.수불ToolStripMenuItem.Text = "염가공/나염"
        '
        '수불ToolStripMenuItem1
        '
        Me.수불ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DEBITToolStripMenuItem, Me.정산내역서ToolStripMenuItem})
        Me.수불ToolStripMenuItem1.Name = "수불ToolStripMenuItem1"
        Me.수불ToolStripMenuItem1.Size = New System.Drawing.Size(43, 20)
        Me.수불ToolStripMenuItem1.Text = "수불"
        '
        'DEBITToolStripMenuItem
        '
        Me.DEBITToolStripMenuItem.Name = "DEBITToolStripMenuItem"
        Me.DEBITToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DEBITToolStripMenuItem.Text = "DEBIT"
        '
        '정산내역서ToolStripMenuItem
        '
        Me.정산내역서ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.염색정산내역서ToolStripMenuItem, Me.염색가공정산내역서ToolStripMenuItem, Me.나염정산내역서ToolStripMenuItem, Me.나염가공정산내역서ToolStripMenuItem})
        Me.정산내역서ToolStripMenuItem.Name = "정산내역서ToolStripMenuItem"
        Me.정산내역서ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.정산내역서ToolStripMenuItem.Text = "정산내역서"
        '
        '염색정산내역서ToolStripMenuItem
        '
        Me.염색정산내역서ToolStripMenuItem.Name = "염색정산내역서ToolStripMenuItem"
        Me.염색정산내역서ToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.염색정산내역서ToolStripMenuItem.Text = "염색 정산내역서"
        '
        '염색가공정산내역서ToolStripMenuItem
        '
        Me.염색가공정산내역서ToolStripMenuItem.Name = "염색가공정산내역서ToolStripMenuItem"
        Me.염색가공정산내역서ToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.염색가공정산내역서ToolStripMenuItem.Text = "염색 가공 정산내역서"
        '
        '나염정산내역서ToolStripMenuItem
        '
        Me.나염정산내역서ToolStripMenuItem.Name = "나염정산내역서ToolStripMenuItem"
        Me.나염정산내역서ToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.나염정산내역서ToolStripMenuItem.Text = "나염 정산내역서"
        '
        '나염가공정산내역서ToolStripMenuItem
        '
        Me.나염가공정산내역서ToolStripMenuItem.Name = "나염가공정산내역서ToolStripMenuItem"
        Me.나염가공정산내역서ToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.나염가공정산내역서ToolStripMenuItem.Text = "나염 가공 정산내역서"
        '
        '추가레포트ToolStripMenuItem
        '
        Me.추가레포트ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.편직ToolStripMenuItem, Me.염색ToolStripMenuItem, Me.나염ToolStripMenuItem2, Me.선적ToolStripMenuItem, Me.공정관리ToolStripMenuItem, Me.송장관리ToolStripMenuItem, Me.수불관리수량ToolStripMenuItem, Me.수불관리금액ToolStripMenuItem})
        Me.추가레포트ToolStripMenuItem.Name = "추가레포트ToolStripMenuItem"
        Me.추가레포트ToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.추가레포트ToolStripMenuItem.Text = "추가 레포트"
        '
        '편직ToolStripMenuItem
        '
        Me.편직ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.편직ToolStripMenuItem1})
        Me.편직ToolStripMenuItem.Name = "편직ToolStripMenuItem"
        Me.편직ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.편직ToolStripMenuItem.Text = "편직"
        '
        '편직ToolStripMenuItem1
        '
        Me.편직ToolStripMenuItem1.Name = "편직ToolStripMenuItem1"
        Me.편직ToolStripMenuItem1.Size = New System.Drawing.Size(98, 22)
        Me.편직ToolStripMenuItem1.Text = "편직"

    End Sub

End Class
