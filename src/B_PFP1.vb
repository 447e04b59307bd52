''' <summary>
''' The base of the report windows: the toolbar (tsbMain1..5: 검색, 추가, 삭제, 저장, 인쇄) that
''' calls tlbMain_Click, the context menu that calls cmsMenu_Click, the top panel with the search
''' conditions (pnlTop, btnCond, btnSearch), the further conditions (grpCond, shown by btnCond), the
''' grid area (pnlMain) and the progress display (prg).
''' </summary>
Public Class B_PFP1
    Inherits Form

    Friend WithEvents tlsMain As New ToolStrip
    Friend WithEvents tsbMain1 As New ToolStripSplitButton("검색")
    Friend WithEvents tsbMain2 As New ToolStripSplitButton("추가")
    Friend WithEvents tsbMain3 As New ToolStripSplitButton("삭제")
    Friend WithEvents tsbMain4 As New ToolStripSplitButton("저장")
    Friend WithEvents tsbMain5 As New ToolStripSplitButton("인쇄")
    Friend WithEvents cmsMain As New ContextMenuStrip
    Friend WithEvents pnlTop As New Panel
    Friend WithEvents btnCond As New Button
    Friend WithEvents btnSearch As New Button
    Friend WithEvents grpCond As New GroupBox
    Friend WithEvents pnlMain As New Panel
    Friend WithEvents prg As New ProgressBar

    Public Sub New()
        tlsMain.Items.AddRange(New ToolStripItem() {tsbMain1, tsbMain2, tsbMain3, tsbMain4, tsbMain5})
        cmsMain.Items.Add("인쇄", Nothing, AddressOf cmsMenu_Click)
        btnCond.Text = "조건"
        btnCond.Dock = DockStyle.Left
        btnSearch.Text = "조회"
        btnSearch.Dock = DockStyle.Right
        pnlTop.Dock = DockStyle.Top
        pnlTop.Padding = New Padding(3)
        pnlTop.Controls.AddRange(New Control() {btnCond, btnSearch})
        grpCond.Text = "조건"
        grpCond.Visible = False
        prg.Dock = DockStyle.Bottom
        prg.Visible = False
        pnlMain.Dock = DockStyle.Fill
        Controls.AddRange(New Control() {pnlMain, grpCond, pnlTop, tlsMain, prg})
        grpCond.BringToFront()
    End Sub

    Public Overridable Sub tlbMain_Click(ByVal btn As ToolStripSplitButton)
    End Sub

    Public Overridable Sub cmsMenu_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub tsbMain_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbMain1.ButtonClick, tsbMain2.ButtonClick, tsbMain3.ButtonClick, tsbMain4.ButtonClick, tsbMain5.ButtonClick
        tlbMain_Click(CType(sender, ToolStripSplitButton))
    End Sub

    Private Sub btnCond_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCond.Click
        grpCond.Visible = Not grpCond.Visible
    End Sub

    ''' <summary>Going to the given control (the grid) puts the further conditions away.</summary>
    Protected Sub grpCondHide(ByVal xCTRL As Control)
        AddHandler xCTRL.Enter, Sub(s, e) grpCond.Visible = False
        AddHandler xCTRL.MouseDown, Sub(s, e) grpCond.Visible = False
    End Sub
End Class
