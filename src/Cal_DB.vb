''' <summary>A calendar for a period: opens on SDATE..EDATE and hands back "SDATE^EDATE".</summary>
Public Class Cal_DB
    Inherits Cal

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xSDATE As String, ByVal xEDATE As String)
        MyBase.New(xPIPE, "")
        calMain.MaxSelectionCount = 366
        If xSDATE <> "" AndAlso xEDATE <> "" Then calMain.SelectionRange = New SelectionRange(STR2DATE(xSDATE, ""), STR2DATE(xEDATE, ""))
    End Sub

    Protected Overrides Sub calMain_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs)
        Pipe.RetValue = DATE2STR(e.Start) & "^" & DATE2STR(e.End)
        Close()
    End Sub
End Class
