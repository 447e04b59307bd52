''' <summary>Conversions between the database's yyyyMMdd dates, Date values and code strings.</summary>
Module M_G_CONV

    ''' <summary>A yyyyMMdd string, a date text or a Date as a Date.</summary>
    Public Function STR2DATE(ByVal xDATE As Object, ByVal xFORMAT As String) As Date
        If TypeOf xDATE Is Date Then Return xDATE
        Dim s As String = Trim(CStr(xDATE))
        If s.Length = 8 AndAlso IsNumeric(s) Then Return DateSerial(CInt(Mid(s, 1, 4)), CInt(Mid(s, 5, 2)), CInt(Mid(s, 7, 2)))
        Return CDate(s)
    End Function

    Public Function DATE2STR(ByVal xDATE As Date) As String
        Return Format(xDATE, "yyyyMMdd")
    End Function

    ''' <summary>
    ''' Cuts a code out of a pick-list value such as "[000101] 한빛섬유": with two different marks the
    ''' text between them (xLEN characters when xLEN is above 0), with the same mark twice the text
    ''' after it.
    ''' </summary>
    Public Function STR2CODE(ByVal xSTR As String, ByVal xLEN As Integer, ByVal xOPEN As String, ByVal xCLOSE As String) As String
        Dim i As Integer = InStr(xSTR, xOPEN)
        If xOPEN = xCLOSE Then Return Trim(Mid(xSTR, i + 1))
        If xLEN > 0 Then Return Mid(xSTR, i + 1, xLEN)
        Return Mid(xSTR, i + 1, InStr(i + 1, xSTR, xCLOSE) - i - 1)
    End Function

    ''' <summary>The zero-based piece of a separated list, or "" past its end.</summary>
    Public Function GET_SPLIT(ByVal xSTR As String, ByVal xINDEX As Integer, ByVal xSEP As String) As String
        Dim parts() As String = Split(xSTR, xSEP)
        If xINDEX < 0 OrElse xINDEX > UBound(parts) Then Return ""
        Return Trim(parts(xINDEX))
    End Function

    ''' <summary>The server's date as yyyyMMdd.</summary>
    Public Function SQLServer_Date() As String
        Return Format(CDate(New SqlClient.SqlCommand("SELECT GETDATE()", cn).ExecuteScalar()), "yyyyMMdd")
    End Function

End Module
