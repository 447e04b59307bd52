' Looks up a style number in SQL Server tables over the shared connection `cn` and either reports
' whether it exists or copies its descriptive fields into the module-wide `D_STYLE`. `SEARCH_STNO`
' runs one batch that unions two order sources into a temporary table and reads back one grouped
' row, which `MOVE_STYLE` copies into `D_STYLE` after `CLEAR_STYLE` resets it. `CHECK_STYLE` only
' tests whether any row exists, and `SEARCH_STNO_KNITTING` returns its result as an array instead
' of touching `D_STYLE`. Every routine catches its own exceptions, shows a message box and returns
' an empty or False result.
Imports System.Data.SqlClient

Module T_STYLE
    ''' <summary>
    ''' Shared state: it holds whatever the last `MOVE_STYLE` or `CLEAR_STYLE` left, so callers
    ''' should read it only after `SEARCH_STNO` returns True.
    ''' </summary>
    Public D_STYLE As T_STYLE_AREA
    Public Structure T_STYLE_AREA

        Public PSEL As String

        Public GNAME As String

        Public ODNO As String

        Public CHK1 As String

        Public CHK2 As String

        Public GNAME2 As String

    End Structure

    ''' <summary>
    ''' The connection `cn` must already be open, because `ExecuteReader` needs an open connection.
    ''' </summary>
    Public Function SEARCH_STNO(ByVal STNO As String) As Boolean

        Dim cmdTMP As SqlCommand
        Dim drTMP As SqlDataReader

        Dim strTEMP As String

        Try

            strTEMP = "  SELECT CASE WHEN K1331_BSEL = '1' THEN '본작업' "
            strTEMP = strTEMP & "WHEN K1331_BSEL = '2' THEN '샘플' "
            ' A `K1331_BSEL` value other than '1', '2' or '3' gives a NULL PSEL, which
            ' `MOVE_STYLE` stores as "" (for example, '4' gives "").
            strTEMP = strTEMP & "WHEN K1331_BSEL = '3' THEN '비축' END PSEL, "
            strTEMP = strTEMP & "C.K7101_GNAME AS GNAME, K1331_ODNO AS ODNO, "
            strTEMP = strTEMP & "CASE WHEN ISNULL(K1332_JBGU, '') = 5 THEN '외주' "
            strTEMP = strTEMP & "     ELSE '자체' END AS CHK1, "
            strTEMP = strTEMP & " CASE WHEN ISNULL(K1331_SJGU, '') = '1' THEN '임가공' "
            strTEMP = strTEMP & "    WHEN ISNULL(K1331_SJGU, '') = '2' THEN '수출용' "
            strTEMP = strTEMP & "     ELSE '전체' END AS CHK2 "
            strTEMP = strTEMP & ", A.K1331_STNO AS STNO "
            strTEMP = strTEMP & ", C2.K7101_GNAME AS GNAME2 "
            ' `SELECT ... INTO` creates `#IMS_STYLE` from the first branch's column names and
            ' returns no rows, so the reader's rows come from the final SELECT below.
            strTEMP = strTEMP & "INTO #IMS_STYLE "
            strTEMP = strTEMP & "FROM PFK1331 A "
            strTEMP = strTEMP & "LEFT OUTER JOIN PFK1332 B "
            strTEMP = strTEMP & "ON K1331_FILENO" & vbTab & vbTab & "=" & vbTab & "B.K1332_FILENO "
            strTEMP = strTEMP & "LEFT OUTER JOIN PFK7101 C "
            strTEMP = strTEMP & "ON K1331_GCODE" & vbTab & vbTab & "=" & vbTab & "C.K7101_GCODE "
            strTEMP = strTEMP & "LEFT OUTER JOIN PFK7101 C2 "
            strTEMP = strTEMP & "ON K1331_GCODE1" & vbTab & "=" & vbTab & "C2.K7101_GCODE "
            strTEMP = strTEMP & "WHERE K1331_STNO = @STNO "
            ' UNION removes identical rows, so a style that appears in both sources with the same
            ' values yields a single row.
            strTEMP = strTEMP & " UNION "
            strTEMP = strTEMP & "  SELECT CASE WHEN K5111_OBSEL = '1' THEN '본작업' "
            strTEMP = strTEMP & "WHEN K5111_OBSEL = '2' THEN '샘플' "
            strTEMP = strTEMP & "WHEN K5111_OBSEL = '3' THEN '비축' END PSEL, "
            strTEMP = strTEMP & "C.K7101_GNAME AS GNAME, K5111_ODNO AS ODNO, "
            strTEMP = strTEMP & " CASE WHEN ISNULL(K5111_JBGU, '') = 5 THEN '외주' "
            strTEMP = strTEMP & "     ELSE '자체' END AS CHK1, "
            strTEMP = strTEMP & " CASE WHEN ISNULL(K5111_SJGU, '') = '1' THEN '임가공' "
            strTEMP = strTEMP & "    WHEN ISNULL(K5111_SJGU, '') = '2' THEN '수출용' "
            strTEMP = strTEMP & "     ELSE '전체' END AS CHK2 "
            strTEMP = strTEMP & ", A.K5111_STNO AS STNO "
            strTEMP = strTEMP & ", C2.K7101_GNAME AS GNAME2 "
            strTEMP = strTEMP & "FROM PFK5111 A "
            strTEMP = strTEMP & "LEFT OUTER JOIN PFK7101 C "
            strTEMP = strTEMP & "ON K5111_GCODE" & vbTab & vbTab & "=" & vbTab & "C.K7101_GCODE "
            strTEMP = strTEMP & "LEFT OUTER JOIN PFK7101 C2 "
            strTEMP = strTEMP & "ON K5111_GCODE2" & vbTab & vbTab & "=" & vbTab & "C2.K7101_GCODE "
            strTEMP = strTEMP & "WHERE K5111_STNO = @STNO "
            ' GROUP BY over all six columns removes duplicates again. If the two sources differ in
            ' any column, several rows remain and only the first one read is kept; which row comes
            ' first is not fixed by the query.
            strTEMP = strTEMP & " SELECT PSEL, GNAME, ODNO, CHK1, CHK2, GNAME2 FROM #IMS_STYLE "
            strTEMP = strTEMP & "   WHERE STNO = @STNO "
            strTEMP = strTEMP & "   GROUP BY PSEL, GNAME, ODNO, CHK1, CHK2, GNAME2 "
            strTEMP = strTEMP & " DROP TABLE #IMS_STYLE "

            cmdTMP = New SqlCommand(strTEMP, cn)
            ' A Nothing style number is sent as "", and the parameter keeps the value out of the
            ' SQL text.
            cmdTMP.Parameters.AddWithValue("@STNO", If(STNO, ""))
            drTMP = cmdTMP.ExecuteReader()

            ' With no match, `D_STYLE` is blanked so earlier results do not stay visible, and
            ' False is returned.
            If (drTMP.HasRows = False) Then
                CLEAR_STYLE()
                drTMP.Close()

                Return False
            End If

            drTMP.Read()

            MOVE_STYLE(drTMP)

            drTMP.Close()

            Return True
        Catch ex As Exception

            ' On an exception, `D_STYLE` keeps whatever it held before, and the function returns
            ' False.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "SEARCH_STYLE")

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns {STNO, ORD_GUBN, SMP_GUBN}; a NULL column reads "". All three are "" when nothing
    ''' matches or on error.
    ''' </summary>
    Public Function SEARCH_STNO_KNITTING(ByVal STNO As String) As String()
        ' The array has three slots (indexes 0 to 2) and is pre-filled with "" so that every exit
        ' path returns three non-null strings.
        Dim result(2) As String
        result(0) = "" : result(1) = "" : result(2) = ""

        Try
            ' The first branch has no sample-type column, so it supplies '' for `SMP_GUBN` to keep
            ' both UNION branches the same shape.
            Dim strTEMP As String = "  SELECT STYLE_NO  AS STNO,  ORD_GUBN  AS ORD_GUBN, ''  AS SMP_GUBN   "
            strTEMP = strTEMP & " FROM JWDB_VIET.DBO.MK_JSTYLE "
            strTEMP = strTEMP & " WHERE STYLE_NO = @STNO"
            strTEMP = strTEMP & " UNION "
            strTEMP = strTEMP & " SELECT  STYLE_NO  AS STNO,  ORD_GUBN  AS ORD_GUBN, SMP_GUBN  AS SMP_GUBN "
            strTEMP = strTEMP & " FROM JWDB_VIET.DBO.SMP_MAIN "
            strTEMP = strTEMP & " WHERE STYLE_NO = @STNO "

            Dim cmdTMP As New SqlCommand(strTEMP, cn)
            cmdTMP.Parameters.AddWithValue("@STNO", If(STNO, ""))
            Dim drTMP As SqlDataReader

            drTMP = cmdTMP.ExecuteReader()

            If (drTMP.HasRows = False) Then
                drTMP.Close()
                Return result
            End If

            ' Only the first row is read; any further matches from either source are ignored.
            drTMP.Read()

            ' `STNO` is not NULL-checked because the WHERE clause matches it against @STNO, so a
            ' matched row cannot hold NULL there.
            result(0) = Trim(drTMP("STNO"))
            If Not IsDBNull(drTMP("ORD_GUBN")) Then result(1) = Trim(drTMP("ORD_GUBN"))
            If Not IsDBNull(drTMP("SMP_GUBN")) Then result(2) = Trim(drTMP("SMP_GUBN"))

            drTMP.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "SEARCH_STYLE")
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Sets all six fields to "" rather than Nothing, so callers can compare them with "" directly.
    ''' </summary>
    Public Sub CLEAR_STYLE()

        Try

            D_STYLE.PSEL = ""

            D_STYLE.GNAME = ""

            D_STYLE.ODNO = ""

            D_STYLE.CHK1 = ""

            D_STYLE.CHK2 = ""

            D_STYLE.GNAME2 = ""

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "CLEAR_STYLE")

        End Try

    End Sub

    ''' <summary>
    ''' Trims each field of the structure it receives and turns an empty result into a single space.
    ''' For example, "  " trims to "" and becomes " ", while " A " becomes "A".
    ''' </summary>
    Private Sub NULL_ZERO(ByVal xSTYLE As T_STYLE_AREA)

        Try

            xSTYLE.PSEL = Trim(xSTYLE.PSEL)

            xSTYLE.GNAME = Trim(xSTYLE.GNAME)

            xSTYLE.ODNO = Trim(xSTYLE.ODNO)

            xSTYLE.CHK1 = Trim(xSTYLE.CHK1)

            xSTYLE.CHK2 = Trim(xSTYLE.CHK2)

            xSTYLE.GNAME2 = Trim(xSTYLE.GNAME2)

            If (Trim(xSTYLE.PSEL) = "") Then xSTYLE.PSEL = Space(1)

            If (Trim(xSTYLE.GNAME) = "") Then xSTYLE.GNAME = Space(1)

            If (Trim(xSTYLE.ODNO) = "") Then xSTYLE.ODNO = Space(1)

            If (Trim(xSTYLE.CHK1) = "") Then xSTYLE.CHK1 = Space(1)

            If (Trim(xSTYLE.CHK2) = "") Then xSTYLE.CHK2 = Space(1)

            If (Trim(xSTYLE.GNAME2) = "") Then xSTYLE.GNAME2 = Space(1)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "NULL_ZERO")

        End Try

    End Sub

    Public Sub MOVE_STYLE(ByVal drSTYLE As SqlDataReader)

        Try

            ' Clearing first means a NULL column leaves that field as "" instead of the value from
            ' an earlier row.
            CLEAR_STYLE()

            ' Each column is trimmed, so values padded by fixed-width columns arrive without
            ' trailing spaces.
            If Not IsDBNull(drSTYLE("PSEL")) Then D_STYLE.PSEL = Trim(drSTYLE("PSEL"))

            If Not IsDBNull(drSTYLE("GNAME")) Then D_STYLE.GNAME = Trim(drSTYLE("GNAME"))

            If Not IsDBNull(drSTYLE("ODNO")) Then D_STYLE.ODNO = Trim(drSTYLE("ODNO"))

            If Not IsDBNull(drSTYLE("CHK1")) Then D_STYLE.CHK1 = Trim(drSTYLE("CHK1"))

            If Not IsDBNull(drSTYLE("CHK2")) Then D_STYLE.CHK2 = Trim(drSTYLE("CHK2"))

            If Not IsDBNull(drSTYLE("GNAME2")) Then D_STYLE.GNAME2 = Trim(drSTYLE("GNAME2"))

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Nothing)

        End Try

    End Sub
    ''' <summary>
    ''' Same mapping as the reader overload, for a row taken from a filled DataTable; the row must
    ''' have all six column names.
    ''' </summary>
    Public Sub MOVE_STYLE(ByVal rSTYLE As DataRow)

        Try

            CLEAR_STYLE()

            If Not IsDBNull(rSTYLE("PSEL")) Then D_STYLE.PSEL = Trim(rSTYLE("PSEL"))

            If Not IsDBNull(rSTYLE("GNAME")) Then D_STYLE.GNAME = Trim(rSTYLE("GNAME"))

            If Not IsDBNull(rSTYLE("ODNO")) Then D_STYLE.ODNO = Trim(rSTYLE("ODNO"))

            If Not IsDBNull(rSTYLE("CHK1")) Then D_STYLE.CHK1 = Trim(rSTYLE("CHK1"))

            If Not IsDBNull(rSTYLE("CHK2")) Then D_STYLE.CHK2 = Trim(rSTYLE("CHK2"))

            If Not IsDBNull(rSTYLE("GNAME2")) Then D_STYLE.GNAME2 = Trim(rSTYLE("GNAME2"))

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "MOVE_STYLE")

        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the chosen query finds at least one row. `FLAG01` selects the source set,
    ''' and the comparison is case-sensitive under default settings, so "knitting" falls through to
    ''' the last branch.
    ''' </summary>
    Public Function CHECK_STYLE(ByVal STNO As String, Optional ByVal PONO As String = "", Optional ByVal FLAG01 As String = "") As Boolean

        Dim strTEMP As String

        Try
            ' This branch filters only on @PONO. The style number is ignored, and PO numbers and
            ' sample numbers from the two tables are checked together.
            If FLAG01 = "KNITTING" Then
                strTEMP = " SELECT ISNULL(PO_NO,'') AS PO_NO, ISNULL(STYLE_NO,'') AS STNO  "
                strTEMP = strTEMP & " INTO  #IMS_STYLE "
                strTEMP = strTEMP & " FROM jwdb_viet.DBO.MK_JSTYLE "
                strTEMP = strTEMP & " UNION "
                strTEMP = strTEMP & " SELECT ISNULL(SMP_NO,'') AS PO_NO, ISNULL(STYLE_NO,'') AS STNO "
                strTEMP = strTEMP & " FROM jwdb_viet.DBO.SMP_MAIN "
                strTEMP = strTEMP & " SELECT * FROM  #IMS_STYLE "
                strTEMP = strTEMP & "  WHERE PO_NO = @PONO "
                strTEMP = strTEMP & " DROP TABLE #IMS_STYLE "
            ElseIf FLAG01 = "COVER" Then
                strTEMP = " SELECT DISTINCT ISNULL(K1331_STNO,'''') AS STNO "
                strTEMP = strTEMP & " INTO  #IMS_STYLE  "
                strTEMP = strTEMP & " FROM PFK1331 "
                strTEMP = strTEMP & " UNION "
                strTEMP = strTEMP & " SELECT DISTINCT ISNULL(K5111_STNO,'''') AS STNO "
                strTEMP = strTEMP & " FROM PFK5111 "
                strTEMP = strTEMP & " UNION "
                strTEMP = strTEMP & " SELECT STYLE_NO AS STNO FROM jwdb_viet.DBO.MK_JSTYLE "
                strTEMP = strTEMP & " WHERE STYLE_NO <> '샘플' "
                strTEMP = strTEMP & " UNION "
                strTEMP = strTEMP & " SELECT STYLE_NO AS STNO FROM jwdb_viet.DBO.SMP_MAIN "
                strTEMP = strTEMP & " SELECT * FROM  #IMS_STYLE "
                strTEMP = strTEMP & " WHERE STNO = @STNO "
                strTEMP = strTEMP & " DROP TABLE #IMS_STYLE "
            Else
                ' ELSE, and no flag at all: the dyeing and printing tables.
                strTEMP = " SELECT DISTINCT ISNULL(K1331_STNO,'') AS STNO "
                strTEMP = strTEMP & " INTO #IMS_STYLE  "
                strTEMP = strTEMP & " FROM PFK1331 "
                strTEMP = strTEMP & " UNION "
                strTEMP = strTEMP & " SELECT DISTINCT ISNULL(K5111_STNO,'')" & vbTab & "AS STNO "
                strTEMP = strTEMP & " FROM PFK5111 "
                strTEMP = strTEMP & " SELECT STNO FROM #IMS_STYLE "
                strTEMP = strTEMP & "  WHERE STNO = @STNO "
                strTEMP = strTEMP & " DROP TABLE #IMS_STYLE "
            End If

            Dim cmdTMP As SqlCommand
            Dim drTMP As SqlDataReader

            cmdTMP = New SqlCommand(strTEMP, cn)
            ' Both parameters are always added even though each query uses only one; SQL Server
            ' accepts a parameter the batch does not reference.
            cmdTMP.Parameters.AddWithValue("@STNO", If(STNO, ""))
            cmdTMP.Parameters.AddWithValue("@PONO", If(PONO, ""))
            drTMP = cmdTMP.ExecuteReader()

            If (drTMP.HasRows = False) Then
                drTMP.Close()

                Return False
            End If

            ' Only the existence of rows matters, so the reader is closed without reading any
            ' values.
            drTMP.Close()

            Return True
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "CHECK_STYLE")

            Return False
        End Try

    End Function

End Module

''' <summary>
''' Declared outside the module, it pairs a CODE string with a NAME string.
''' </summary>
Public Structure DATASPACE
    Public CODE As String
    Public NAME As String
End Structure
