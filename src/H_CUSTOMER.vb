''' <summary>
''' The customer pick-list: the active customers, or with KNITTING the knitting company's. The
''' choice comes back as "[code]name".
''' </summary>
Public Class H_CUSTOMER
    Inherits H_LIST

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xGCHK As String)
        MyBase.New(xPIPE, "거래처 선택", If(xGCHK = "KNITTING", "SELECT KCODE AS GCODE, KNAME AS GNAME FROM TSL15 ORDER BY KNAME", "SELECT K7101_GCODE AS GCODE, K7101_GNAME AS GNAME FROM PFK7101 WHERE K7101_XCHK = '1' ORDER BY K7101_GNAME"))
    End Sub

    Protected Overrides Sub Pick(ByVal row As DataRowView)
        Pipe.RetValue = "[" & row("GCODE") & "]" & row("GNAME")
    End Sub
End Class
