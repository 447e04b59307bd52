Partial Class F_MAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        '영업팀별ToolStripMenuItem11
        '
        Me.영업팀별ToolStripMenuItem11.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem11.Text = "영업팀별"
        '
        '색지출고현황ToolStripMenuItem1
        '
        Me.색지출고현황ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem6, Me.영업팀별ToolStripMenuItem12})
        Me.색지출고현황ToolStripMenuItem1.Name = "색지출고현황ToolStripMenuItem1"
        Me.색지출고현황ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.색지출고현황ToolStripMenuItem1.Text = "색지 출고 현황"
        '
        '업체별ToolStripMenuItem6
        '
        Me.업체별ToolStripMenuItem6.Name = "업체별ToolStripMenuItem6"
        Me.업체별ToolStripMenuItem6.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem6.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem12
        '
        Me.영업팀별ToolStripMenuItem12.Name = "영업팀별ToolStripMenuItem12"
        Me.영업팀별ToolStripMenuItem12.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem12.Text = "영업팀별"
        '
        '염색청구현황ToolStripMenuItem
        '
        Me.염색청구현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem17})
        Me.염색청구현황ToolStripMenuItem.Name = "염색청구현황ToolStripMenuItem"
        Me.염색청구현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.염색청구현황ToolStripMenuItem.Text = "염색 입금 청구 현황"
        '
        '업체별ToolStripMenuItem17
        '
        Me.업체별ToolStripMenuItem17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.수량ToolStripMenuItem, Me.금액ToolStripMenuItem})
        Me.업체별ToolStripMenuItem17.Name = "업체별ToolStripMenuItem17"
        Me.업체별ToolStripMenuItem17.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem17.Text = "업체별"
        '
        '수량ToolStripMenuItem
        '
        Me.수량ToolStripMenuItem.Name = "수량ToolStripMenuItem"
        Me.수량ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.수량ToolStripMenuItem.Text = "수량"
        '
        '금액ToolStripMenuItem
        '
        Me.금액ToolStripMenuItem.Name = "금액ToolStripMenuItem"
        Me.금액ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.금액ToolStripMenuItem.Text = "금액"
        '
        '염색가공입금청구현황ToolStripMenuItem
        '
        Me.염색가공입금청구현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22})
        Me.염색가공입금청구현황ToolStripMenuItem.Name = "염색가공입금청구현황ToolStripMenuItem"
        Me.염색가공입금청구현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.염색가공입금청구현황ToolStripMenuItem.Text = "염색가공 입금 청구 현황"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.수량ToolStripMenuItem1, Me.금액ToolStripMenuItem1})
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripMenuItem22.Text = "업체별"
        '
        '수량ToolStripMenuItem1
        '
        Me.수량ToolStripMenuItem1.Name = "수량ToolStripMenuItem1"
        Me.수량ToolStripMenuItem1.Size = New System.Drawing.Size(98, 22)
        Me.수량ToolStripMenuItem1.Text = "수량"
        '
        '금액ToolStripMenuItem1
        '
        Me.금액ToolStripMenuItem1.Name = "금액ToolStripMenuItem1"
        Me.금액ToolStripMenuItem1.Size = New System.Drawing.Size(98, 22)
        Me.금액ToolStripMenuItem1.Text = "금액"
        '
        '염색입금결제현황ToolStripMenuItem
        '
        Me.염색입금결제현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem20})
        Me.염색입금결제현황ToolStripMenuItem.Name = "염색입금결제현황ToolStripMenuItem"
        Me.염색입금결제현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.염색입금결제현황ToolStripMenuItem.Text = "염색 입금 결제 현황"
        '
        '업체별ToolStripMenuItem20
        '
        Me.업체별ToolStripMenuItem20.Name = "업체별ToolStripMenuItem20"
        Me.업체별ToolStripMenuItem20.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem20.Text = "업체별"
        '
        '염색지급청구현황ToolStripMenuItem
        '
        Me.염색지급청구현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem21})
        Me.염색지급청구현황ToolStripMenuItem.Name = "염색지급청구현황ToolStripMenuItem"
        Me.염색지급청구현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.염색지급청구현황ToolStripMenuItem.Text = "염색 지급 청구 현황"
        '
        '업체별ToolStripMenuItem21
        '
        Me.업체별ToolStripMenuItem21.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.수량ToolStripMenuItem4, Me.금액ToolStripMenuItem4})
        Me.업체별ToolStripMenuItem21.Name = "업체별ToolStripMenuItem21"
        Me.업체별ToolStripMenuItem21.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem21.Text = "업체별"
        '
        '수량ToolStripMenuItem4
        '
        Me.수량ToolStripMenuItem4.Name = "수량ToolStripMenuItem4"
        Me.수량ToolStripMenuItem4.Size = New System.Drawing.Size(98, 22)
        Me.수량ToolStripMenuItem4.Text = "수량"
        '
        '금액ToolStripMenuItem4
        '
        Me.금액ToolStripMenuItem4.Name = "금액ToolStripMenuItem4"
        Me.금액ToolStripMenuItem4.Size = New System.Drawing.Size(98, 22)
        Me.금액ToolStripMenuItem4.Text = "금액"
        '
        '염색지급결제현황ToolStripMenuItem
        '
        Me.염색지급결제현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem22})
        Me.염색지급결제현황ToolStripMenuItem.Name = "염색지급결제현황ToolStripMenuItem"
        Me.염색지급결제현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.염색지급결제현황ToolStripMenuItem.Text = "염색 지급 결제 현황"
        '
        '업체별ToolStripMenuItem22
        '
        Me.업체별ToolStripMenuItem22.Name = "업체별ToolStripMenuItem22"
        Me.업체별ToolStripMenuItem22.Size = New System.Drawing.Size(110, 22)
        Me.업체별ToolStripMenuItem22.Text = "업체별"
        '
        '일보ToolStripMenuItem
        '
        Me.일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.생지입고일보ToolStripMenuItem, Me.생지출고일보ToolStripMenuItem, Me.오더수주일보ToolStripMenuItem, Me.ToolStripMenuItem1, Me.배색투입일보ToolStripMenuItem, Me.ToolStripMenuItem2, Me.염색생산현황ToolStripMenuItem, Me.ToolStripMenuItem3, Me.가공생산현황ToolStripMenuItem, Me.ToolStripMenuItem4, Me.색지입고일보ToolStripMenuItem, Me.ToolStripMenuItem5, Me.반품색지입고일보ToolStripMenuItem1, Me.반품색지출고일보ToolStripMenuItem1, Me.입금청구일보ToolStripMenuItem, Me.입금결제일보ToolStripMenuItem, Me.지급청구일보ToolStripMenuItem, Me.ToolStripMenuItem23})
        Me.일보ToolStripMenuItem.Name = "일보ToolStripMenuItem"
        Me.일보ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.일보ToolStripMenuItem.Text = "일보"
        '
        '생지입고일보ToolStripMenuItem
        '
        Me.생지입고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem, Me.업체별월별ToolStripMenuItem, Me.영업팀별일별ToolStripMenuItem, Me.영업팀별월별ToolStripMenuItem})
        Me.생지입고일보ToolStripMenuItem.Name = "생지입고일보ToolStripMenuItem"
        Me.생지입고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.생지입고일보ToolStripMenuItem.Text = "생지 입고 일보"
        '
        '업체별일별ToolStripMenuItem
        '
        Me.업체별일별ToolStripMenuItem.Name = "업체별일별ToolStripMenuItem"
        Me.업체별일별ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem
        '
        Me.업체별월별ToolStripMenuItem.Name = "업체별월별ToolStripMenuItem"
        Me.업체별월별ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem
        '
        Me.영업팀별일별ToolStripMenuItem.Name = "영업팀별일별ToolStripMenuItem"
        Me.영업팀별일별ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem
        '
        Me.영업팀별월별ToolStripMenuItem.Name = "영업팀별월별ToolStripMenuItem"
        Me.영업팀별월별ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem.Text = "영업팀별 - 월별"
        '
        '생지출고일보ToolStripMenuItem
        '
        Me.생지출고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem1, Me.업체별월별ToolStripMenuItem1, Me.영업팀별일별ToolStripMenuItem1, Me.영업팀별월별ToolStripMenuItem1})
        Me.생지출고일보ToolStripMenuItem.Name = "생지출고일보ToolStripMenuItem"
        Me.생지출고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.생지출고일보ToolStripMenuItem.Text = "생지 출고 일보"
        '
        '업체별일별ToolStripMenuItem1
        '
        Me.업체별일별ToolStripMenuItem1.Name = "업체별일별ToolStripMenuItem1"
        Me.업체별일별ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem1.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem1
        '
        Me.업체별월별ToolStripMenuItem1.Name = "업체별월별ToolStripMenuItem1"
        Me.업체별월별ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem1.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem1
        '
        Me.영업팀별일별ToolStripMenuItem1.Name = "영업팀별일별ToolStripMenuItem1"
        Me.영업팀별일별ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem1.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem1
        '
        Me.영업팀별월별ToolStripMenuItem1.Name = "영업팀별월별ToolStripMenuItem1"
        Me.영업팀별월별ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem1.Text = "영업팀별 - 월별"
        '
        '오더수주일보ToolStripMenuItem
        '
        Me.오더수주일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem, Me.업체별월ToolStripMenuItem, Me.영업팀별ToolStripMenuItem, Me.영업팀별월ToolStripMenuItem})
        Me.오더수주일보ToolStripMenuItem.Name = "오더수주일보ToolStripMenuItem"
        Me.오더수주일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.오더수주일보ToolStripMenuItem.Text = "오더 수주 일보"
        '
        '업체별ToolStripMenuItem
        '
        Me.업체별ToolStripMenuItem.Name = "업체별ToolStripMenuItem"
        Me.업체별ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.업체별ToolStripMenuItem.Text = "업체별 - 일별"
        '
        '업체별월ToolStripMenuItem
        '
        Me.업체별월ToolStripMenuItem.Name = "업체별월ToolStripMenuItem"
        Me.업체별월ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.업체별월ToolStripMenuItem.Text = "업체별 - 월별"
        '
        '영업팀별ToolStripMenuItem
        '
        Me.영업팀별ToolStripMenuItem.Name = "영업팀별ToolStripMenuItem"
        Me.영업팀별ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별ToolStripMenuItem.Text = "영업팀별 - 일별"
        '
        '영업팀별월ToolStripMenuItem
        '
        Me.영업팀별월ToolStripMenuItem.Name = "영업팀별월ToolStripMenuItem"
        Me.영업팀별월ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월ToolStripMenuItem.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem2, Me.업체별월별ToolStripMenuItem2, Me.영업팀별일별ToolStripMenuItem2, Me.영업팀별월별ToolStripMenuItem2})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem1.Text = "배색 지시 일보"
        '
        '업체별일별ToolStripMenuItem2
        '
        Me.업체별일별ToolStripMenuItem2.Name = "업체별일별ToolStripMenuItem2"
        Me.업체별일별ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem2.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem2
        '
        Me.업체별월별ToolStripMenuItem2.Name = "업체별월별ToolStripMenuItem2"
        Me.업체별월별ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem2.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem2
        '
        Me.영업팀별일별ToolStripMenuItem2.Name = "영업팀별일별ToolStripMenuItem2"
        Me.영업팀별일별ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem2.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem2
        '
        Me.영업팀별월별ToolStripMenuItem2.Name = "영업팀별월별ToolStripMenuItem2"
        Me.영업팀별월별ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem2.Text = "영업팀별 - 월별"
        '
        '배색투입일보ToolStripMenuItem
        '
        Me.배색투입일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem3, Me.업체별월별ToolStripMenuItem3, Me.영업팀별일별ToolStripMenuItem3, Me.영업팀별월별ToolStripMenuItem3})
        Me.배색투입일보ToolStripMenuItem.Name = "배색투입일보ToolStripMenuItem"
        Me.배색투입일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.배색투입일보ToolStripMenuItem.Text = "배색 투입 일보"
        '
        '업체별일별ToolStripMenuItem3
        '
        Me.업체별일별ToolStripMenuItem3.Name = "업체별일별ToolStripMenuItem3"
        Me.업체별일별ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem3.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem3
        '
        Me.업체별월별ToolStripMenuItem3.Name = "업체별월별ToolStripMenuItem3"
        Me.업체별월별ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem3.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem3
        '
        Me.영업팀별일별ToolStripMenuItem3.Name = "영업팀별일별ToolStripMenuItem3"
        Me.영업팀별일별ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem3.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem3
        '
        Me.영업팀별월별ToolStripMenuItem3.Name = "영업팀별월별ToolStripMenuItem3"
        Me.영업팀별월별ToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem3.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem4, Me.업체별월별ToolStripMenuItem4, Me.영업팀별일별ToolStripMenuItem4, Me.영업팀별월별ToolStripMenuItem4})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem2.Text = "염색 계획 일보"
        '
        '업체별일별ToolStripMenuItem4
        '
        Me.업체별일별ToolStripMenuItem4.Name = "업체별일별ToolStripMenuItem4"
        Me.업체별일별ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem4.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem4
        '
        Me.업체별월별ToolStripMenuItem4.Name = "업체별월별ToolStripMenuItem4"
        Me.업체별월별ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem4.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem4
        '
        Me.영업팀별일별ToolStripMenuItem4.Name = "영업팀별일별ToolStripMenuItem4"
        Me.영업팀별일별ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem4.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem4
        '
        Me.영업팀별월별ToolStripMenuItem4.Name = "영업팀별월별ToolStripMenuItem4"
        Me.영업팀별월별ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem4.Text = "영업팀별 - 월별"
        '
        '염색생산현황ToolStripMenuItem
        '
        Me.염색생산현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem5, Me.업체별월별ToolStripMenuItem5, Me.영업팀별일별ToolStripMenuItem5, Me.영업팀별월별ToolStripMenuItem5})
        Me.염색생산현황ToolStripMenuItem.Name = "염색생산현황ToolStripMenuItem"
        Me.염색생산현황ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.염색생산현황ToolStripMenuItem.Text = "염색 생산 일보"
        '
        '업체별일별ToolStripMenuItem5
        '
        Me.업체별일별ToolStripMenuItem5.Name = "업체별일별ToolStripMenuItem5"
        Me.업체별일별ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem5.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem5
        '
        Me.업체별월별ToolStripMenuItem5.Name = "업체별월별ToolStripMenuItem5"
        Me.업체별월별ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem5.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem5
        '
        Me.영업팀별일별ToolStripMenuItem5.Name = "영업팀별일별ToolStripMenuItem5"
        Me.영업팀별일별ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem5.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem5
        '
        Me.영업팀별월별ToolStripMenuItem5.Name = "영업팀별월별ToolStripMenuItem5"
        Me.영업팀별월별ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem5.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem6, Me.업체별월별ToolStripMenuItem6, Me.영업팀별일별ToolStripMenuItem6, Me.영업팀별월별ToolStripMenuItem6})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem3.Text = "가공 중간 생산 일보"
        '
        '업체별일별ToolStripMenuItem6
        '
        Me.업체별일별ToolStripMenuItem6.Name = "업체별일별ToolStripMenuItem6"
        Me.업체별일별ToolStripMenuItem6.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem6.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem6
        '
        Me.업체별월별ToolStripMenuItem6.Name = "업체별월별ToolStripMenuItem6"
        Me.업체별월별ToolStripMenuItem6.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem6.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem6
        '
        Me.영업팀별일별ToolStripMenuItem6.Name = "영업팀별일별ToolStripMenuItem6"
        Me.영업팀별일별ToolStripMenuItem6.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem6.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem6
        '
        Me.영업팀별월별ToolStripMenuItem6.Name = "영업팀별월별ToolStripMenuItem6"
        Me.영업팀별월별ToolStripMenuItem6.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem6.Text = "영업팀별 - 월별"
        '
        '가공생산현황ToolStripMenuItem
        '
        Me.가공생산현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem7, Me.업체별월별ToolStripMenuItem7, Me.영업팀별일별ToolStripMenuItem7, Me.영업팀별월별ToolStripMenuItem7})
        Me.가공생산현황ToolStripMenuItem.Name = "가공생산현황ToolStripMenuItem"
        Me.가공생산현황ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.가공생산현황ToolStripMenuItem.Text = "가공 생산 일보"
        '
        '업체별일별ToolStripMenuItem7
        '
        Me.업체별일별ToolStripMenuItem7.Name = "업체별일별ToolStripMenuItem7"
        Me.업체별일별ToolStripMenuItem7.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem7.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem7
        '
        Me.업체별월별ToolStripMenuItem7.Name = "업체별월별ToolStripMenuItem7"
        Me.업체별월별ToolStripMenuItem7.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem7.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem7
        '
        Me.영업팀별일별ToolStripMenuItem7.Name = "영업팀별일별ToolStripMenuItem7"
        Me.영업팀별일별ToolStripMenuItem7.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem7.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem7
        '
        Me.영업팀별월별ToolStripMenuItem7.Name = "영업팀별월별ToolStripMenuItem7"
        Me.영업팀별월별ToolStripMenuItem7.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem7.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem8, Me.업체별월별ToolStripMenuItem8, Me.영업팀별일별ToolStripMenuItem8, Me.영업팀별월별ToolStripMenuItem8})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem4.Text = "품질 검사 일보"
        '
        '업체별일별ToolStripMenuItem8
        '
        Me.업체별일별ToolStripMenuItem8.Name = "업체별일별ToolStripMenuItem8"
        Me.업체별일별ToolStripMenuItem8.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem8.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem8
        '
        Me.업체별월별ToolStripMenuItem8.Name = "업체별월별ToolStripMenuItem8"
        Me.업체별월별ToolStripMenuItem8.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem8.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem8
        '
        Me.영업팀별일별ToolStripMenuItem8.Name = "영업팀별일별ToolStripMenuItem8"
        Me.영업팀별일별ToolStripMenuItem8.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem8.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem8
        '
        Me.영업팀별월별ToolStripMenuItem8.Name = "영업팀별월별ToolStripMenuItem8"
        Me.영업팀별월별ToolStripMenuItem8.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem8.Text = "영업팀별 - 월별"
        '
        '색지입고일보ToolStripMenuItem
        '
        Me.색지입고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem9, Me.업체별월별ToolStripMenuItem9, Me.영업팀별일별ToolStripMenuItem9, Me.영업팀별월별ToolStripMenuItem9})
        Me.색지입고일보ToolStripMenuItem.Name = "색지입고일보ToolStripMenuItem"
        Me.색지입고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.색지입고일보ToolStripMenuItem.Text = "색지 입고 일보"
        '
        '업체별일별ToolStripMenuItem9
        '
        Me.업체별일별ToolStripMenuItem9.Name = "업체별일별ToolStripMenuItem9"
        Me.업체별일별ToolStripMenuItem9.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem9.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem9
        '
        Me.업체별월별ToolStripMenuItem9.Name = "업체별월별ToolStripMenuItem9"
        Me.업체별월별ToolStripMenuItem9.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem9.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem9
        '
        Me.영업팀별일별ToolStripMenuItem9.Name = "영업팀별일별ToolStripMenuItem9"
        Me.영업팀별일별ToolStripMenuItem9.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem9.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem9
        '
        Me.영업팀별월별ToolStripMenuItem9.Name = "영업팀별월별ToolStripMenuItem9"
        Me.영업팀별월별ToolStripMenuItem9.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem9.Text = "영업팀별 - 월별"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem10, Me.업체별일별ToolStripMenuItem11, Me.영업팀별일별ToolStripMenuItem10, Me.영업팀별월별ToolStripMenuItem10})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem5.Text = "색지 출고 일보"
        '
        '업체별일별ToolStripMenuItem10
        '
        Me.업체별일별ToolStripMenuItem10.Name = "업체별일별ToolStripMenuItem10"
        Me.업체별일별ToolStripMenuItem10.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem10.Text = "업체별 - 일별"
        '
        '업체별일별ToolStripMenuItem11
        '
        Me.업체별일별ToolStripMenuItem11.Name = "업체별일별ToolStripMenuItem11"
        Me.업체별일별ToolStripMenuItem11.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem11.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem10
        '
        Me.영업팀별일별ToolStripMenuItem10.Name = "영업팀별일별ToolStripMenuItem10"
        Me.영업팀별일별ToolStripMenuItem10.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem10.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem10
        '
        Me.영업팀별월별ToolStripMenuItem10.Name = "영업팀별월별ToolStripMenuItem10"
        Me.영업팀별월별ToolStripMenuItem10.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem10.Text = "영업팀별 - 월별"
        '
        '반품색지입고일보ToolStripMenuItem1
        '
        Me.반품색지입고일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem28, Me.업체별월별ToolStripMenuItem24, Me.영업팀별일별ToolStripMenuItem27, Me.영업팀별월별ToolStripMenuItem25})
        Me.반품색지입고일보ToolStripMenuItem1.Name = "반품색지입고일보ToolStripMenuItem1"
        Me.반품색지입고일보ToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.반품색지입고일보ToolStripMenuItem1.Text = "반품 색지 입고 일보"
        '
        '업체별일별ToolStripMenuItem28
        '
        Me.업체별일별ToolStripMenuItem28.Name = "업체별일별ToolStripMenuItem28"
        Me.업체별일별ToolStripMenuItem28.Size = New System.Drawing.Size(159, 22)
        Me.업체별일별ToolStripMenuItem28.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem24
        '
        Me.업체별월별ToolStripMenuItem24.Name = "업체별월별ToolStripMenuItem24"
        Me.업체별월별ToolStripMenuItem24.Size = New System.Drawing.Size(159, 22)
        Me.업체별월별ToolStripMenuItem24.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem27
        '
        Me.영업팀별일별ToolStripMenuItem27.Name = "영업팀별일별ToolStripMenuItem27"
        Me.영업팀별일별ToolStripMenuItem27.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별일별ToolStripMenuItem27.Text = "영업팀별 - 일별"
        '
        '영업팀별월별ToolStripMenuItem25
        '
        Me.영업팀별월별ToolStripMenuItem25.Name = "영업팀별월별ToolStripMenuItem25"
        Me.영업팀별월별ToolStripMenuItem25.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별월별ToolStripMenuItem25.Text = "영업팀별 - 월별"
        '
        '반품색지출고일보ToolStripMenuItem1
        '
        Me.반품색지출고일보ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem29, Me.업체별월별ToolStripMenuItem25, Me.영업팀별일별ToolStripMenuItem28, Me.영업팀별월일별ToolStripMenuItem})
        Me.반품색지출고일보ToolStripMenuItem1.Name = "반품색지출고일보ToolStripMenuItem1"
        Me.반품색지출고일보ToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.반품색지출고일보ToolStripMenuItem1.Text = "반품 색지 출고 일보"
        '
        '업체별일별ToolStripMenuItem29
        '
        Me.업체별일별ToolStripMenuItem29.Name = "업체별일별ToolStripMenuItem29"
        Me.업체별일별ToolStripMenuItem29.Size = New System.Drawing.Size(171, 22)
        Me.업체별일별ToolStripMenuItem29.Text = "업체별 - 일별"
        '
        '업체별월별ToolStripMenuItem25
        '
        Me.업체별월별ToolStripMenuItem25.Name = "업체별월별ToolStripMenuItem25"
        Me.업체별월별ToolStripMenuItem25.Size = New System.Drawing.Size(171, 22)
        Me.업체별월별ToolStripMenuItem25.Text = "업체별 - 월별"
        '
        '영업팀별일별ToolStripMenuItem28
        '
        Me.영업팀별일별ToolStripMenuItem28.Name = "영업팀별일별ToolStripMenuItem28"
        Me.영업팀별일별ToolStripMenuItem28.Size = New System.Drawing.Size(171, 22)
        Me.영업팀별일별ToolStripMenuItem28.Text = "영업팀별 - 일별"
        '
        '영업팀별월일별ToolStripMenuItem
        '
        Me.영업팀별월일별ToolStripMenuItem.Name = "영업팀별월일별ToolStripMenuItem"
        Me.영업팀별월일별ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.영업팀별월일별ToolStripMenuItem.Text = "영업팀별 - 월일별"
        '
        '입금청구일보ToolStripMenuItem
        '
        Me.입금청구일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem30, Me.업체별월별ToolStripMenuItem26})
        Me.입금청구일보ToolStripMenuItem.Name = "입금청구일보ToolStripMenuItem"
        Me.입금청구일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.입금청구일보ToolStripMenuItem.Text = "입금 청구 일보"
        '
        '업체별일별ToolStripMenuItem30
        '
        Me.업체별일별ToolStripMenuItem30.Name = "업체별일별ToolStripMenuItem30"
        Me.업체별일별ToolStripMenuItem30.Size = New System.Drawing.Size(139, 22)
        Me.업체별일별ToolStripMenuItem30.Text = "업체별-일별"
        '
        '업체별월별ToolStripMenuItem26
        '
        Me.업체별월별ToolStripMenuItem26.Name = "업체별월별ToolStripMenuItem26"
        Me.업체별월별ToolStripMenuItem26.Size = New System.Drawing.Size(139, 22)
        Me.업체별월별ToolStripMenuItem26.Text = "업체별-월별"
        '
        '입금결제일보ToolStripMenuItem
        '
        Me.입금결제일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem31, Me.업체별월별ToolStripMenuItem27})
        Me.입금결제일보ToolStripMenuItem.Name = "입금결제일보ToolStripMenuItem"
        Me.입금결제일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.입금결제일보ToolStripMenuItem.Text = "입금 결제 일보"
        '
        '업체별일별ToolStripMenuItem31
        '
        Me.업체별일별ToolStripMenuItem31.Name = "업체별일별ToolStripMenuItem31"
        Me.업체별일별ToolStripMenuItem31.Size = New System.Drawing.Size(139, 22)
        Me.업체별일별ToolStripMenuItem31.Text = "업체별-일별"
        '
        '업체별월별ToolStripMenuItem27
        '
        Me.업체별월별ToolStripMenuItem27.Name = "업체별월별ToolStripMenuItem27"
        Me.업체별월별ToolStripMenuItem27.Size = New System.Drawing.Size(139, 22)
        Me.업체별월별ToolStripMenuItem27.Text = "업체별-월별"
        '
        '지급청구일보ToolStripMenuItem
        '
        Me.지급청구일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem32, Me.업체별월별ToolStripMenuItem28})
        Me.지급청구일보ToolStripMenuItem.Name = "지급청구일보ToolStripMenuItem"
        Me.지급청구일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.지급청구일보ToolStripMenuItem.Text = "지급 청구 일보"
        '
        '업체별일별ToolStripMenuItem32
        '
        Me.업체별일별ToolStripMenuItem32.Name = "업체별일별ToolStripMenuItem32"
        Me.업체별일별ToolStripMenuItem32.Size = New System.Drawing.Size(139, 22)
        Me.업체별일별ToolStripMenuItem32.Text = "업체별-일별"
        '
        '업체별월별ToolStripMenuItem28
        '
        Me.업체별월별ToolStripMenuItem28.Name = "업체별월별ToolStripMenuItem28"
        Me.업체별월별ToolStripMenuItem28.Size = New System.Drawing.Size(139, 22)
        Me.업체별월별ToolStripMenuItem28.Text = "업체별-월별"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별일별ToolStripMenuItem33, Me.업체별월별ToolStripMenuItem29})
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem23.Text = "지급 결제 일보"
        '
        '업체별일별ToolStripMenuItem33
        '
        Me.업체별일별ToolStripMenuItem33.Name = "업체별일별ToolStripMenuItem33"
        Me.업체별일별ToolStripMenuItem33.Size = New System.Drawing.Size(139, 22)
        Me.업체별일별ToolStripMenuItem33.Text = "업체별-일별"
        '
        '업체별월별ToolStripMenuItem29
        '
        Me.업체별월별ToolStripMenuItem29.Name = "업체별월별ToolStripMenuItem29"
        Me.업체별월별ToolStripMenuItem29.Size = New System.Drawing.Size(139, 22)
        Me.업체별월별ToolStripMenuItem29.Text = "업체별-월별"
        '
        '품목별현황ToolStripMenuItem
        '
        Me.품목별현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.품목별생지현황ToolStripMenuItem, Me.품목별생산현황ToolStripMenuItem, Me.ToolStripMenuItem25})
        Me.품목별현황ToolStripMenuItem.Name = "품목별현황ToolStripMenuItem"
        Me.품목별현황ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.품목별현황ToolStripMenuItem.Text = "품목별 현황"
        '
        '품목별생지현황ToolStripMenuItem
        '
        Me.품목별생지현황ToolStripMenuItem.Name = "품목별생지현황ToolStripMenuItem"
        Me.품목별생지현황ToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.품목별생지현황ToolStripMenuItem.Text = "품목별 생지 현황"
        '
        '품목별생산현황ToolStripMenuItem
        '
        Me.품목별생산현황ToolStripMenuItem.Name = "품목별생산현황ToolStripMenuItem"
        Me.품목별생산현황ToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.품목별생산현황ToolStripMenuItem.Text = "품목별 생산 현황"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem25.Text = "품목별 청구,입금 현황"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BT접수현황ToolStripMenuItem, Me.ToolStripMenuItem19, Me.BT미진행일보ToolStripMenuItem, Me.ToolStripMenuItem20, Me.BT미발송일보ToolStripMenuItem, Me.ToolStripMenuItem21, Me.BT미채택일보ToolStripMenuItem})
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem18.Text = "실험실"
        '
        'BT접수현황ToolStripMenuItem
        '
        Me.BT접수현황ToolStripMenuItem.Name = "BT접수현황ToolStripMenuItem"
        Me.BT접수현황ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BT접수현황ToolStripMenuItem.Text = "B/T 접수 일보"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem19.Text = "B/T 진행 일보"
        '
        'BT미진행일보ToolStripMenuItem
        '
        Me.BT미진행일보ToolStripMenuItem.Name = "BT미진행일보ToolStripMenuItem"
        Me.BT미진행일보ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BT미진행일보ToolStripMenuItem.Text = "B/T 미진행 일보"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem20.Text = "B/T 발송 일보"
        '
        'BT미발송일보ToolStripMenuItem
        '
        Me.BT미발송일보ToolStripMenuItem.Name = "BT미발송일보ToolStripMenuItem"
        Me.BT미발송일보ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BT미발송일보ToolStripMenuItem.Text = "B/T 미발송 일보"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem21.Text = "B/T 채택 일보"
        '
        'BT미채택일보ToolStripMenuItem
        '
        Me.BT미채택일보ToolStripMenuItem.Name = "BT미채택일보ToolStripMenuItem"
        Me.BT미채택일보ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BT미채택일보ToolStripMenuItem.Text = "B/T 미채택 일보"
        '
        '재고일보ToolStripMenuItem
        '
        Me.재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.창고생지재고일보ToolStripMenuItem, Me.염색원단재고일보ToolStripMenuItem, Me.가공원단재고일보ToolStripMenuItem, Me.창고색지재고일보ToolStripMenuItem})
        Me.재고일보ToolStripMenuItem.Name = "재고일보ToolStripMenuItem"
        Me.재고일보ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.재고일보ToolStripMenuItem.Text = "재고 일보"
        '
        '창고생지재고일보ToolStripMenuItem
        '
        Me.창고생지재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem1, Me.영업팀별ToolStripMenuItem1})
        Me.창고생지재고일보ToolStripMenuItem.Name = "창고생지재고일보ToolStripMenuItem"
        Me.창고생지재고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.창고생지재고일보ToolStripMenuItem.Text = "창고 생지 재고 일보"
        '
        '업체별ToolStripMenuItem1
        '
        Me.업체별ToolStripMenuItem1.Name = "업체별ToolStripMenuItem1"
        Me.업체별ToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem1.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem1
        '
        Me.영업팀별ToolStripMenuItem1.Name = "영업팀별ToolStripMenuItem1"
        Me.영업팀별ToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem1.Text = "영업팀별"
        '
        '염색원단재고일보ToolStripMenuItem
        '
        Me.염색원단재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem2, Me.영업팀별ToolStripMenuItem2})
        Me.염색원단재고일보ToolStripMenuItem.Name = "염색원단재고일보ToolStripMenuItem"
        Me.염색원단재고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.염색원단재고일보ToolStripMenuItem.Text = "염색 원단 재고 일보"
        '
        '업체별ToolStripMenuItem2
        '
        Me.업체별ToolStripMenuItem2.Name = "업체별ToolStripMenuItem2"
        Me.업체별ToolStripMenuItem2.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem2.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem2
        '
        Me.영업팀별ToolStripMenuItem2.Name = "영업팀별ToolStripMenuItem2"
        Me.영업팀별ToolStripMenuItem2.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem2.Text = "영업팀별"
        '
        '가공원단재고일보ToolStripMenuItem
        '
        Me.가공원단재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem3, Me.영업팀별ToolStripMenuItem3})
        Me.가공원단재고일보ToolStripMenuItem.Name = "가공원단재고일보ToolStripMenuItem"
        Me.가공원단재고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.가공원단재고일보ToolStripMenuItem.Text = "가공 원단 재고 일보"
        '
        '업체별ToolStripMenuItem3
        '
        Me.업체별ToolStripMenuItem3.Name = "업체별ToolStripMenuItem3"
        Me.업체별ToolStripMenuItem3.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem3.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem3
        '
        Me.영업팀별ToolStripMenuItem3.Name = "영업팀별ToolStripMenuItem3"
        Me.영업팀별ToolStripMenuItem3.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem3.Text = "영업팀별"
        '
        '창고색지재고일보ToolStripMenuItem
        '
        Me.창고색지재고일보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별ToolStripMenuItem4, Me.영업팀별ToolStripMenuItem4})
        Me.창고색지재고일보ToolStripMenuItem.Name = "창고색지재고일보ToolStripMenuItem"
        Me.창고색지재고일보ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.창고색지재고일보ToolStripMenuItem.Text = "창고 색지 재고 일보"
        '
        '업체별ToolStripMenuItem4
        '
        Me.업체별ToolStripMenuItem4.Name = "업체별ToolStripMenuItem4"
        Me.업체별ToolStripMenuItem4.Size = New System.Drawing.Size(122, 22)
        Me.업체별ToolStripMenuItem4.Text = "업체별"
        '
        '영업팀별ToolStripMenuItem4
        '
        Me.영업팀별ToolStripMenuItem4.Name = "영업팀별ToolStripMenuItem4"
        Me.영업팀별ToolStripMenuItem4.Size = New System.Drawing.Size(122, 22)
        Me.영업팀별ToolStripMenuItem4.Text = "영업팀별"
        '
        '나염ToolStripMenuItem
        '
        Me.나염ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.일보ToolStripMenuItem1, Me.품목별현황ToolStripMenuItem1, Me.견본일보ToolStripMenuItem, Me.재고일보ToolStripMenuItem1})
        Me.나염ToolStripMenuItem.Name = "나염ToolStripMenuItem"
        Me.나염ToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.나염ToolStripMenuItem.Text = "나염"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.오더수주현황ToolStripMenuItem, Me.원단입고현황ToolStripMenuItem, Me.원단투입현황ToolStripMenuItem, Me.나염생산현황ToolStripMenuItem, Me.가공생산현황ToolStripMenuItem1, Me.원단출고현황ToolStripMenuItem, Me.나염입금청구현황ToolStripMenuItem, Me.나염가공입금청구현황ToolStripMenuItem, Me.나염입금결제현황ToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem6.Text = "현황"
        '
        '오더수주현황ToolStripMenuItem
        '
        Me.오더수주현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별수량ToolStripMenuItem, Me.업체별금액ToolStripMenuItem, Me.영업팀별수량ToolStripMenuItem, Me.영업팀별금액ToolStripMenuItem})
        Me.오더수주현황ToolStripMenuItem.Name = "오더수주현황ToolStripMenuItem"
        Me.오더수주현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.오더수주현황ToolStripMenuItem.Text = "오더 수주 현황"
        '
        '업체별수량ToolStripMenuItem
        '
        Me.업체별수량ToolStripMenuItem.Name = "업체별수량ToolStripMenuItem"
        Me.업체별수량ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.업체별수량ToolStripMenuItem.Text = "업체별 - 수량"
        '
        '업체별금액ToolStripMenuItem
        '
        Me.업체별금액ToolStripMenuItem.Name = "업체별금액ToolStripMenuItem"
        Me.업체별금액ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.업체별금액ToolStripMenuItem.Text = "업체별 - 금액"
        '
        '영업팀별수량ToolStripMenuItem
        '
        Me.영업팀별수량ToolStripMenuItem.Name = "영업팀별수량ToolStripMenuItem"
        Me.영업팀별수량ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별수량ToolStripMenuItem.Text = "영업팀별 - 수량"
        '
        '영업팀별금액ToolStripMenuItem
        '
        Me.영업팀별금액ToolStripMenuItem.Name = "영업팀별금액ToolStripMenuItem"
        Me.영업팀별금액ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별금액ToolStripMenuItem.Text = "영업팀별 - 금액"
        '
        '원단입고현황ToolStripMenuItem
        '
        Me.원단입고현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별수량ToolStripMenuItem1, Me.업체별금액ToolStripMenuItem5, Me.영업팀별수량ToolStripMenuItem1, Me.영업팀별금액ToolStripMenuItem5})
        Me.원단입고현황ToolStripMenuItem.Name = "원단입고현황ToolStripMenuItem"
        Me.원단입고현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.원단입고현황ToolStripMenuItem.Text = "원단 입고 현황"
        '
        '업체별수량ToolStripMenuItem1
        '
        Me.업체별수량ToolStripMenuItem1.Name = "업체별수량ToolStripMenuItem1"
        Me.업체별수량ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.업체별수량ToolStripMenuItem1.Text = "업체별 - 수량"
        '
        '업체별금액ToolStripMenuItem5
        '
        Me.업체별금액ToolStripMenuItem5.Name = "업체별금액ToolStripMenuItem5"
        Me.업체별금액ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.업체별금액ToolStripMenuItem5.Text = "업체별 - 금액"
        '
        '영업팀별수량ToolStripMenuItem1
        '
        Me.영업팀별수량ToolStripMenuItem1.Name = "영업팀별수량ToolStripMenuItem1"
        Me.영업팀별수량ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별수량ToolStripMenuItem1.Text = "영업팀별 - 수량"
        '
        '영업팀별금액ToolStripMenuItem5
        '
        Me.영업팀별금액ToolStripMenuItem5.Name = "영업팀별금액ToolStripMenuItem5"
        Me.영업팀별금액ToolStripMenuItem5.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별금액ToolStripMenuItem5.Text = "영업팀별 - 금액"
        '
        '원단투입현황ToolStripMenuItem
        '
        Me.원단투입현황ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.업체별수량ToolStripMenuItem2, Me.업체별금액ToolStripMenuItem4, Me.영업팀별수량ToolStripMenuItem2, Me.영업팀별금액ToolStripMenuItem4})
        Me.원단투입현황ToolStripMenuItem.Name = "원단투입현황ToolStripMenuItem"
        Me.원단투입현황ToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.원단투입현황ToolStripMenuItem.Text = "원단 투입 현황"
        '
        '업체별수량ToolStripMenuItem2
        '
        Me.업체별수량ToolStripMenuItem2.Name = "업체별수량ToolStripMenuItem2"
        Me.업체별수량ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.업체별수량ToolStripMenuItem2.Text = "업체별 - 수량"
        '
        '업체별금액ToolStripMenuItem4
        '
        Me.업체별금액ToolStripMenuItem4.Name = "업체별금액ToolStripMenuItem4"
        Me.업체별금액ToolStripMenuItem4.Size = New System.Drawing.Size(159, 22)
        Me.업체별금액ToolStripMenuItem4.Text = "업체별 - 금액"
        '
        '영업팀별수량ToolStripMenuItem2
        '
        Me.영업팀별수량ToolStripMenuItem2.Name = "영업팀별수량ToolStripMenuItem2"
        Me.영업팀별수량ToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.영업팀별수량ToolStripMenuItem2.Text = "영업팀별 - 수량"
        '
        '영업팀별금액ToolStripMenuItem4
        '
        Me.영업팀별금액ToolStripMenuItem4.Name = "영업팀별금액ToolStripMenuItem4"

    End Sub
End Class
