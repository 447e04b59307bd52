Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread

Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Gate for treMain_BeforeSelect: a True value makes the next selection skip FormCall, and that
    ''' handler resets it to False every time, so one True suppresses exactly one dispatch.
    ''' </summary>
    Private blnEventAccess As Boolean = False

    ''' <summary>
    ''' Holds the form most recently opened from a menu; every report handler overwrites it with a
    ''' fresh instance.
    ''' </summary>
    Private frmActive As Form

#Region "Form Initialize"

    Private Sub F_MAIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = Application.ProductName & " " & Application.ProductVersion
            ' Hides the menu and keeps the window out of MDI mode, so the login dialog opens over
            ' a plain white form.
            Call FORM_INIT(False)

            Dim mdi As New F_LOGIN
            ' ShowDialog blocks until the login dialog closes; a form shown this way is not
            ' disposed when it closes, hence the explicit Dispose.
            mdi.ShowDialog(Me)
            mdi.Dispose()

            ' AndAlso means cn.State is read only when Pub.NAM is set; both must hold, or the
            ' application goes to APP_EXIT(True).
            If IsNothing(Pub.NAM) = False AndAlso cn.State = ConnectionState.Open Then
                ' The second FORM_INIT call turns on MDI mode and the menu, and rebuilds the title
                ' from Pub.SER and Pub.DBS as they stand after the login dialog.
                Call FORM_INIT(True)
                Call MenuSet()
                JDATE_SET()
            Else
                APP_EXIT(True)
            End If

        Catch ex As Exception
            ' Any exception from the login dialog or the post-login setup lands here and goes to
            ' MsgLogBox instead of escaping the Load event.
            MsgLogBox(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Visible=False gives the pre-login state (no menu, not an MDI container, white background);
    ''' True gives the working state with WhiteSmoke. It runs twice during load, so it must be safe
    ''' to call again.
    ''' </summary>
    Private Sub FORM_INIT(ByVal Visible As Boolean)
        mnuMain.Visible = Visible
        Me.IsMdiContainer = Visible
        ' A single-line If continued with an underscore, so the Else belongs to the same If.
        If Visible = False Then Me.BackColor = Color.White _
        Else Me.BackColor = Color.WhiteSmoke

        Me.Text = Application.ProductName & " " & _
                  Application.ProductVersion & "  " & _
                  "SERVER  " & ":  " & Pub.SER & "    " & _
                  "DataBase  " & ": " & Pub.DBS

        ' Menu captions come from resource strings, so changing the wording means editing the
        ' resources, not this code.
        Me.mitFile.Text = My.rs.Txt.rsC_MainMenu_File
        Me.mitFileExit.Text = My.rs.Txt.rsC_MainMenu_FIle_Exit

        Me.mitWindow.Text = My.rs.Txt.rsC_MainMenu_Window
        Me.mitWindowC.Text = My.rs.Txt.rsC_MainMenu_Window_C
        Me.mitWindowH.Text = My.rs.Txt.rsC_MainMenu_Window_H
        Me.mitWindowV.Text = My.rs.Txt.rsC_MainMenu_Window_V

        ' VersionChk runs only when Pub.POS is exactly the string "1", on both FORM_INIT calls;
        ' the Boolean it returns is not used here.
        If Pub.POS = "1" Then Call VersionChk()

    End Sub

    ''' <summary>
    ''' Comparing the sender lets one handler serve several menu items.
    ''' </summary>
    Private Sub mitFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mitFileExit.Click
        ' Passes False to APP_EXIT, while the failed-login path in F_MAIN_Load passes True.
        If sender.Equals(Me.mitFileExit) Then Call APP_EXIT(False)
    End Sub

    ''' <summary>
    ''' Each Window item shares this handler. LayoutMdi arranges MDI children, and those exist only
    ''' after FORM_INIT(True) has made this form an MDI container.
    ''' </summary>
    Private Sub mitWindow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mitWindowC.Click, mitWindowH.Click, mitWindowV.Click
        If sender.Equals(Me.mitWindowC) Then Me.LayoutMdi(MdiLayout.Cascade)
        If sender.Equals(Me.mitWindowH) Then Me.LayoutMdi(MdiLayout.TileHorizontal)
        If sender.Equals(Me.mitWindowV) Then Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub treMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Runs before the selection changes. CStr turns a Nothing Tag into "", and FormCall treats
    ''' that like any unmatched index, returning True with no action.
    ''' </summary>
    Private Sub treMain_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs)
        If blnEventAccess = False Then
            If IsNothing(e.Node) = False Then
                Call FormCall(CStr(e.Node.Tag), e.Node.Text)
            End If
        End If

        ' The reset happens whether or not a dispatch occurred, so the suppress flag never carries
        ' past one selection.
        blnEventAccess = False
    End Sub

#End Region

    Private Sub MenuSet()

    End Sub


#Region "폼 호출, 버전체크"

    ''' <summary>
    ''' UCase makes the match case-insensitive: "exit", "Exit" and "EXIT" all call APP_EXIT(False)
    ''' and return False. Any other index falls through and returns True without opening anything.
    ''' </summary>
    Public Function FormCall(ByVal Index As String, ByVal Name As String) As Boolean
        Select Case UCase(Index)
            Case "EXIT"
                APP_EXIT(False)
                Return False

        End Select

        Return True

    End Function

    Private Function VersionChk() As Boolean
        Return False
    End Function


#End Region

    ''' <summary>
    ''' A new form object is created on every click, so the previous reference in frmActive is
    ''' replaced rather than reused or closed here.
    ''' </summary>
    Private Sub MENUYARN_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmActive = New P_YARN_LIST
        Call FRM_SHOW(Me, frmActive, "테스트", False)
    End Sub


    ''' <summary>
    ''' The third FRM_SHOW argument is the caption shown for the child; every menu handler passes
    ''' this window first and False last.
    ''' </summary>
    Private Sub MENUREPORTUPLOAD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MENUREPORTUPLOAD.Click
        frmActive = New P_REPORT
        Call FRM_SHOW(Me, frmActive, "업로드테스트", False)
    End Sub

    Private Sub P_JOB_PROCESS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_JOB_PROCESS.Click
        frmActive = New P_JOB_PROCESS
        Call FRM_SHOW(Me, frmActive, "공정별 거래처 진행 현황_TEST", False)
    End Sub

    ''' <summary>
    ''' Across these handlers, classes ending in _6 open from 업체별 (per-company) items and classes
    ''' ending in _3 from 영업팀별 (per-sales-team) items.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem5.Click
        frmActive = New P_PFP90000_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 오더 수주 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem5.Click
        frmActive = New P_PFP90000_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 오더 수주 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem12.Click
        frmActive = New P_PFP90001_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 생지 입고 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem6.Click
        frmActive = New P_PFP90001_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 생지 입고 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem11.Click
        frmActive = New P_PFP90005_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 생지 출고 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem7.Click
        frmActive = New P_PFP90005_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 생지 출고 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem10.Click
        frmActive = New P_PFP90002_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 배색 지시 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem8.Click
        frmActive = New P_PFP90002_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 배색 지시 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem9.Click
        frmActive = New P_PFP90003_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 배색 투입 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem9.Click
        frmActive = New P_PFP90003_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 배색 투입 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem8.Click
        frmActive = New P_PFP90004_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 염색 생산 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem10.Click
        frmActive = New P_PFP90004_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 염색 생산 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem7.Click
        frmActive = New P_PFP90006_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 색지 입고 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem11.Click
        frmActive = New P_PFP90006_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 색지 입고 현황", False)
    End Sub

    Private Sub 업체별ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem6.Click
        frmActive = New P_PFP90007_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 색지 출고 현황", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem12.Click
        frmActive = New P_PFP90007_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 색지 출고 현황", False)
    End Sub

    ''' <summary>
    ''' In the P_PFP91003, 91001 and 91002 groups, an added M suffix (_6M, _3M) pairs with the 월
    ''' (monthly) captions, and the plain suffix with the 일 (daily) ones.
    ''' </summary>
    Private Sub 업체별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별ToolStripMenuItem.Click
        frmActive = New P_PFP91003_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 일 오더 수주 일보", False)
    End Sub

    Private Sub 영업팀별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별ToolStripMenuItem.Click
        frmActive = New P_PFP91003_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 일 오더 수주 일보", False)
    End Sub

    Private Sub 업체별월ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월ToolStripMenuItem.Click
        frmActive = New P_PFP91003_CUSTOMER_6M
        Call FRM_SHOW(Me, frmActive, "업체별 월 오더 수주 일보", False)
    End Sub

    Private Sub 영업팀별월ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월ToolStripMenuItem.Click
        frmActive = New P_PFP91003_CUSTOMER_3M
        Call FRM_SHOW(Me, frmActive, "영업팀별 월 오더 수주 일보", False)
    End Sub

    ''' <summary>
    ''' P_PFP91001 handlers: daily and monthly per company, then daily and monthly per sales team.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem.Click
        frmActive = New P_PFP91001_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 일 생지 입고 일보", False)
    End Sub

    Private Sub 업체별월별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem.Click
        frmActive = New P_PFP91001_CUSTOMER_6M
        Call FRM_SHOW(Me, frmActive, "업체별 월 생지 입고 일보", False)
    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem.Click
        frmActive = New P_PFP91001_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 일 생지 입고 일보", False)
    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem.Click
        frmActive = New P_PFP91001_CUSTOMER_3M
        Call FRM_SHOW(Me, frmActive, "영업팀별 월 생지 입고 일보", False)
    End Sub
    ''' <summary>
    ''' P_PFP91002 handlers follow the same four-way split as the P_PFP91001 group above.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem1.Click
        frmActive = New P_PFP91002_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 일 생지 출고 일보", False)
    End Sub

    Private Sub 업체별월별ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem1.Click
        frmActive = New P_PFP91002_CUSTOMER_6M
        Call FRM_SHOW(Me, frmActive, "업체별 월 생지 출고 일보", False)
    End Sub

    Private Sub 영업팀별일별ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem1.Click
        frmActive = New P_PFP91002_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 일 생지 출고 일보", False)
    End Sub

    Private Sub 영업팀별월별ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별월별ToolStripMenuItem1.Click
        frmActive = New P_PFP91002_CUSTOMER_3M
        Call FRM_SHOW(Me, frmActive, "영업팀별 월 생지 출고 일보", False)
    End Sub
    ''' <summary>
    ''' This P_PFP91004 group wires the daily and monthly per-company forms and the daily
    ''' per-sales-team form.
    ''' </summary>
    Private Sub 업체별일별ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별일별ToolStripMenuItem2.Click
        frmActive = New P_PFP91004_CUSTOMER_6
        Call FRM_SHOW(Me, frmActive, "업체별 일 배색 지시 일보", False)
    End Sub

    Private Sub 업체별월별ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 업체별월별ToolStripMenuItem2.Click
        frmActive = New P_PFP91004_CUSTOMER_6M
        Call FRM_SHOW(Me, frmActive, "업체별 월 배색 지시 일보", False)
    End Sub

    ''' <summary>
    ''' Same pattern as its siblings: a new P_PFP91004_CUSTOMER_3 replaces frmActive and opens under
    ''' this window with False as the last argument.
    ''' </summary>
    Private Sub 영업팀별일별ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 영업팀별일별ToolStripMenuItem2.Click
        frmActive = New P_PFP91004_CUSTOMER_3
        Call FRM_SHOW(Me, frmActive, "영업팀별 일 배색 지시 일보", False)
    End Sub


End Class
