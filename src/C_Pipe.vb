''' <summary>Carries a pick-list's choice back to its caller: the value shown and its key.</summary>
Public Class C_Pipe
    Public RetValue As String = ""
    Public RetKey As String = ""

    Public Sub New(ByVal xCOUNT As Integer)
    End Sub
End Class
