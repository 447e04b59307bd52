''' <summary>
''' The style pick-list. The flag picks the tables as CHECK_STYLE does (KNITTING: the knitting
''' styles, COVER: all, otherwise dyeing and printing); "STNO^FLAG" starts the list narrowed to STNO.
''' </summary>
Public Class H_STYLE
    Inherits H_LIST

    Private Const ORDER_STYLES As String = "SELECT K1331_STNO AS STNO, K1331_ODNO AS ODNO FROM PFK1331 UNION SELECT K5111_STNO, K5111_ODNO FROM PFK5111"
    Private Const KNITTING_STYLES As String = "SELECT STYLE_NO AS STNO, PO_NO AS ODNO FROM JWDB_VIET.DBO.MK_JSTYLE WHERE STYLE_NO <> '샘플' UNION SELECT STYLE_NO, SMP_NO FROM JWDB_VIET.DBO.SMP_MAIN"

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xFLAG As String)
        MyBase.New(xPIPE, "스타일 선택", StylesFor(GET_SPLIT(xFLAG, UBound(Split(xFLAG, "^")), "^")) & " ORDER BY STNO")
        If InStr(xFLAG, "^") > 0 Then txtFind.Text = GET_SPLIT(xFLAG, 0, "^")
    End Sub

    Private Shared Function StylesFor(ByVal xFLAG As String) As String
        If xFLAG = "KNITTING" Then Return KNITTING_STYLES
        If xFLAG = "COVER" Then Return ORDER_STYLES & " UNION " & KNITTING_STYLES
        Return ORDER_STYLES
    End Function
End Class
