Imports System.Data.SqlClient

''' <summary>
''' The login dialog: opens the connection to the server in My.Settings and checks the user ID and
''' password against T_USER. A login sets Pub and closes the dialog; a wrong password is refused
''' and the dialog stays; closing it leaves Pub.NAM unset, which ends the program.
''' </summary>
Public Class F_LOGIN
    Inherits Form

    Friend WithEvents txtUSER As New TextBox With {.Location = New Point(90, 20), .Width = 160}
    Friend WithEvents txtPASS As New TextBox With {.Location = New Point(90, 50), .Width = 160, .UseSystemPasswordChar = True}
    Friend WithEvents btnOK As New Button With {.Text = "확인", .Location = New Point(90, 85)}
    Friend WithEvents btnCANCEL As New Button With {.Text = "취소", .Location = New Point(175, 85)}

    Public Sub New()
        ' The title shows the server and database read from My.Settings, the same two values
        ' copied into Pub.SER and Pub.DBS after a login.
        Text = "로그인  [" & My.Settings.SERVER & " / " & My.Settings.DATABASE & "]"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MaximizeBox = False : MinimizeBox = False
        ClientSize = New Size(280, 125)
        Controls.AddRange(New Control() {New Label With {.Text = "사용자 ID", .Location = New Point(15, 23), .AutoSize = True}, txtUSER,
                                         New Label With {.Text = "비밀번호", .Location = New Point(15, 53), .AutoSize = True}, txtPASS, btnOK, btnCANCEL})
        ' Enter runs btnOK_Click and Esc runs btnCANCEL_Click.
        AcceptButton = btnOK
        CancelButton = btnCANCEL
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Try
            ' Open is called only when the state is not already Open, so a second try after a
            ' refused login goes ahead without reopening.
            If cn.State <> ConnectionState.Open Then cn.Open()
            Dim command As New SqlCommand("SELECT USER_NAME, USER_POS, USER_SAJ FROM T_USER WHERE USER_ID = @ID AND USER_PASS = @PASS", cn)
            ' The ID is trimmed but the password is sent exactly as typed, so spaces in it count;
            ' both go in as parameters, not in the SQL text.
            command.Parameters.AddWithValue("@ID", txtUSER.Text.Trim())
            command.Parameters.AddWithValue("@PASS", txtPASS.Text)
            Using dr As SqlDataReader = command.ExecuteReader()
                ' No row means the ID and password matched nothing: the reader is closed before
                ' the message, and the password is selected for retyping.
                If Not dr.Read() Then
                    dr.Close()
                    MsgBoxEx("사용자 ID 또는 비밀번호가 맞지 않습니다.", MsgBoxStyle.Exclamation, Text)
                    txtPASS.SelectAll()
                    txtPASS.Focus()
                    Exit Sub
                End If
                Pub.NAM = Trim(dr("USER_NAME"))
                Pub.POS = Trim(dr("USER_POS"))
                Pub.SAJ = Trim(dr("USER_SAJ"))
            End Using
            ' These are set after the user fields and before Close, so Pub is filled only once the
            ' query has returned a row.
            Pub.SER = My.Settings.SERVER
            Pub.DBS = My.Settings.DATABASE
            Close()
        Catch ex As Exception
            MsgLogBox(ex)
        End Try
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCANCEL.Click
        Close()
    End Sub
End Class
