''' <summary>Messages to the user and the report colours.</summary>
Module M_CTR

    Public cRPTETOT1 As Color = Color.FromArgb(254, 248, 209)    '소계
    Public cRPTETOT2 As Color = Color.FromArgb(237, 206, 182)    '합계
    Public cRPTETOT3 As Color = Color.FromArgb(239, 227, 218)    '일계, 월계, 년계

    ''' <summary>
    ''' A message box with the given buttons and title; the remaining arguments of the callers'
    ''' signature carry nothing the box shows.
    ''' </summary>
    Public Function MsgBoxEx(ByVal xMSG As String, Optional ByVal xSTYLE As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal xTITLE As Object = Nothing, Optional ByVal x1 As Object = Nothing, Optional ByVal x2 As Object = Nothing, Optional ByVal x3 As String = "", Optional ByVal x4 As String = "", Optional ByVal x5 As String = "") As MsgBoxResult
        Return MsgBox(xMSG, xSTYLE, If(xTITLE, Application.ProductName))
    End Function

    ''' <summary>Shows the error and writes it with its stack to the error log (standard error).</summary>
    Public Sub MsgLogBox(ByVal ex As Exception)
        Console.Error.WriteLine(Now.ToString("s") & " " & ex.ToString())
        MsgBox(ex.Message, MsgBoxStyle.Critical, Application.ProductName)
    End Sub

End Module
