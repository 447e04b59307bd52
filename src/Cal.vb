''' <summary>A calendar opened on a date (yyyyMMdd); the chosen date comes back as yyyyMMdd.</summary>
Public Class Cal
    Inherits Form

    ''' <summary>
    ''' The caller's C_Pipe; the pick is written to its RetValue rather than returned.
    ''' </summary>
    Protected ReadOnly Pipe As C_Pipe
    Protected WithEvents calMain As New MonthCalendar With {.Dock = DockStyle.Fill, .MaxSelectionCount = 1}

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xSDATE As String)
        Pipe = xPIPE
        Text = "달력"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(250, 180)
        Controls.Add(calMain)
        ' An empty xSDATE skips STR2DATE and leaves the calendar on its default date.
        If xSDATE <> "" Then calMain.SetDate(STR2DATE(xSDATE, ""))
    End Sub

    ''' <summary>
    ''' Overridden by Cal_DB, which writes a range instead.
    ''' </summary>
    Protected Overridable Sub calMain_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles calMain.DateSelected
        Pipe.RetValue = DATE2STR(e.Start)
        Close()
    End Sub
End Class
