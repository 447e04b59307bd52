''' <summary>The buyer pick-list: the name comes back as the value and the buyer code as the key.</summary>
Public Class H_BUYER
    Inherits H_LIST

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xGCHK As String)
        MyBase.New(xPIPE, "수주처 선택", "SELECT BUYER, BNAME FROM T_BUYER ORDER BY BNAME")
    End Sub

    Protected Overrides Sub Pick(ByVal row As DataRowView)
        Pipe.RetValue = row("BNAME")
        Pipe.RetKey = row("BUYER")
    End Sub
End Class
