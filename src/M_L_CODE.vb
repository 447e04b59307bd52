''' <summary>
''' Holds shared helpers for order screens: building OR-joined SQL filter fragments, issuing the
''' next approval sequence number, formatting file numbers, loading an order's names into TextSelect
''' controls, and opening selection dialogs. Each picker creates a C_Pipe, hands it to a modal
''' dialog, and reads RetValue (and sometimes RetKey) after ShowDialog returns; an empty RetValue
''' means nothing was chosen. The customer and fabric pickers first try a direct lookup from what
''' was typed, by numeric code and then by exact name, and open the dialog only when both miss. The
''' functions write into the shared SQL, SQL88, cmd and DS01 variables and run against the open
''' connection cn, so one call's text or dataset replaces the last.
''' </summary>
Module M_L_CODE

    ''' <summary>
    ''' Builds a WHERE fragment from ARR(1) to ARR(UBound), ignoring ARR(0); each element follows
    ''' the column name, so it must carry its own operator and value. With one element, " = 'A'",
    ''' the result is " AND col = 'A' "; with three it is " AND (col x1 OR col x2 OR col x3 )".
    ''' Callers read the fragment from SQL88.
    ''' </summary>
    Public Function FILENO_CHKEY_MAKE(ByVal tNAME As String, ByRef ARR As Object)

        ' Cleared first so that an array holding only index 0 leaves an empty fragment and adds no
        ' condition.
        SQL88 = ""

        If UBound(ARR) > 0 Then
            For i As Double = 1 To UBound(ARR)
                If i = 1 Then
                    '배열 i의 값이 1인데... 배열 i의 값이 2이상이라면...
                    If UBound(ARR) = 1 Then
                        SQL88 = SQL88 & " AND " & tNAME & " " & ARR(1) & " "
                        Exit For
                    Else
                        ' The opening parenthesis groups the OR chain into one AND term, so it
                        ' cannot widen the caller's other conditions.
                        SQL88 = SQL88 & " AND ("
                    End If
                End If

                ' Every element but the last is followed by OR.
                If i <> UBound(ARR) Then
                    SQL88 = SQL88 & tNAME & " " & ARR(i) & " OR "
                End If

                ' The last element closes the parenthesis opened on the first pass.
                If i = UBound(ARR) Then
                    SQL88 = SQL88 & tNAME & " " & ARR(i) & " )"
                End If
            Next i
        End If

    End Function

    ''' <summary>
    ''' Returns the next ISEQ for T_APPROVAL rows with the given IDATE, as a string. It is the
    ''' highest existing ISEQ plus one, or "1" when the date has no rows. Nothing comes back when
    ''' the next value would exceed 99999 or the query fails, so callers must check for Nothing
    ''' before using it.
    ''' </summary>
    Public Function KEY_COUNT_APPROVAL_ISEQ(ByVal xIDATE As String) As String

        Try

            KEY_COUNT_APPROVAL_ISEQ = ""

            ' MAX over zero matching rows yields NULL, which reaches the code as DBNull; the check
            ' below turns that case into "1".
            SQL = " SELECT MAX(ISNULL(CAST(ISEQ AS INT), '0')) AS ISEQ_MAX FROM T_APPROVAL "
            ' Doubling single quotes keeps the date value inside its SQL string literal.
            SQL = SQL & " WHERE IDATE = '" & Replace(xIDATE, "'", "''") & "' "

            cmd = New SqlClient.SqlCommand(SQL, cn)

            If IsDBNull(cmd.ExecuteScalar) Or IsNothing(cmd.ExecuteScalar) Then
                KEY_COUNT_APPROVAL_ISEQ = "1"
            Else
                ' Example: stored ISEQ values 1, 2 and 7 give 8. The integer is stored as "8"
                ' through the String return type.
                KEY_COUNT_APPROVAL_ISEQ = CInt(cmd.ExecuteScalar) + 1
            End If

            ' The sequence is capped at five digits. A current maximum of 99999 gives 100000,
            ' which is refused with a message.
            If CInt(KEY_COUNT_APPROVAL_ISEQ) > 99999 Then
                MsgBoxEx("해당 [데이타]의 [코드값]이 형식에 맞지 않습니다. ", vbOKOnly, "KEY_COUNT", Nothing, Nothing, "", "", "")
                KEY_COUNT_APPROVAL_ISEQ = Nothing : Exit Function
            End If

        Catch ex As Exception

            MsgLogBox(ex)

            KEY_COUNT_APPROVAL_ISEQ = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Inserts dashes into a file number: characters 1-4, then 5, then 6-9, then 10-12.
    ''' "ABCDEFGHIJKL" becomes "ABCD-E-FGHI-JKL". A shorter input yields shorter or empty pieces,
    ''' but all three dashes still appear.
    ''' </summary>
    Public Function MAKE_FILENO(ByVal FILENO As String, Optional ByVal POTCDKSNAME As String = "") As String

        MAKE_FILENO = Mid(FILENO, 1, 2) & Mid(FILENO, 3, 2) & "-" & Mid(FILENO, 5, 1) & "-" & Mid(FILENO, 6, 4) & "-" & Mid(FILENO, 10, 3)

    End Function

    ''' <summary>
    ''' Same layout as MAKE_FILENO without the last three characters, so "ABCDEFGHIJKL" becomes
    ''' "ABCD-E-FGHI".
    ''' </summary>
    Public Function MAKE_FILENO2(ByVal FILENO As String) As String

        MAKE_FILENO2 = Mid(FILENO, 1, 2) & Mid(FILENO, 3, 2) & "-" & Mid(FILENO, 5, 1) & "-" & Mid(FILENO, 6, 4)

    End Function

    ''' <summary>
    ''' Looks up the order for FILENO and fills the passed TextSelect controls with names in Data
    ''' and codes in Code. objFILENO may be Nothing; the other controls are required.
    ''' </summary>
    Public Sub INFO_FILENO(ByVal FILENO As String, ByRef objFILENO As TextSelect, ByRef objGCODE As TextSelect, ByRef objBUYER As TextSelect, ByRef objPONO As TextSelect, ByRef objSTYLE As TextSelect)

        Try

            SQL = " SELECT A.*, "
            SQL += " ISNULL(B.GNAME, ' ') AS GNAME, ISNULL(C.BNAME, ' ') AS BNAME, "
            SQL += " ISNULL(D.KSNAME, ' ') AS POTCDKSNAME "
            SQL += " FROM T_ORDER A "

            ' Left joins keep the order row even when no customer, buyer or basic-code row
            ' matches; ISNULL then gives a single space instead of DBNull.
            SQL += " LEFT OUTER JOIN T_CUSTOMER B"
            SQL += "   ON A.GCODE          = B.GCODE "

            SQL += " LEFT OUTER JOIN T_BUYER C"
            SQL += "   ON A.BUYER          = C.BUYER "

            SQL += " LEFT OUTER JOIN T_BASIC D "
            SQL += "   ON A.POTCD          = D.KCODE AND D.KSEL = '101' "

            SQL += "   WHERE A.FILENO  = '" & Replace(FILENO, "'", "''") & "' "

            ' DS01 is shared, so this replaces whatever dataset an earlier call left there.
            DS01 = SqlDS(SQL, cn)

            ' With no matching order, the controls are cleared so stale values from a previous
            ' order do not remain; objFILENO is not touched here.
            If DS01.Tables(0).Rows.Count = 0 Then
                objGCODE.Data = ""
                objGCODE.Code = ""
                objBUYER.Data = ""
                objBUYER.Code = ""
                objSTYLE.Data = ""
                objPONO.Data = ""
                Exit Sub
            End If

            ' Each row overwrites the same controls, so when several rows match, the last one read
            ' is what stays shown.
            For Each orderRow As DataRow In DS01.Tables(0).Rows

                ' The file-number control is optional; when given, it shows the dashed form and
                ' keeps the raw number as its code.
                If Not IsNothing(objFILENO) Then
                    objFILENO.Data = MAKE_FILENO(orderRow("FILENO"), orderRow("POTCDKSNAME"))
                    objFILENO.Code = orderRow("FILENO")
                End If

                objGCODE.Data = orderRow("GNAME")
                objGCODE.Code = orderRow("GCODE")
                objBUYER.Data = orderRow("BNAME")
                objBUYER.Code = orderRow("BUYER")
                objSTYLE.Data = orderRow("STNO")
                objPONO.Data = orderRow("PONO")

            Next

        Catch ex As Exception

            ' On an error the failure is logged, and controls filled before the error keep their
            ' new values.
            MsgLogBox(ex)

        End Try

    End Sub

    '스타일 선택
    Public Function OBJ_STYLE(ByRef AC As TextSelect, Optional ByRef FLAG01 As String = "") As Boolean

        ' The pipe carries the dialog's result back. ShowDialog blocks until the style window
        ' closes, so RetValue is read only after the user has finished.
        Dim SendPipe As New C_Pipe(1)

        '[스타일] 선택 창...
        Dim _H_STYLE As New H_STYLE(SendPipe, FLAG01)
        _H_STYLE.ShowDialog()

        ' Only a non-empty choice changes AC.Data; a cancelled or empty choice leaves the control
        ' as it was and returns False.
        If SendPipe.RetValue <> "" Then
            AC.Data = SendPipe.RetValue
            OBJ_STYLE = True
            Exit Function
        Else
            OBJ_STYLE = False
            Exit Function
        End If

    End Function

    '스타일 선택 + 사업장의 대한 END DATE(ANNAL)
    Public Function OBJ_STYLE2(ByRef AC As TextSelect, Optional ByRef FLAG01 As String = "") As Boolean

        Dim SendPipe As New C_Pipe(1)

        ' A current value is sent ahead of FLAG01 joined by "^" (for example "ST01" and "X" become
        ' "ST01^X"), so the dialog gets a starting value; an empty control sends FLAG01 alone.
        If AC.Data <> "" Then
            Dim _H_STYLE As New H_STYLE(SendPipe, AC.Data & "^" & FLAG01)
            _H_STYLE.ShowDialog()
        Else
            Dim _H_STYLE As New H_STYLE(SendPipe, FLAG01)
            _H_STYLE.ShowDialog()
        End If

        If SendPipe.RetValue <> "" Then
            AC.Data = SendPipe.RetValue
            OBJ_STYLE2 = True
            Exit Function
        Else
            OBJ_STYLE2 = False
            Exit Function
        End If

    End Function

    '공정 선택
    Public Function OBJ_PROCESSING(ByRef AC As TextSelect) As Boolean

        ' Same pipe-and-modal-dialog pattern for the processing list, setting only AC.Data.
        Dim SendPipe As New C_Pipe(1)

        Dim _H_PROCESSING As New H_PROCESSING(SendPipe)
        _H_PROCESSING.ShowDialog()

        If SendPipe.RetValue <> "" Then
            AC.Data = SendPipe.RetValue
            OBJ_PROCESSING = True
            Exit Function
        Else
            OBJ_PROCESSING = False
            Exit Function
        End If

    End Function

    '수주처 선택
    Public Function OBJ_BUYER(ByRef AC As TextSelect, Optional ByVal GCHK As String = "ELSE") As Boolean

        ' Unlike the style pickers, both the displayed name (RetValue) and the key (RetKey) are
        ' copied, so the control holds a code as well.
        Dim SendPipe As New C_Pipe(1)

        '[수주처] 선택 창...
        Dim _H_BUYER As New H_BUYER(SendPipe, GCHK)
        _H_BUYER.ShowDialog()

        If SendPipe.RetValue <> "" Then
            AC.Data = SendPipe.RetValue
            AC.Code = SendPipe.RetKey
            OBJ_BUYER = True
            Exit Function
        Else
            OBJ_BUYER = False
            Exit Function
        End If

    End Function

    '달력 선택
    Public Function OBJ_CAL(ByRef SDATE As String) As Boolean

        Try

            ' SDATE goes in as the calendar's starting date and is replaced only when a date comes
            ' back. With no date returned, no Return runs, so the function ends with its default
            ' False and SDATE unchanged.
            Dim SendPipe As New C_Pipe(1)

            Dim _H_CAL As New Cal(SendPipe, SDATE)
            _H_CAL.ShowDialog()

            If SendPipe.RetValue <> "" Then
                SDATE = SendPipe.RetValue
                Return (True)
            End If

        Catch ex As Exception
            MsgLogBox(ex)
            Return (False)
        End Try

    End Function

    '달력 선택
    Public Function OBJ_CAL_DB(ByRef SDATE As String, ByRef EDATE As String) As Boolean

        Try

            Dim SendPipe As New C_Pipe(1)

            ' The range dialog receives both dates and hands back "start^end"; index 0 and 1 of
            ' that split replace SDATE and EDATE.
            Dim _H_CAL As New Cal_DB(SendPipe, SDATE, EDATE)
            _H_CAL.ShowDialog()

            If SendPipe.RetValue <> "" Then
                SDATE = GET_SPLIT(SendPipe.RetValue, 0, "^")
                EDATE = GET_SPLIT(SendPipe.RetValue, 1, "^")
                Return (True)
            End If

        Catch ex As Exception
            MsgLogBox(ex)
            Return (False)
        End Try

    End Function

    '[거래처] 선택
    Public Function OBJ_GCODE(ByRef AC As TextSelect, ByVal KeyCode As Keys, Optional ByVal GCHK As String = "A") As Boolean

        ' On Enter or Down, typed text is resolved in order: a numeric code lookup, then an exact
        ' active-name match, and only then the customer dialog. F1 or PageDown opens the dialog at
        ' once. Any other key matches no case and returns the default False.
        Try

            ' Quotes are stripped because the typed name is placed inside a SQL string literal
            ' below.
            AC.Data = Replace(AC.Data, "'", "")

            Select Case KeyCode

                Case Keys.Return, Keys.Down

                    ' Numeric input is treated as a customer code padded to six digits, so "42"
                    ' becomes "000042". A hit fills from T_CUSTOMER.D_CUSTOMER; a miss jumps
                    ' straight to the dialog and skips the name query.
                    If IsNumeric(AC.Data) = True Then

                        If Not T_CUSTOMER.SEARCH_CUSTOMER(Pub.SAJ, Format(CDbl(AC.Data), "000000")) Then
                            GoTo QUERY
                        Else
                            AC.Data = Trim(T_CUSTOMER.D_CUSTOMER.GNAME)
                            AC.Code = Trim(T_CUSTOMER.D_CUSTOMER.GCODE)
                            OBJ_GCODE = True
                            Exit Function
                        End If
                    End If

                    ' Exact name match limited to rows flagged K7101_XCHK = '1'.
                    SQL = " SELECT * FROM PFK7101 "
                    SQL += " WHERE K7101_XCHK = '1'"
                    SQL = SQL & " AND K7101_GNAME  = '" & Trim(AC.Data) & "' "

                    Dim DR As SqlClient.SqlDataReader
                    DR = SqlDR(SQL, cn)

                    If DR.HasRows Then

                        ' Only the first matching row is read. MOVE_CUSTOMER copies it into
                        ' T_CUSTOMER.D_CUSTOMER, which is read after the reader is closed.
                        DR.Read()

                        'Display
                        MOVE_CUSTOMER(DR)

                        DR.Close()

                        AC.Data = Trim(T_CUSTOMER.D_CUSTOMER.GNAME)
                        AC.Code = Trim(T_CUSTOMER.D_CUSTOMER.GCODE)

                        OBJ_GCODE = True
                        Exit Function

                    End If

                    ' The reader is closed on the no-match path too, before the dialog opens.
                    DR.Close()

QUERY:

                    '[거래처] 선택 창...
                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
                    _H_CUSTOMER.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        ' STR2CODE splits the dialog's combined result into the name for Data and
                        ' the bracketed code for Code; this customer variant reads the code with
                        ' start 6.
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 6, "[", "]")
                        OBJ_GCODE = True
                        Exit Function
                    Else
                        OBJ_GCODE = False
                        Exit Function
                    End If

                ' F1 and PageDown (Keys.Next) skip both lookups and go straight to the selection
                ' window.
                Case Keys.F1, Keys.Next

                    '[거래처] 선택 창...
                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
                    _H_CUSTOMER.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 6, "[", "]")
                        OBJ_GCODE = True
                        Exit Function
                    Else
                        OBJ_GCODE = False
                        Exit Function
                    End If

            End Select

        Catch ex As Exception

            ' Any error is logged, and the call reports False so the caller treats it as no
            ' selection.
            MsgLogBox(ex)
            OBJ_GCODE = False
            Exit Function

        End Try

    End Function

    '[거래처] 선택
    Public Function OBJ_GCODE_KNITTING(ByRef AC As TextSelect, ByVal KeyCode As Keys, Optional ByVal GCHK As String = "KNITTING") As Boolean

        ' Works like the text-box OBJ_GCODE but has no numeric-code step: Enter or Down first
        ' tries an exact KNAME match in TSL15, then opens the customer dialog with GCHK "KNITTING"
        ' by default.
        Try

            AC.Data = Replace(AC.Data, "'", "")

            Select Case KeyCode

                Case Keys.Return, Keys.Down

                    SQL = " SELECT * FROM TSL15 "
                    SQL = SQL & " WHERE KNAME  = '" & Trim(AC.Data) & "' "

                    Dim DR As SqlClient.SqlDataReader
                    DR = SqlDR(SQL, cn)

                    ' A match is copied through MOVE_CUSTOMER, the same as in OBJ_GCODE, so the
                    ' result is read from T_CUSTOMER.D_CUSTOMER.
                    If DR.HasRows Then

                        DR.Read()

                        'Display
                        MOVE_CUSTOMER(DR)

                        DR.Close()

                        AC.Data = Trim(T_CUSTOMER.D_CUSTOMER.GNAME)
                        AC.Code = Trim(T_CUSTOMER.D_CUSTOMER.GCODE)

                        OBJ_GCODE_KNITTING = True
                        Exit Function

                    End If

                    DR.Close()

                    '[거래처] 선택 창...
                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
                    _H_CUSTOMER.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        ' Here the code is taken with STR2CODE start 4, not 6 as in OBJ_GCODE.
                        AC.Code = STR2CODE(SendPipe.RetValue, 4, "[", "]")
                        OBJ_GCODE_KNITTING = True
                        Exit Function
                    Else
                        OBJ_GCODE_KNITTING = False
                        Exit Function
                    End If

                Case Keys.F1, Keys.Next

                    '[거래처] 선택 창...
                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
                    _H_CUSTOMER.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 4, "[", "]")
                        OBJ_GCODE_KNITTING = True
                        Exit Function
                    Else
                        OBJ_GCODE_KNITTING = False
                        Exit Function
                    End If

            End Select

        Catch ex As Exception

            MsgLogBox(ex)
            OBJ_GCODE_KNITTING = False
            Exit Function

        End Try

    End Function

    '[거래처] 선택
    Public Function OBJ_GCODE(ByRef spr As SpreadP1, ByVal setCol As Integer, ByVal setRow As Integer, Optional ByVal GCHK As String = "A") As Boolean

        ' Spreadsheet form of the customer picker: the name is written with setData and the code
        ' with setCell at the cell given by setCol and setRow. With no selection, nothing is
        ' written and the default False is returned.
        Try

            '[거래처] 선택 창...
            Dim SendPipe As New C_Pipe(1)

            Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
            _H_CUSTOMER.ShowDialog()

            If SendPipe.RetValue <> "" Then

                setData(spr, setCol, setRow, STR2CODE(SendPipe.RetValue, 0, "]", "]"), "", False)
                setCell(spr, setCol, setRow, STR2CODE(SendPipe.RetValue, 6, "[", "]"), "")
                OBJ_GCODE = True

            End If

        Catch ex As Exception

            MsgLogBox(ex)
            OBJ_GCODE = False
            Exit Function

        End Try

    End Function

    '[거래처] 선택
    Public Function OBJ_DEPT(ByRef AC As TextSelect, ByRef AC1 As TextSelect, ByVal KeyCode As Keys, Optional ByVal GCHK As String = "A") As Boolean

        ' Follows the same steps as the text-box OBJ_GCODE: a numeric code lookup, then an exact
        ' active-name lookup in PFK7101, then the customer dialog. It reports through OBJ_DEPT and
        ' fills AC only.
        Try

            AC.Data = Replace(AC.Data, "'", "")

            Select Case KeyCode

                Case Keys.Return, Keys.Down

                    If IsNumeric(AC.Data) = True Then

                        If Not T_CUSTOMER.SEARCH_CUSTOMER(Pub.SAJ, Format(CDbl(AC.Data), "000000")) Then
                            GoTo QUERY
                        Else
                            AC.Data = Trim(T_CUSTOMER.D_CUSTOMER.GNAME)
                            AC.Code = Trim(T_CUSTOMER.D_CUSTOMER.GCODE)
                            OBJ_DEPT = True
                            Exit Function
                        End If
                    End If

                    SQL = " SELECT * FROM PFK7101 "
                    SQL += " WHERE K7101_XCHK = '1'"
                    SQL = SQL & " AND K7101_GNAME  = '" & Trim(AC.Data) & "' "

                    Dim DR As SqlClient.SqlDataReader
                    DR = SqlDR(SQL, cn)

                    If DR.HasRows Then

                        DR.Read()

                        'Display
                        MOVE_CUSTOMER(DR)

                        DR.Close()

                        AC.Data = Trim(T_CUSTOMER.D_CUSTOMER.GNAME)
                        AC.Code = Trim(T_CUSTOMER.D_CUSTOMER.GCODE)

                        OBJ_DEPT = True
                        Exit Function

                    End If

                    DR.Close()

QUERY:

                    '[거래처] 선택 창...
                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
                    _H_CUSTOMER.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 6, "[", "]")
                        OBJ_DEPT = True
                        Exit Function
                    Else
                        OBJ_DEPT = False
                        Exit Function
                    End If

                Case Keys.F1, Keys.Next

                    '[거래처] 선택 창...
                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
                    _H_CUSTOMER.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 6, "[", "]")
                        OBJ_DEPT = True
                        Exit Function
                    Else
                        OBJ_DEPT = False
                        Exit Function
                    End If

            End Select

        Catch ex As Exception

            MsgLogBox(ex)
            OBJ_DEPT = False
            Exit Function

        End Try

    End Function

    '[거래처] 선택
    Public Function OBJ_DEPT(ByRef spr As SpreadP1, ByVal setCol As Integer, ByVal setRow As Integer, Optional ByVal GCHK As String = "A") As Boolean

        ' Mirrors the spreadsheet OBJ_GCODE, writing the chosen customer's name and code into the
        ' given cell.
        Try

            '[거래처] 선택 창...
            Dim SendPipe As New C_Pipe(1)

            Dim _H_CUSTOMER As New H_CUSTOMER(SendPipe, GCHK)
            _H_CUSTOMER.ShowDialog()

            If SendPipe.RetValue <> "" Then

                setData(spr, setCol, setRow, STR2CODE(SendPipe.RetValue, 0, "]", "]"), "", False)
                setCell(spr, setCol, setRow, STR2CODE(SendPipe.RetValue, 6, "[", "]"), "")
                OBJ_DEPT = True

            End If

        Catch ex As Exception

            MsgLogBox(ex)
            OBJ_DEPT = False
            Exit Function

        End Try

    End Function

    ''' <summary>
    ''' Fabric counterpart of OBJ_GCODE: the numeric input is padded to six digits for
    ''' T_FABRIC.SEARCH_FABRIC, names are matched in PFK7111, and H_FABRIC is the fallback dialog.
    ''' Results come from T_FABRIC.D_FABRIC.
    ''' </summary>
    Public Function OBJ_FCODE(ByRef AC As TextSelect, ByVal KeyCode As Keys, Optional ByVal GCHK As String = "A") As Boolean

        Try

            AC.Data = Replace(AC.Data, "'", "")
            Select Case KeyCode

                Case Keys.Return, Keys.Down

                    If IsNumeric(AC.Data) = True Then

                        If Not T_FABRIC.SEARCH_FABRIC(Pub.SAJ, Format(CDbl(AC.Data), "000000")) Then
                            GoTo QUERY
                        Else
                            AC.Data = Trim(T_FABRIC.D_FABRIC.FNAME)
                            AC.Code = Trim(T_FABRIC.D_FABRIC.FCODE)
                            OBJ_FCODE = True
                            Exit Function
                        End If
                    End If

                    SQL = " SELECT * FROM PFK7111 "
                    ' This name match has no active-flag condition, unlike the customer lookup, so
                    ' any row with an exactly equal name qualifies.
                    SQL = SQL & " WHERE K7111_FNAME  = '" & Trim(AC.Data) & "' "

                    Dim DR As SqlClient.SqlDataReader
                    DR = SqlDR(SQL, cn)

                    If DR.HasRows Then

                        DR.Read()

                        'Display
                        MOVE_FABRIC(DR)

                        DR.Close()

                        AC.Data = Trim(T_FABRIC.D_FABRIC.FNAME)
                        AC.Code = Trim(T_FABRIC.D_FABRIC.FCODE)

                        OBJ_FCODE = True
                        Exit Function

                    End If

                    DR.Close()

QUERY:

                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_FABRIC As New H_FABRIC(SendPipe, GCHK)
                    _H_FABRIC.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 6, "[", "]")
                        OBJ_FCODE = True
                        Exit Function
                    Else
                        OBJ_FCODE = False
                        Exit Function
                    End If

                ' F1 or PageDown opens the fabric window directly; the name goes to Data and the
                ' code to Code, using the same STR2CODE positions as the customer picker.
                Case Keys.F1, Keys.Next

                    Dim SendPipe As New C_Pipe(1)

                    Dim _H_FABRIC As New H_FABRIC(SendPipe, GCHK)
                    _H_FABRIC.ShowDialog()

                    If SendPipe.RetValue <> "" Then
                        AC.Data = STR2CODE(SendPipe.RetValue, 0, "]", "]")
                        AC.Code = STR2CODE(SendPipe.RetValue, 6, "[", "]")
                        OBJ_FCODE = True
                        Exit Function
                    Else
                        OBJ_FCODE = False
                        Exit Function
                    End If

            End Select

        Catch ex As Exception

            ' Errors are logged and reported as False, the same as a cancelled selection.
            MsgLogBox(ex)
            OBJ_FCODE = False
            Exit Function

        End Try

    End Function

End Module
