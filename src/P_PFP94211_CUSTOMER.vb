' Builds a monthly report for one customer on a spread sheet whose layout is loaded from an XML
' file named after the form. Load runs FORM_INIT (template, combo lists, header cells) and then
' DATA_INIT (month list, first department list). A search clears the sheet back to template row 11
' and calls DATA_SEARCH01. DATA_SEARCH01 writes one row per record and inserts style, buyer and
' grand total rows, copying row 11's format into each. The cascading department, part and team
' combos are filled from the chosen customer code, and each code combo follows its name combo by
' index. The print button applies settings looked up by report name before printing.
Partial Public Class P_PFP94211_CUSTOMER

#Region "Report 변수 Setting"
    '=================================================================================================
    Private Dsu01 As Integer
    ''' <summary>
    ''' One PrintInfo kept for the form's lifetime; form_print_setting_VS1 refills it and assigns it
    ''' to the active sheet before each print.
    ''' </summary>
    Private pi As New FarPoint.Win.Spread.PrintInfo
    ''' <summary>
    ''' Set in Load before FORM_INIT, because it is both the XML layout file name and the
    ''' REPORT_NAME value that form_print_setting_VS1 looks up.
    ''' </summary>
    Private xREPORT_NAME As String = ""
#End Region
#Region "Print Font & Format"
    Dim YDS_FOR As Object = "###,###,###.00"
    Dim WGT_FOR As Object = "###,###,###.00"
#End Region
#Region "Global Condition 변수"
    ''' <summary>
    ''' Holds "1", "2" or "3" for the first, second or third objBSEL option, or "" when none is set;
    ''' it is recomputed on each search and passed to the procedure.
    ''' </summary>
    Dim xBSEL As Object = ""
    Dim xWCHK As Object = ""
    Dim xJBGU As Object = ""

    Dim xSORT_GUBUN1 As Object = "1"
    Dim xSUB_GUBUN As Object = ""
    Dim xSEBU As Object = ""
    ''' <summary>
    ''' Receives objGUBUN.SelectIndex on each search and is passed unchanged to the search
    ''' procedure.
    ''' </summary>
    Dim xGUBUN As Object = ""
#End Region
#Region "Sheet Head Column Setting"
    ''' <summary>
    ''' Grid column indexes, declared as Object and reset by SET_COLUMN_NO before each search. Row
    ''' writes in DATA_SEARCH01 and STOT_DISPLAY01 go through these, though the total rows also use
    ''' literal columns 0 to 4.
    ''' </summary>
    Dim colvS1NO As Object = 0  '
    Dim colvS1BUYER As Object = 1  '
    Dim colvS1STNO As Object = 2  '
    Dim colvS1FNAME As Object = 3  '
    Dim colvS1CNAME As Object = 4  '
    Dim colvS1GWGT As Object = 5  '
    Dim colvS1OPRI As Object = 6  '
    Dim colvS1GAMT As Object = 7  '
    Dim colvS1CVAT As Object = 8  '
#End Region

    Private Sub P_PFP94211_CUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' FORM_INIT builds the layout file path from this name, so it must be assigned before that
        ' call.
        xREPORT_NAME = "P_PFP94211_CUSTOMER"
        Me.Text = Me.Text & " [" & Me.Name & "]"

        FORM_INIT()
        DATA_INIT()
    End Sub
    Private Sub FORM_INIT()
        Dim xFileName As String

        Call TLS_SET(tlsMain, New Boolean() {True, True, True, True, True}, New Boolean() {False, False, False, False, True}, Nothing)
        Call grpCondHide(vS1)
        grpCond.Visible = False
        xFileName = ""
        ' Selects the first option so that a search run without touching the options sends "1".
        objBSEL(0) = True

        ' Only the folder's existence is checked here; a missing file surfaces as the message
        ' shown by OpenSpreadFile. When the folder is absent the method stops, so the combos and
        ' header below are not set up.
        If System.IO.Directory.Exists(Application.StartupPath & "\REPORT_XML\") = True Then
            xFileName = Application.StartupPath & "\REPORT_XML\" & xREPORT_NAME
        End If
        If xFileName = "" Then
            MsgBox("레포트가 없습니다.  확인 바랍니다.")
            Exit Sub
        End If
        xFileName = xFileName & ".xml"
        Call OpenSpreadFile(xFileName)
        ' DATA_SEARCH01 maps these three texts to "", "1" and "2" by exact string match, so any
        ' change to an item's text must be made in both places.
        objSJGU.Items.Clear()
        objSJGU.Text = "전체"
        objSJGU.Items.Add("전체")
        objSJGU.Items.Add("임가공")
        objSJGU.Items.Add("수출용")

        ' objRGCD starts with only "전체"; DATA_SEARCH01 trims it back to that item and then appends
        ' the RGCD codes found in the results.
        objRGCD.Text = ""
        objRGCD.Items.Add("전체")
        objRGCD.SelectedIndex = 0

        ' Writes the customer, filter and month captions into the template header rows.
        Call HEADER_SETTING()
    End Sub
    Private Sub DATA_INIT()
        Dim j As Integer, k As Integer
        ' Lists every month from 2013-01 through December of the server's current year. With a
        ' server year of 2025 that is 13 × 12 = 156 entries, including months of the current year
        ' that are still to come. The year is the first four characters of SQLServer_Date().
        For k = 2013 To CInt(Mid(SQLServer_Date(), 1, 4))
            For j = 1 To 12
                objYEAR.cboText.Items.Add(k & "-" & Format(j, "00"))
            Next
        Next
        ' Selects the current month by taking characters 1–4 and 5–6 of the server date string as
        ' year and month.
        objYEAR.cboText.Text = Mid(SQLServer_Date(), 1, 4) & "-" & Mid(SQLServer_Date(), 5, 2)
        objDATE.SDATE = STR2DATE(Pub.DAT, "")
        ' Fills the DEPT1 lists at load; DEPT2 is filled only when a DEPT1 entry is picked.
        Call KEY_COUNT_DEPT1()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' The same four steps run when objRGCD changes. Row 11 keeps its format but loses its
        ' data; everything from row 12 down is cleared, formatting included, and cut off. Row 11
        ' thus survives as the blank template row that DATA_SEARCH01 copies for every row it
        ' writes.
        SET_COLUMN_NO(vS1.ActiveSheetIndex)
        Call HEADER_SETTING()
        With vS1.ActiveSheet
            .ClearRange(11, 0, 1, .ColumnCount, True)
            .ClearRange(12, 0, .RowCount, .ColumnCount, False)
            .RowCount = 12
        End With
        Call DATA_SEARCH01()
    End Sub
    Private Sub vS1_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs)

        If sender.Equals(vS1) Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
            End If
        End If

    End Sub
    Private Sub vS1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim intRow As Integer = vS1.ActiveSheet.ActiveRow.Index

        Call TLS_SET(tlsMain, Nothing, _
                                   New Boolean() {False, False, True, False, True}, Nothing)


    End Sub
    Private Sub vS1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Call TLS_SET(tlsMain, Nothing, _
                           New Boolean() {False, False, False, False, True}, Nothing)

    End Sub

    Private Sub obj_btnClick(ByVal sender As Object, ByVal e As System.EventArgs) _
                                        Handles objGCODE.btnTitleClick
        ' The title button and the Enter key in the text box both reach OBJ_GCODE with mode "A"
        ' and differ only in the key passed (F1 here, Enter below).
        If sender.Equals(objGCODE.btnTitle) = True Then
            Call OBJ_GCODE(objGCODE, Windows.Forms.Keys.F1, "A")
        End If
    End Sub
    Private Sub obj_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles objGCODE.txtTextKeyDown
        If e.KeyCode = Keys.Enter Then
            If sender.Equals(objGCODE.txtText) = True Then
                Call OBJ_GCODE(objGCODE, Windows.Forms.Keys.Enter, "A")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True after the grid is filled. It returns False when the procedure finds no rows or
    ''' an exception occurs. The early exits for an empty month or a missing customer code never
    ''' assign a result, so they also return the default False.
    ''' </summary>
    Private Function DATA_SEARCH01() As Boolean
        Try
            Dim DR01 As DataRow = Nothing
            Dim iRow As Integer = 0
            Dim xYYYYMM As String
            Dim xRGCD As String
            Dim xPRE_RGCD As String
            Dim xSJGU As String
            Dim Icount As Long
            Dim BUYER As String
            Dim BBUYER As String
            Dim BRGCD As String
            Dim i As Integer
            ' Four running totals per level, indexed as 0 weight, 1 unit price, 2 amount and 3
            ' VAT. PART_TOTAL is reset at each buyer change, STYLE_TOTAL at each buyer+STNO
            ' change, and G_TOTAL never.
            Dim PART_TOTAL(3) As Double
            Dim STYLE_TOTAL(3) As Double
            Dim G_TOTAL(3) As Double

            Dim GWGT As Double
            Dim OPRI As Double
            Dim GAMT As Double
            Dim CVAT As Double

            GWGT = 0.0
            OPRI = 0.0
            GAMT = 0.0
            CVAT = 0.0


            ' The sheet is disabled while loading and is enabled again once rows are found, or when
            ' the search stops short or fails.
            vS1.Enabled = False '//data값이 없을때 다시 누르면 모래시계 표시때문에 추가
            ProgressBar1.Visible = True
            PanelP11.Visible = True
            Icount = 0

            ' Options are tested in order, so the first one set wins.
            If objBSEL(0) = True Then
                xBSEL = "1"
            ElseIf objBSEL(1) = True Then
                xBSEL = "2"
            ElseIf objBSEL(2) = True Then
                xBSEL = "3"
            Else
                xBSEL = ""
            End If

            xSJGU = ""
            ' Any text other than the three listed items leaves xSJGU as "", the same as "전체".
            Select Case objSJGU.Text
                Case "전체"
                    xSJGU = ""
                Case "임가공"
                    xSJGU = "1"
                Case "수출용"
                    xSJGU = "2"
            End Select

            If objYEAR.cboText.Text <> "" Then
                ' The combo text (for example 2024-05) is parsed with CDate, and the first six
                ' characters of DATE2STR's result become the month key sent to the procedure.
                xYYYYMM = Mid(DATE2STR(CDate(objYEAR.cboText.Text)), 1, 6)
            Else
                ProgressBar1.Visible = False
                PanelP11.Visible = False
                vS1.Enabled = True
                Exit Function
            End If


            xGUBUN = objGUBUN.SelectIndex

            ' A customer code is required. Without one the condition panel is shown, the code box
            ' is focused, and the progress display is hidden again before returning.
            If objGCODE.Code = "" Then
                Call MsgBoxEx("업체 선택 후 다시 검색 하시기 바랍니다. ", MsgBoxStyle.OkOnly, Nothing, Nothing, Nothing, "", "", "")
                grpCond.Visible = True
                objGCODE.Focus()
                ProgressBar1.Visible = False
                PanelP11.Visible = False
                vS1.Enabled = True
                Exit Function

            End If

            ' When no specific code is filtered, each item after the first is removed so the list
            ' can be rebuilt from this search. Every pass removes index 1, so four items take
            ' three passes and leave only "전체"; with one item the loop does not run.
            If objRGCD.Text = "전체" Or objRGCD.Text = "" Then
                For i = 1 To objRGCD.Items.Count - 1
                    objRGCD.Items.RemoveAt(1)
                Next
            End If

            ' DS01 is shared with the KEY_COUNT routines, so each of those calls replaces it. The
            ' department, part and team filters are sent as codes from the *_CODE combos, not the
            ' visible names.
            DS01 = PrcDS("[USP_PFP94211_SEARCH_1_NEW]", _
                        cn, _
                        xYYYYMM, _
                        objGCODE.Code, _
                        objDEPT_CODE.cboText.SelectedItem, _
                        objPART_CODE.cboText.SelectedItem, _
                        objTEAM_CODE.cboText.SelectedItem, _
                        objSTYLE.Data, _
                        xGUBUN, _
                        xBSEL, _
                        xSJGU, _
                        objRGCD.Text)

            With vS1

                .SuspendLayout()

                ' With no rows, the method returns False and leaves the sheet as the caller
                ' cleared it.
                If DS01.Tables(0).Rows.Count = 0 Then
                    ProgressBar1.Visible = False
                    PanelP11.Visible = False
                    Call SPR_END(vS1)
                    .ResumeLayout(True)
                    DATA_SEARCH01 = False
                    Exit Function
                End If

                ' Dsu01 is the row count plus one, so 10000 rows give 10001 and trigger PRG_SET.
                Dsu01 = DS01.Tables(0).Rows.Count + 1
                vS1.Enabled = True

                If Dsu01 > 10000 Then
                    Call PRG_SET(prg, Me, Dsu01)
                End If

                ProgressBar1.Maximum = DS01.Tables(0).Rows.Count + 1



                ' The first record is written straight into template row 11; later records are
                ' inserted below it.
                iRow = 11
                ' Equal adjacent buyer values in column 1 always merge. Columns 2–4 use
                ' Restricted, so they merge only inside a span already merged in the column to
                ' their left, which keeps styles of different buyers apart.
                .Sheets(.ActiveSheetIndex).SetColumnMerge(1, FarPoint.Win.Spread.Model.MergePolicy.Always)
                .Sheets(.ActiveSheetIndex).SetColumnMerge(2, FarPoint.Win.Spread.Model.MergePolicy.Restricted)
                .Sheets(.ActiveSheetIndex).SetColumnMerge(3, FarPoint.Win.Spread.Model.MergePolicy.Restricted)
                .Sheets(.ActiveSheetIndex).SetColumnMerge(4, FarPoint.Win.Spread.Model.MergePolicy.Restricted)


                For Each DR01 In DS01.Tables(0).Rows

                    ' Key made of buyer and STNO, with each blank value replaced by one space. It
                    ' is compared with BRGCD, the previous record's key, to detect a style break.
                    xRGCD = CStr(IIf(Trim(DR01("BUYER")) <> "", DR01("BUYER"), " ") & IIf(Trim(DR01("STNO")) <> "", DR01("STNO"), " "))
                    BUYER = CStr(IIf(Trim(DR01("BUYER")) <> "", DR01("BUYER"), " "))

                    ' A style subtotal row is inserted before the current record when the key
                    ' changes; the iRow > 11 test skips the first record. Because the key contains
                    ' the buyer, a buyer change also fires this block, so the style total always
                    ' comes before the buyer total. For example, records
                    ' (A,S1),(A,S1),(A,S2),(B,S3) give data rows 11 and 12, a style total at 13,
                    ' data at 14, a style total at 15, a buyer total at 16 and data at 17.
                    If iRow > 11 And BRGCD <> xRGCD Then
                        .ActiveSheet.AddRows(iRow, 1)
                        Call .ActiveSheet.CopyRange(11, 0, iRow, 0, 1, .ActiveSheet.ColumnCount, False)

                        Call STOT_DISPLAY01(iRow, STYLE_TOTAL)

                        Call setData(vS1, 0, iRow, "", "", False)
                        ' Column 1 repeats the previous buyer so the always-merge on that column
                        ' joins the subtotal to that buyer's block.
                        Call setData(vS1, 1, iRow, BBUYER, "", False)
                        Call setData(vS1, 2, iRow, "   STYLE TOTAL", "", False)
                        Call setData(vS1, 4, iRow, "", "", False)

                        With .Sheets(.ActiveSheetIndex).Cells(iRow, 2, iRow, 2)
                            .HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                            .VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                        End With

                        ' The label spans columns 2–3, and the total colour runs from column 2 to
                        ' the last column.
                        .Sheets(.ActiveSheetIndex).AddSpanCell(iRow, 2, 1, 2)
                        .Sheets(.ActiveSheetIndex).Cells(iRow, 2, iRow, .ActiveSheet.ColumnCount - 1).BackColor = cRPTETOT1
                        .ActiveSheet.SetRowHeight(iRow, 16)
                        iRow = iRow + 1
                        STYLE_TOTAL = New Double(3) {0, 0, 0, 0}
                    End If

                    ' Runs after the style block, so BBUYER still holds the previous record's
                    ' buyer. The label spans columns 1–3, and the row is coloured from column 1
                    ' onward.
                    If iRow > 11 And BBUYER <> BUYER Then
                        .ActiveSheet.AddRows(iRow, 1)
                        Call .ActiveSheet.CopyRange(11, 0, iRow, 0, 1, .ActiveSheet.ColumnCount, False)

                        Call STOT_DISPLAY01(iRow, PART_TOTAL)

                        Call setData(vS1, colvS1NO, iRow, "", "", False)
                        Call setData(vS1, 1, iRow, "   BUYER TOTAL", "", False)
                        Call setData(vS1, 4, iRow, "", "", False)

                        With .Sheets(.ActiveSheetIndex).Cells(iRow, 1, iRow, 1)
                            .HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                            .VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                        End With

                        .Sheets(.ActiveSheetIndex).AddSpanCell(iRow, 1, 1, 3)
                        .Sheets(.ActiveSheetIndex).Cells(iRow, 1, iRow, .ActiveSheet.ColumnCount - 1).BackColor = cRPTETOT3
                        .ActiveSheet.SetRowHeight(iRow, 16)
                        iRow = iRow + 1
                        PART_TOTAL = New Double(3) {0, 0, 0, 0}
                    End If

                    ' The first record reuses row 11 itself, so no row is inserted; copying row 11
                    ' onto itself then changes nothing.
                    If iRow > 11 Then
                        .ActiveSheet.AddRows(iRow, 1)
                    End If
                    Call .ActiveSheet.CopyRange(11, 0, iRow, 0, 1, .ActiveSheet.ColumnCount, False)

                    Icount += 1

                    ' Blank text values are written as a single space.
                    Call setData(vS1, colvS1BUYER, iRow, IIf(Trim(DR01("BUYER")) <> "", DR01("BUYER"), " "), "", False)
                    Call setData(vS1, colvS1STNO, iRow, IIf(Trim(DR01("STNO")) <> "", DR01("STNO"), " "), "", False)
                    Call setData(vS1, colvS1FNAME, iRow, IIf(Trim(DR01("FNAME")) <> "", DR01("FNAME"), " "), "", False)
                    Call setData(vS1, colvS1CNAME, iRow, IIf(Trim(DR01("CNAME")) <> "", DR01("CNAME"), " "), "", False)

                    ' These fields are assigned to Double without a null check, so a DBNull value
                    ' raises an exception that the Catch below reports.
                    GWGT = DR01("GWGT")
                    OPRI = DR01("OPRI")
                    GAMT = DR01("GAMT")
                    CVAT = DR01("CVAT")

                    ' Zero values are written as an empty cell rather than 0; STOT_DISPLAY01
                    ' applies the same rule to totals.
                    If GWGT <> 0 Then
                        Call setData(vS1, colvS1GWGT, iRow, GWGT, "", False)
                    Else
                        Call setData(vS1, colvS1GWGT, iRow, "", "", False)
                    End If
                    If OPRI <> 0 Then
                        Call setData(vS1, colvS1OPRI, iRow, OPRI, "", False)
                    Else
                        Call setData(vS1, colvS1OPRI, iRow, "", "", False)
                    End If
                    If GAMT <> 0 Then
                        Call setData(vS1, colvS1GAMT, iRow, GAMT, "", False)
                    Else
                        Call setData(vS1, colvS1GAMT, iRow, "", "", False)
                    End If
                    If CVAT <> 0 Then
                        Call setData(vS1, colvS1CVAT, iRow, CVAT, "", False)
                    Else
                        Call setData(vS1, colvS1CVAT, iRow, "", "", False)
                    End If

                    '//엔터값 있을 경우에만 높이를 조정
                    If DR01("CNAME") <> "" And DR01("CNAME") <> " " Then
                        '//텍스트 값이 16넘을시 높이 확대
                        If Len(DR01("CNAME")) / 16 > 1 Then
                            ' Past 16 characters the row takes 16 pixels for each line of 16
                            ' characters, so a 40-character name gives three lines, 48 pixels. At 16
                            ' characters or fewer the height is left unchanged.
                            vS1.ActiveSheet.SetRowHeight(iRow, CInt(Math.Ceiling(Len(DR01("CNAME")) / 16) * 16))
                        End If
                    Else
                        ' Rows whose CNAME is empty or a single space get the fixed height of 16.
                        Call vS1.ActiveSheet.SetRowHeight(iRow, 16)
                    End If

                    '=========================================================================================================================
                    PART_TOTAL(0) = PART_TOTAL(0) + GWGT
                    ' Slot 1 only ever adds 0, so the unit-price cell of every total row is
                    ' written blank by STOT_DISPLAY01.
                    PART_TOTAL(1) = PART_TOTAL(1) + 0
                    PART_TOTAL(2) = PART_TOTAL(2) + GAMT
                    PART_TOTAL(3) = PART_TOTAL(3) + CVAT
                    '========================================================
                    STYLE_TOTAL(0) = STYLE_TOTAL(0) + GWGT
                    STYLE_TOTAL(1) = STYLE_TOTAL(1) + 0
                    STYLE_TOTAL(2) = STYLE_TOTAL(2) + GAMT
                    STYLE_TOTAL(3) = STYLE_TOTAL(3) + CVAT
                    '=========================================================================================================================
                    G_TOTAL(0) = G_TOTAL(0) + GWGT
                    G_TOTAL(1) = G_TOTAL(1) + 0
                    G_TOTAL(2) = G_TOTAL(2) + GAMT
                    G_TOTAL(3) = G_TOTAL(3) + CVAT
                    '//전표번호 구분
                    BRGCD = CStr(IIf(Trim(DR01("BUYER")) <> "", DR01("BUYER"), " ") & IIf(Trim(DR01("STNO")) <> "", DR01("STNO"), " "))
                    BBUYER = CStr(IIf(Trim(DR01("BUYER")) <> "", DR01("BUYER"), " "))
                    ' Icount numbers data rows only; total rows leave column 0 empty.
                    Call setData(vS1, colvS1NO, iRow, Icount, "", False)

                    '//거래처업체의 등록 공정값 추가
                    If (DR01("RGCD") <> "" And DR01("RGCD") <> xPRE_RGCD And objRGCD.Text = "전체") Then
                        objRGCD.Items.Add(DR01("RGCD"))
                    End If
                    xPRE_RGCD = CStr(DR01("RGCD"))

                    iRow = iRow + 1

                Next
                ' After the loop the last style and buyer groups are closed, then the grand total
                ' row is added. This point is reached only with at least one row, so BBUYER and
                ' the totals are set.
                .ActiveSheet.AddRows(iRow, 1)
                Call .ActiveSheet.CopyRange(11, 0, iRow, 0, 1, .ActiveSheet.ColumnCount, False)

                Call STOT_DISPLAY01(iRow, STYLE_TOTAL)

                Call setData(vS1, 0, iRow, "", "", False)
                Call setData(vS1, 1, iRow, BBUYER, "", False)
                Call setData(vS1, 2, iRow, "   STYLE TOTAL", "", False)
                Call setData(vS1, 4, iRow, "", "", False)

                With .Sheets(.ActiveSheetIndex).Cells(iRow, 2, iRow, 2)
                    .HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                    .VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                End With
                .Sheets(.ActiveSheetIndex).AddSpanCell(iRow, 2, 1, 2)

                .Sheets(.ActiveSheetIndex).Cells(iRow, 2, iRow, .ActiveSheet.ColumnCount - 1).BackColor = cRPTETOT1

                .ActiveSheet.SetRowHeight(iRow, 16)
                iRow = iRow + 1

                .ActiveSheet.AddRows(iRow, 1)
                Call .ActiveSheet.CopyRange(11, 0, iRow, 0, 1, .ActiveSheet.ColumnCount, False)

                Call STOT_DISPLAY01(iRow, PART_TOTAL)

                Call setData(vS1, colvS1NO, iRow, "", "", False)
                Call setData(vS1, 1, iRow, "   BUYER TOTAL", "", False)
                Call setData(vS1, 4, iRow, "", "", False)

                With .Sheets(.ActiveSheetIndex).Cells(iRow, 1, iRow, 1)
                    .HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                    .VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                End With
                .Sheets(.ActiveSheetIndex).AddSpanCell(iRow, 1, 1, 3)

                .ActiveSheet.SetRowHeight(iRow, 16)
                .Sheets(.ActiveSheetIndex).Cells(iRow, 1, iRow, .ActiveSheet.ColumnCount - 1).BackColor = cRPTETOT3

                iRow = iRow + 1

                .ActiveSheet.AddRows(iRow, 1)
                Call .ActiveSheet.CopyRange(11, 0, iRow, 0, 1, .ActiveSheet.ColumnCount, False)

                ' The grand total is coloured across every column, and its "TOTAL" label in column
                ' 0 spans columns 0–3.
                Call STOT_DISPLAY01(iRow, G_TOTAL)

                .Sheets(.ActiveSheetIndex).Cells(iRow, 0, iRow, .ActiveSheet.ColumnCount - 1).BackColor = cRPTETOT2
                .ActiveSheet.SetRowHeight(iRow, 16)
                Call setData(vS1, colvS1NO, iRow, "   TOTAL", "", False)
                Call setData(vS1, 4, iRow, "", "", False)
                .Sheets(.ActiveSheetIndex).AddSpanCell(iRow, 0, 1, 4)

                ProgressBar1.Visible = False
                PanelP11.Visible = False
                vS1.Enabled = True
                Call SPR_END(vS1)
                .ResumeLayout(True)

            End With

            DATA_SEARCH01 = True

        Catch ex As Exception
            ' MsgLogBox reports the exception, and the progress display and sheet state are
            ' restored as on the early exits.
            MsgLogBox(ex)
            ProgressBar1.Visible = False
            PanelP11.Visible = False
            vS1.Enabled = True
            Call SPR_END(vS1)
            DATA_SEARCH01 = False
        End Try
    End Function
    ''' <summary>
    ''' Writes the four totals of STOT into row j, leaving zero values blank. STOT is typed Object,
    ''' so indexes 0–3 are resolved at run time, and callers pass a four-slot Double array.
    ''' </summary>
    Private Function STOT_DISPLAY01(ByVal j As Long, ByRef STOT As Object) As Boolean
        If STOT(0) <> 0 Then
            Call setData(vS1, colvS1GWGT, j, STOT(0), "", False)
        Else
            Call setData(vS1, colvS1GWGT, j, "", "", False)
        End If

        If STOT(1) <> 0 Then
            Call setData(vS1, colvS1OPRI, j, STOT(1), "", False)
        Else
            Call setData(vS1, colvS1OPRI, j, "", "", False)
        End If

        If STOT(2) <> 0 Then
            Call setData(vS1, colvS1GAMT, j, STOT(2), "", False)
        Else
            Call setData(vS1, colvS1GAMT, j, "", "", False)
        End If

        If STOT(3) <> 0 Then
            Call setData(vS1, colvS1CVAT, j, STOT(3), "", False)
        Else
            Call setData(vS1, colvS1CVAT, j, "", "", False)
        End If
    End Function
    ''' <summary>
    ''' Only sheet index 0 is handled; any other index leaves the current column numbers unchanged.
    ''' </summary>
    Private Sub SET_COLUMN_NO(ByVal xACTNO As Object)

        Select Case xACTNO
            '//전표탭 첫번째
            Case 0
                colvS1NO = 0  '
                colvS1BUYER = 1  '
                colvS1STNO = 2  '
                colvS1FNAME = 3  '
                colvS1CNAME = 4  '
                colvS1GWGT = 5  '
                colvS1OPRI = 6  '
                colvS1GAMT = 7  '
                colvS1CVAT = 8  '

        End Select
    End Sub
    Private Sub HEADER_SETTING()
        '//스타일 전체

        With vS1

            ' The unit caption above the weight column reads (KG) for GUBUN indexes 1 and 2 and
            ' (YD) for all others.
            If objGUBUN.SelectIndex = 1 Or objGUBUN.SelectIndex = 2 Then
                Call setData(vS1, colvS1GWGT, 10, "(KG)", "", False)
            Else
                Call setData(vS1, colvS1GWGT, 10, "(YD)", "", False)
            End If

            Call setData(vS1, 0, 4, "TO : " & objGCODE.Data, "", False)

            ' Unselected combos give Nothing, which concatenates as empty. RTrim then drops the
            ' trailing spaces, so a department alone gives "DEPT" rather than "DEPT  ".
            Dim cust As String = RTrim(CStr(objDEPT.cboText.SelectedItem & " " & objPART.cboText.SelectedItem & " " & objTEAM.cboText.SelectedItem))
            Dim gubun As String
            ' Indexes outside 1–4 leave gubun as Nothing, which adds nothing to the caption in row
            ' 8.
            Select Case objGUBUN.SelectIndex
                Case 1
                    gubun = " - 염색"
                Case 2
                    gubun = " - 염색 가공"
                Case 3
                    gubun = " - 나염"
                Case 4
                    gubun = " - 나염 가공"
            End Select

            Call setData(vS1, 0, 8, " <  " & cust & gubun & " >", "", False)
            If objYEAR.cboText.Text <> "" Then
                ' Columns 8–9 of row 8 are spanned and right-aligned to hold the selected month.
                .ActiveSheet.AddSpanCell(8, 8, 1, 2)
                .ActiveSheet.Cells(8, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
                Call setData(vS1, 8, 8, " <  " & objYEAR.cboText.Text & " >", "", False)
            End If

        End With

    End Sub
    ''' <summary>
    ''' Builds two parallel semicolon-joined strings. Names start with the "all" label; codes start
    ''' empty, and each row then adds ";" and its value. Both strings therefore hold one leading
    ''' entry ahead of the rows, so index n in the name combo and in the code combo refers to the
    ''' same row, which the selection handlers rely on.
    ''' </summary>
    Private Sub KEY_COUNT_DEPT()
        '//공급처 업체구분 콤보박스
        Try
            Dim DR01 As DataRow = Nothing
            DS01 = PrcDS("[SP_HLPTSL154A_SEARCH_1_NEW]", _
                        cn, objGCODE.Code, "", "", "", "", "")
            Dsu01 = DS01.Tables(0).Rows.Count + 1
            Dim CODE As String = ""
            Dim DATA As String = "사업본부 전체"
            objDEPT.Clear()
            objDEPT_CODE.Clear()
            For Each DR01 In DS01.Tables(0).Rows
                DATA = DATA & ";" & DR01("DEPT_NAME")
                CODE = CODE & ";" & DR01("DEPT_CODE")
            Next
            objDEPT.Data = DATA
            objDEPT_CODE.Data = CODE
            objDEPT.cboText.SelectedIndex = 0
            objDEPT_CODE.cboText.SelectedIndex = 0
        Catch ex As Exception
            MsgLogBox(ex)
        End Try
    End Sub
    Private Sub KEY_COUNT_PART()
        '//공급처 업체구분 콤보박스
        Try
            Dim DR01 As DataRow = Nothing
            ' Parts are limited to the customer and to the department code currently selected in
            ' objDEPT_CODE.
            DS01 = PrcDS("[SP_HLPTSL155A_SEARCH_1_NEW]", _
                        cn, objGCODE.Code, objDEPT_CODE.cboText.SelectedItem, "", "", "", "", "")
            Dsu01 = DS01.Tables(0).Rows.Count + 1
            Dim CODE As String = ""
            Dim DATA As String = "사업부 전체"
            objPART.Clear()
            objPART_CODE.Clear()
            For Each DR01 In DS01.Tables(0).Rows
                DATA = DATA & ";" & DR01("PART_NAME")
                CODE = CODE & ";" & DR01("PART_CODE")
            Next
            objPART.Data = DATA
            objPART_CODE.Data = CODE
            objPART.cboText.SelectedIndex = 0
            objPART_CODE.cboText.SelectedIndex = 0
        Catch ex As Exception
            MsgLogBox(ex)
        End Try
    End Sub
    Private Sub KEY_COUNT_TEAM()
        '//공급처 업체구분 콤보박스
        Try
            Dim DR01 As DataRow = Nothing
            ' Teams are limited by customer, department code and part code, so objDEPT_CODE and
            ' objPART_CODE must already be set.
            DS01 = PrcDS("[SP_HLPTSL157A_SEARCH_1_NEW]", _
                        cn, objGCODE.Code, objDEPT_CODE.cboText.SelectedItem, objPART_CODE.cboText.SelectedItem, "", "", "", "", "")
            Dsu01 = DS01.Tables(0).Rows.Count + 1
            Dim CODE As String = ""
            Dim DATA As String = "팀 전체"
            objTEAM.Clear()
            objTEAM_CODE.Clear()
            For Each DR01 In DS01.Tables(0).Rows
                DATA = DATA & ";" & DR01("TEAM_NAME")
                CODE = CODE & ";" & DR01("TEAM_CODE")
            Next
            objTEAM.Data = DATA
            objTEAM_CODE.Data = CODE
            objTEAM.cboText.SelectedIndex = 0
            objTEAM_CODE.cboText.SelectedIndex = 0
        Catch ex As Exception
            MsgLogBox(ex)
        End Try
    End Sub
    Private Sub KEY_COUNT_DEPT1()
        '//공급처 업체구분 콤보박스
        Try
            Dim DR01 As DataRow
            SQL = ""
            ' A fixed query with no user input; names are sorted, and the code string stays
            ' aligned with them as in KEY_COUNT_DEPT.
            SQL = SQL & "SELECT DEPT1 AS TEAM_CODE, DEPT1_NAME AS TEAM_NAME " & vbCrLf
            SQL = SQL & "FROM JWDB_VIET.DBO.BUSEO1                          " & vbCrLf
            SQL = SQL & "ORDER BY TEAM_NAME "
            DS01 = SqlDS(SQL, cn)
            Dim CODE As String = ""
            Dim DATA As String = "전체"
            objDEPT1.Clear()
            objDEPT1_CODE.Clear()
            For Each DR01 In DS01.Tables(0).Rows
                DATA = DATA & ";" & DR01("TEAM_NAME")
                CODE = CODE & ";" & DR01("TEAM_CODE")
            Next
            objDEPT1.Data = DATA
            objDEPT1_CODE.Data = CODE
            objDEPT1.cboText.SelectedIndex = 0
            objDEPT1_CODE.cboText.SelectedIndex = 0
        Catch ex As Exception
            MsgLogBox(ex)
        End Try

    End Sub
    Private Sub KEY_COUNT_DEPT2()
        '//공급처 업체구분 콤보박스
        Try
            Dim DR01 As DataRow
            SQL = ""
            SQL = SQL & "SELECT DEPT2 AS TEAM_CODE, DEPT2_NAME AS TEAM_NAME         " & vbCrLf
            SQL = SQL & "FROM JWDB_VIET.DBO.BUSEO2                                  " & vbCrLf
            ' The selected DEPT1 code is placed inside a quoted SQL literal with each single quote
            ' doubled.
            SQL = SQL & "WHERE DEPT1 = '" & Replace(CStr(objDEPT1_CODE.cboText.SelectedItem), "'", "''") & "' " & vbCrLf
            SQL = SQL & "ORDER BY TEAM_NAME "
            DS01 = SqlDS(SQL, cn)
            Dim CODE As String = ""
            Dim DATA As String = "전체"
            objDEPT2.Clear()
            objDEPT2_CODE.Clear()
            For Each DR01 In DS01.Tables(0).Rows
                DATA = DATA & ";" & DR01("TEAM_NAME")
                CODE = CODE & ";" & DR01("TEAM_CODE")
            Next
            objDEPT2.Data = DATA
            objDEPT2_CODE.Data = CODE
            objDEPT2.cboText.SelectedIndex = 0
            objDEPT2_CODE.cboText.SelectedIndex = 0
        Catch ex As Exception
            MsgLogBox(ex)
        End Try

    End Sub
    Public Overrides Sub tlbMain_Click(ByVal btn As System.Windows.Forms.ToolStripSplitButton)
        With vS1
            ' Only tsbMain5 does work here: it applies the print settings and then prints the
            ' active sheet.
            Dim iRow As Integer = vS1.ActiveSheet.ActiveRow.Index
            If btn.Equals(tsbMain1) = True Then
                Try
                Catch ex As Exception
                    MsgLogBox(ex)
                End Try
            End If
            If btn.Equals(tsbMain2) = True Then
                Try

                Catch ex As Exception
                    MsgLogBox(ex)
                End Try
            End If
            If btn.Equals(tsbMain3) = True Then
                Try

                Catch ex As Exception
                    MsgLogBox(ex)
                End Try
            End If
            If btn.Equals(tsbMain5) = True Then
                ' PrintSheet uses the sheet's PrintInfo, so the settings must be applied first. If
                ' the report lookup fails, the sheet prints with whatever PrintInfo it already
                ' had.
                Call form_print_setting_VS1()
                vS1.PrintSheet(vS1.ActiveSheetIndex)
            End If
        End With
    End Sub
    Public Overrides Sub cmsMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub OpenSpreadFile(filename As String)

        Try
            ' Loads the sheet layout, including template row 11 and the header rows; a failure is
            ' shown as a message and FORM_INIT goes on.
            vS1.Open(filename)

        Catch ex As Exception
            Call MsgBoxEx(ex.Message, MsgBoxStyle.OkOnly, Nothing, Nothing, Nothing, "", "", "")
        End Try

    End Sub
#Region "인쇄 Spread Sheeet"
    Private Sub form_print_setting_VS1()

        Try
            ' SEARCH_REPORT looks up the row for this report name; the margins, repeat end row,
            ' orientation and centering below are read from D_REPORT only after it succeeds.
            If SEARCH_REPORT(True, " WHERE REPORT_NAME = '" & xREPORT_NAME & "' ") = False Then
                Exit Sub
            End If

            Dim sm As New FarPoint.Win.Spread.SmartPrintRulesCollection
            ' Smart printing scales from 100% down to 10% in 1% steps and also tries best-fit
            ' columns and landscape. Together with one page wide and up to 100 pages tall, this
            ' fits the report to the page width.
            sm.Add(New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.None, 1.0F, 0.1F, 0.01F))
            sm.Add(New FarPoint.Win.Spread.BestFitColumnRule(FarPoint.Win.Spread.ResetOption.None))
            sm.Add(New FarPoint.Win.Spread.LandscapeRule(FarPoint.Win.Spread.ResetOption.None))


            With pi
                .SmartPrintRules = sm
                .ZoomFactor = 1.0
                .FirstPageNumber = 1
                .PrintType = FarPoint.Win.Spread.PrintType.All
                .PageOrder = FarPoint.Win.Spread.PrintPageOrder.Auto
                .BestFitCols = False
                .BestFitRows = False
                .PageStart = -1
                .PageEnd = -1
                .Preview = True
                .ShowBorder = False
                .ShowGrid = False
                .ShowColor = True
                .ShowShadows = True

                .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Default
                .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Default

                .ShowColumnFooter = FarPoint.Win.Spread.PrintHeader.Hide
                .ShowColumnFooterEachPage = True
                .ShowTitle = FarPoint.Win.Spread.PrintTitle.Hide
                .ShowSubtitle = FarPoint.Win.Spread.PrintTitle.Hide
                .ShowPrintDialog = False
                .UseMax = True
                .Opacity = 255
                .PrintNotes = FarPoint.Win.Spread.PrintNotes.Hide
                .PrintShapes = True
                .RepeatColStart = -1
                .RepeatColEnd = -1


                ' Rows 0 through D_REPORT.REPEATROWEND repeat at the top of every printed page.
                .RepeatRowStart = 0

                .SmartPrintPagesTall = 100
                .SmartPrintPagesWide = 1


                .HeaderHeight = -1
                .FooterHeight = -1
                .PrintToPdf = False
                .PdfWriteMode = FarPoint.Win.Spread.PdfWriteMode.Default
                .PdfWriteTo = FarPoint.Win.Spread.PdfWriteTo.Default

                .Margin.Top = D_REPORT.MARGIN_TOP
                .Margin.Bottom = D_REPORT.MARGIN_BOTTON
                .RepeatRowEnd = D_REPORT.REPEATROWEND  '//프린트 반복 행 설정 종
                .Orientation = D_REPORT.ORIENTATION
                .Centering = D_REPORT.CENTERING

                ' This overrides the earlier False, so the print dialog is shown, and Preview
                ' above also applies.
                .ShowPrintDialog = True

            End With

            vS1.Sheets(vS1.ActiveSheetIndex).PrintInfo = pi


        Catch ex As Exception
            MsgLogBox(ex)
        End Try


    End Sub
#End Region
    Private Sub objGCODE_txtTextLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles objGCODE.txtTextLostFocus
        ' Leaving the customer code reloads the department lists, since those depend on
        ' objGCODE.Code.
        Call KEY_COUNT_DEPT()
    End Sub
    Private Sub objDEPT_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objDEPT.cboTextSelectedIndexChanged
        ' Index 0 is the "all" entry: the code combo is reset and the part and team lists are
        ' cleared. Any other index is copied to the code combo before KEY_COUNT_PART runs, because
        ' that routine reads the department code from objDEPT_CODE.
        If objDEPT.cboText.SelectedIndex = 0 Then
            If objDEPT_CODE.cboText.SelectedIndex > 0 Then
                objDEPT_CODE.cboText.SelectedIndex = 0
            End If
            objPART.Clear()
            objTEAM.Clear()
        Else
            objDEPT_CODE.cboText.SelectedIndex = objDEPT.cboText.SelectedIndex
            Call KEY_COUNT_PART()
        End If
    End Sub
    Private Sub objPART_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objPART.cboTextSelectedIndexChanged
        ' Same pattern one level down: "all" clears the teams, and a specific part sets the code
        ' index before KEY_COUNT_TEAM reads it.
        If objPART.cboText.SelectedIndex = 0 Then
            If objPART_CODE.cboText.SelectedIndex > 0 Then
                objPART_CODE.cboText.SelectedIndex = 0
            End If
            objTEAM.Clear()
        Else
            objPART_CODE.cboText.SelectedIndex = objPART.cboText.SelectedIndex
            Call KEY_COUNT_TEAM()
        End If
    End Sub
    Private Sub objTEAM_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objTEAM.cboTextSelectedIndexChanged
        ' Only keeps the team code combo on the same index as the team name combo; there is no
        ' lower level to reload.
        If objTEAM.cboText.SelectedIndex = 0 Then
            If objTEAM_CODE.cboText.SelectedIndex > 0 Then
                objTEAM_CODE.cboText.SelectedIndex = 0
            End If
        Else
            objTEAM_CODE.cboText.SelectedIndex = objTEAM.cboText.SelectedIndex
        End If
    End Sub
    Private Sub objDEPT1_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objDEPT1.cboTextSelectedIndexChanged
        ' "All" clears DEPT2; otherwise the DEPT1 code index is set first, because KEY_COUNT_DEPT2
        ' builds its WHERE clause from the selected code.
        If objDEPT1.cboText.SelectedIndex = 0 Then
            If objDEPT1_CODE.cboText.SelectedIndex > 0 Then
                objDEPT1_CODE.cboText.SelectedIndex = 0
            End If
            objDEPT2.Clear()
        Else
            objDEPT1_CODE.cboText.SelectedIndex = objDEPT1.cboText.SelectedIndex
            Call KEY_COUNT_DEPT2()
        End If
    End Sub
    Private Sub vS1_ActiveSheetChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vS1.ActiveSheetChanged
    End Sub
    Private Sub objRGCD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles objRGCD.SelectedIndexChanged
        ' Choosing a code reruns the full search with it as the filter. Because the text is no
        ' longer "전체", DATA_SEARCH01 neither trims nor extends the list, so the codes collected
        ' earlier stay available.
        SET_COLUMN_NO(vS1.ActiveSheetIndex)
        Call HEADER_SETTING()
        With vS1.ActiveSheet
            .ClearRange(11, 0, 1, .ColumnCount, True)
            .ClearRange(12, 0, .RowCount, .ColumnCount, False)
            .RowCount = 12
        End With
        Call DATA_SEARCH01()
    End Sub
End Class
