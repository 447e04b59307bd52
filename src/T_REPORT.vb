''' <summary>
''' The print settings of a report (T_REPORT): margins, repeated rows, orientation and centering,
''' kept under the report's name, which is also its layout file's name.
''' </summary>
Module T_REPORT
    Public D_REPORT As T_REPORT_AREA
    Public Structure T_REPORT_AREA
        Public REPORT_NAME As String
        Public MARGIN_TOP As Integer
        Public MARGIN_BOTTON As Integer
        Public REPEATROWEND As Integer
        Public ORIENTATION As Integer
        Public CENTERING As Integer
    End Structure

    ''' <summary>
    ''' Reads the first T_REPORT row that xWHERE selects into D_REPORT (xMOVE) and returns True, or
    ''' False when there is none.
    ''' </summary>
    Public Function SEARCH_REPORT(ByVal xMOVE As Boolean, ByVal xWHERE As String) As Boolean
        Dim ds As DataSet = SqlDS("SELECT * FROM T_REPORT " & xWHERE & " ORDER BY REPORT_NAME", cn)
        If ds.Tables(0).Rows.Count = 0 Then Return False
        If xMOVE Then
            Dim row As DataRow = ds.Tables(0).Rows(0)
            D_REPORT.REPORT_NAME = row("REPORT_NAME")
            D_REPORT.MARGIN_TOP = row("MARGIN_TOP")
            D_REPORT.MARGIN_BOTTON = row("MARGIN_BOTTON")
            D_REPORT.REPEATROWEND = row("REPEATROWEND")
            D_REPORT.ORIENTATION = row("ORIENTATION")
            D_REPORT.CENTERING = row("CENTERING")
        End If
        Return True
    End Function
End Module
