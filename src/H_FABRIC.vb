''' <summary>The fabric pick-list; the choice comes back as "[code]name".</summary>
Public Class H_FABRIC
    Inherits H_LIST

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xGCHK As String)
        MyBase.New(xPIPE, "품목 선택", "SELECT K7111_FCODE AS FCODE, K7111_FNAME AS FNAME FROM PFK7111 ORDER BY K7111_FNAME")
    End Sub

    Protected Overrides Sub Pick(ByVal row As DataRowView)
        Pipe.RetValue = "[" & row("FCODE") & "]" & row("FNAME")
    End Sub
End Class
