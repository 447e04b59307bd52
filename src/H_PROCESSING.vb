''' <summary>The process pick-list: the processes the movements are recorded under.</summary>
Public Class H_PROCESSING
    Inherits H_LIST

    Public Sub New(ByVal xPIPE As C_Pipe)
        MyBase.New(xPIPE, "공정 선택", "SELECT DISTINCT GJCODE FROM T_MOVE ORDER BY GJCODE")
    End Sub
End Class
