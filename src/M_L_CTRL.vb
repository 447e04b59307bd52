''' <summary>Showing forms, the toolbar, the condition controls and the progress display.</summary>
Module M_L_CTRL

    ''' <summary>
    ''' Shows the form as an MDI child of the main window with the caption. With xMULTI False an
    ''' open window of the same class is brought forward instead and the new form is dropped; with
    ''' True (the process reports, one class for many processes) another window always opens.
    ''' </summary>
    Public Sub FRM_SHOW(ByVal xPARENT As Form, ByVal xFORM As Form, ByVal xCAPTION As String, ByVal xMULTI As Boolean)
        If xMULTI = False Then
            For Each child As Form In xPARENT.MdiChildren
                If child.GetType() Is xFORM.GetType() Then
                    xFORM.Dispose()
                    child.Activate()
                    Exit Sub
                End If
            Next
        End If
        xFORM.MdiParent = xPARENT
        xFORM.Text = xCAPTION
        xFORM.Show()
    End Sub

    ''' <summary>Ends the program: at once with xFORCE (no login), otherwise by closing its windows.</summary>
    Public Sub APP_EXIT(ByVal xFORCE As Boolean)
        If cn.State = ConnectionState.Open Then cn.Close()
        If xFORCE Then End
        Application.Exit()
    End Sub

    ''' <summary>The working date is the server's date.</summary>
    Public Sub JDATE_SET()
        Pub.DAT = SQLServer_Date()
    End Sub

    ''' <summary>Shows, enables and names the toolbar buttons in order; Nothing leaves that part as it is.</summary>
    Public Sub TLS_SET(ByVal xTLS As ToolStrip, ByVal xVISIBLE() As Boolean, ByVal xENABLED() As Boolean, ByVal xTEXT() As String)
        For i As Integer = 0 To xTLS.Items.Count - 1
            If xVISIBLE IsNot Nothing AndAlso i <= UBound(xVISIBLE) Then xTLS.Items(i).Visible = xVISIBLE(i)
            If xENABLED IsNot Nothing AndAlso i <= UBound(xENABLED) Then xTLS.Items(i).Enabled = xENABLED(i)
            If xTEXT IsNot Nothing AndAlso i <= UBound(xTEXT) Then xTLS.Items(i).Text = xTEXT(i)
        Next
    End Sub

    ''' <summary>Enables or disables the container and, with xCHILD, every control in it.</summary>
    Public Sub CTR_ENABLE(ByVal xCTRL As Control, ByVal xENABLED As Boolean, ByVal xCHILD As Boolean)
        xCTRL.Enabled = xENABLED
        If xCHILD Then
            For Each c As Control In xCTRL.Controls
                c.Enabled = xENABLED
            Next
        End If
    End Sub

    ''' <summary>Empties the input controls in the container.</summary>
    Public Sub CTR_CLEAR(ByVal xCTRL As Control)
        For Each c As Control In xCTRL.Controls
            If TypeOf c Is TextSelect Then
                CType(c, TextSelect).Data = ""
                CType(c, TextSelect).Code = ""
            ElseIf TypeOf c Is ComboSelect Then
                CType(c, ComboSelect).cboText.DataSource = Nothing
                CType(c, ComboSelect).Clear()
            ElseIf TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next
    End Sub

    ''' <summary>Shows the form's progress bar for a fill of xMAX rows.</summary>
    Public Sub PRG_SET(ByVal xPRG As ProgressBar, ByVal xFORM As Form, ByVal xMAX As Integer)
        xPRG.Maximum = xMAX
        xPRG.Value = 0
        xPRG.Visible = True
        xFORM.Refresh()
    End Sub

    Public Sub PRG_VALUE(ByVal xPRG As ProgressBar, ByVal xVALUE As Integer)
        If xPRG.Visible AndAlso xVALUE <= xPRG.Maximum Then xPRG.Value = xVALUE
    End Sub

End Module
