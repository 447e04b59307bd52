' Fills a multi-sheet spread report with rows from a stored procedure chosen by the active sheet,
' gives it a title, and prints it. On load the sheet layout is opened from the REPORT_XML folder
' and cut back to its header rows plus one template row at pROW; then the date range and header
' are set. A search validates the style and resets the sheet the same way. DATA_SEARCH01 then
' fills rows by copying the template row's formatting, colours the total rows and rewrites the
' header with names from the first result row. The company, department, part and team selectors
' cascade, each reloading the next list through a procedure into the shared M_L_VAR.DS01, the same
' dataset the search uses.
Imports FarPoint.Win.Spread
Imports FarPoint.Win
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.CellType

Public Class P_REPORT_FORMAT

#Region "전역변수선언"
    ''' <summary>
    ''' Row count of the last non-empty result plus one; above 10000 it turns on the extra progress
    ''' display.
    ''' </summary>
    Private Dsu01 As Integer                'DS01 ROW 수
    ''' <summary>
    ''' Print settings kept for the form's lifetime, rebuilt by form_print_setting_VS1 and attached
    ''' to the active sheet before each print.
    ''' </summary>
    Private pi As New PrintInfo
#End Region

#Region "로컬변수선언"
    ''' <summary>
    ''' Name of the layout file (without ".xml") under REPORT_XML, and the key looked up in the
    ''' saved report settings when printing; Load fills in a default while it is still empty.
    ''' </summary>
    Protected xREPORT_NAME As String = "" '파일명
    ''' <summary>
    ''' A report that inherits this form names its procedure here; empty, the procedure follows the
    ''' sheet as below.
    ''' </summary>
    Protected xPROCEDURE As String = ""
    ''' <summary>
    ''' pROW is the zero-based template row where data starts, so rows 0 to 7 stay as header (left
    ''' header in rows 0–4 of column 0, title at row 3, column 3); rHEIGHT is the height given to
    ''' every data row.
    ''' </summary>
    Private pROW = 8 : Private rHEIGHT = 15
    ''' <summary>
    ''' One shared shrink-to-fit text type, set on every data cell and on the title cell.
    ''' </summary>
    Private TextCellType1 As New FarPoint.Win.Spread.CellType.TextCellType
    ''' <summary>
    ''' Filled from TITLE_1, TITLE_2 and TITLE_3 of the first result row and shown in left header
    ''' rows 0, 1 and 2; reset to empty when a search returns no rows.
    ''' </summary>
    Private xGNAME As String = "" : Private xGNAME2 As String = "" : Private xODNO As String = ""
    ''' <summary>
    ''' These three go unchanged as the last three procedure arguments; because they are Protected,
    ''' an inheriting report can set them.
    ''' </summary>
    Protected xR_SEL As String = "GJ"
    Protected xSEL As String = "C"
    Protected xRGCD_CODE As String = "ALL"
    ''' <summary>
    ''' Inserted between the style and each sheet's suffix in the title, unless xREPORT_TITLE is
    ''' set.
    ''' </summary>
    Private title As String = "★" & "공정"
    ''' <summary>
    ''' A report that inherits this form names itself here for the header; empty, each sheet takes
    ''' the process cover's title below.
    ''' </summary>
    Protected xREPORT_TITLE As String = ""
    Private dsT As DataTable
#End Region

#Region "FORM_LOAD"
    ''' <summary>
    ''' Order matters here: the report name is defaulted before FORM_INIT builds the file path from
    ''' it, and the layout is opened before DATA_INIT writes the header, since opening the file
    ''' would replace any cells written earlier.
    ''' </summary>
    Private Sub P_REPORT_FORMAT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.xREPORT_NAME = "" Then Me.xREPORT_NAME = "공정커버지" '파일명

        Me.Text = Me.Text & Space(1) & "[" & Me.Name & "]"              'Text 변경(뒤)
        FORM_INIT()
        DATA_INIT()
    End Sub
#End Region

#Region "폼 초기화 함수"
    Private Sub FORM_INIT()

        '//PERM에 따라 TOOL_BOX 설정
        Call M_L_CTRL.TLS_SET(tlsMain, New Boolean() {True, True, True, True, True}, New Boolean() {False, False, False, False, True}, Nothing)

        '//VS1.VS2 PANEL CONTROL
        Call Me.grpCondHide(vS1)

        '그룹박스 안보이게
        Me.grpCond.Visible = False

        ' The first category box starts checked, so the first title begins with "본작업" and its flag
        ' is sent as "1".
        Me.objBSEL(0) = True

        'LOAD SPREAD FILE1
        Dim xFILE As String = ""
        ' Without the folder no layout is opened, and the sheet keeps its designed rows.
        If System.IO.Directory.Exists(Application.StartupPath & "\REPORT_XML\") = True Then
            xFILE = Application.StartupPath & "\REPORT_XML\" & Me.xREPORT_NAME
            If xFILE = "" Then
                MsgBox("레포트가 없습니다.  확인 바랍니다.")
                Exit Sub
            End If

            xFILE = xFILE & ".xml"
            ' OpenSpreadFile shows open errors instead of throwing them, so the trimming below
            ' still runs on whatever sheet is active.
            OpenSpreadFile(xFILE) 'LOAD SPREAD FILE

            ' Clearing the template row with data-only True keeps its formatting for DATA_SEARCH01
            ' to copy. Everything below is cleared along with its formatting and then cut off; for
            ' example, pROW 8 leaves RowCount 9 (rows 0–8).
            Me.vS1.ActiveSheet.ClearRange(Me.pROW, 0, 1, Me.vS1.ActiveSheet.ColumnCount, True)
            Me.vS1.ActiveSheet.ClearRange(Me.pROW + 1, 0, Me.vS1.ActiveSheet.RowCount, Me.vS1.ActiveSheet.ColumnCount, False)
            Me.vS1.ActiveSheet.RowCount = Me.pROW + 1
        End If

    End Sub
#End Region

#Region "DATA_INIT VOID"
    Private Sub DATA_INIT()

        ' The range runs from one month before the date in M_L_VAR.Pub.DAT up to that date;
        ' DateAdd clamps month ends, so 31 March gives a start of 28 or 29 February.
        Me.objDATE.SDATE = DateAdd(DateInterval.Month, -1, M_G_CONV.STR2DATE(M_L_VAR.Pub.DAT, ""))
        Me.objDATE.EDATE = M_G_CONV.STR2DATE(M_L_VAR.Pub.DAT, "")
        Call HEADER_SETTING()

    End Sub
#End Region

#Region "조회버튼 클릭"
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Validation comes first, so a rejected search leaves the previous result on screen.
        If DATA_CHECK() = False Then Exit Sub

        ' The same reset as FORM_INIT, back to header rows plus an empty but formatted template
        ' row before the refill.
        Me.vS1.ActiveSheet.ClearRange(Me.pROW, 0, 1, Me.vS1.ActiveSheet.ColumnCount, True)
        Me.vS1.ActiveSheet.ClearRange(Me.pROW + 1, 0, Me.vS1.ActiveSheet.RowCount, Me.vS1.ActiveSheet.ColumnCount, False)
        Me.vS1.ActiveSheet.RowCount = Me.pROW + 1

        Call DATA_SEARCH01()

    End Sub
#End Region

#Region "OBJbtn_btnTitleClick VOID"
    ''' <summary>
    ''' One handler serves three lookup buttons, told apart by comparing sender with each button.
    ''' </summary>
    Private Sub OBJbtn_btnTitleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objSTYLE.btnTitleClick, objGCODE.btnTitleClick, objGCODE2.btnTitleClick
        If sender.Equals(Me.objSTYLE.btnTitle) = True Then
            Call M_L_CODE.OBJ_STYLE(Me.objSTYLE, "")
        End If


        If sender.Equals(Me.objGCODE.btnTitle) = True Then
            ' Only a confirmed company code unbinds the three dependent lists and reloads
            ' departments, so the part and team lists never keep entries from the previous code;
            ' objGCODE2 has no dependent lists.
            If M_L_CODE.OBJ_GCODE(Me.objGCODE, Keys.F1, "A") = True Then
                Me.objDEPT.cboText.DataSource = Nothing
                Me.objPART.cboText.DataSource = Nothing
                Me.objTEAM.cboText.DataSource = Nothing
                Call KEY_COUNT_DEPT()
            End If
        End If
        If sender.Equals(Me.objGCODE2.btnTitle) = True Then
            Call M_L_CODE.OBJ_GCODE(Me.objGCODE2, Keys.F1, "A")
        End If
    End Sub
#End Region

#Region "objDEPT_cboTextSelectedIndexChanged VOID"
    Private Sub objDEPT_cboTextSelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objDEPT.cboTextSelectedIndexChanged
        ' Index 0 is the inserted "---" all row, which the ascending code sort places first;
        ' choosing it drops the lower levels instead of loading them.
        If Me.objDEPT.cboText.SelectedIndex = 0 Then
            Me.objPART.cboText.DataSource = Nothing
            Me.objTEAM.cboText.DataSource = Nothing
        Else
            Call KEY_COUNT_PART()
        End If
    End Sub
#End Region

#Region "objPART_cboTextSelectedIndexChanged VOID"
    Private Sub objPART_cboTextSelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles objPART.cboTextSelectedIndexChanged
        ' The same rule one level down: the all-parts row clears the team list, and any other part
        ' reloads the teams.
        If Me.objPART.cboText.SelectedIndex = 0 Then
            Me.objTEAM.cboText.DataSource = Nothing
        Else
            Call KEY_COUNT_TEAM()
        End If
    End Sub
#End Region

#Region "VS1 CLICK"
    Private Sub vS1_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs)
        If sender.Equals(vS1) = True Then       'VS1이면
            If e.Button = Windows.Forms.MouseButtons.Right Then

            End If
        End If
    End Sub
#End Region

#Region "VS1.ENTER, VS2.ENTER VOID"
    Private Sub vS1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        '겟,린포커스 오류 때문에 INSERT 추가..
        Dim SRowIndex As Integer = VS1.ActiveSheet.ActiveRow.Index
        ' While the spread has focus the third and fifth flags of the second array are set;
        ' LostFocus puts back the fifth flag only.
        Call M_L_CTRL.TLS_SET(Me.tlsMain, Nothing, New Boolean() {False, False, True, False, True}, Nothing)
    End Sub
#End Region

#Region "VS1.ENTER, VS2.ENTER VOID"
    Private Sub vS1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Call M_L_CTRL.TLS_SET(Me.tlsMain, Nothing, New Boolean() {False, False, False, False, True}, Nothing)
    End Sub
#End Region

#Region "SPREAD CLEAR"
    ''' <summary>
    ''' Each sheet has its own title suffix, so a sheet change clears the condition group and
    ''' rewrites the header for the new sheet.
    ''' </summary>
    Private Sub vS1_ActiveSheetChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vS1.ActiveSheetChanged

        Call M_L_CTRL.CTR_CLEAR(Me.grpCond)

        Call HEADER_SETTING()

    End Sub
#End Region

#Region "DATA_SEARCH01 FUNCTION"
    ''' <summary>
    ''' Returns True when rows were loaded and drawn, and False when there are no rows or any error
    ''' occurs. Row kinds come from the SEL column, cell values from the CELL_1 column onward, and
    ''' header names from the first row.
    ''' </summary>
    Private Function DATA_SEARCH01() As Boolean

        Try

            Dim mROW, i As Integer 'SPREAD ROW     
            Dim DR01 As DataRow
            Dim S_ROW As Integer = Me.pROW
            Dim xSPRW As String = "0"
            Dim xSPRW1 As String = "0"
            Dim xSPRW2 As String = "0"
            Dim xPROCEDURE_NAME As String = ""
            Dim CI As Integer

            DR01 = Nothing : mROW = 0
            mROW = S_ROW
            Me.vS1.Enabled = False
            Me.ProgressBar1.Visible = True
            Me.PanelP11.Visible = True

            Me.TextCellType1.ShrinkToFit = True  '유동적인 넓이


            '//2008.09.29 ADD
            If objBSEL(0) = True Then
                xSPRW1 = "1"
            Else
                xSPRW1 = "0"
            End If

            If objBSEL(1) = True Then
                xSPRW = "1"
            Else
                xSPRW = "0"
            End If

            If objBSEL(2) = True Then
                xSPRW2 = "1"
            Else
                xSPRW2 = "0"
            End If

            ' Sheets 0 to 7 each have their own procedure; any other index leaves the name empty
            ' unless xPROCEDURE is set.
            Select Case Me.vS1.ActiveSheetIndex

                Case 0      '오더 작지현황
                    xPROCEDURE_NAME = "USP_PRT_ORDER_GONG"
                Case 1      'IN(입고)
                    xPROCEDURE_NAME = "USP_PRT_INPUT_GONG"
                Case 2      'IP(투입)
                    xPROCEDURE_NAME = "USP_PRT_PRODUCT_INPUT_GONG"
                Case 3      'PT(생산)
                    xPROCEDURE_NAME = "USP_PRT_PRODUCT_GONG"
                Case 4      'IS(검사)
                    xPROCEDURE_NAME = "USP_PRT_INSPECTION_GONG"
                Case 5      'OT(출고현황)
                    xPROCEDURE_NAME = "USP_PRT_OUTPUT_GONG"
                Case 6      'JG(재고)
                    xPROCEDURE_NAME = "USP_PRT_STOCK_GONG"
                Case 7      '종합현황
                    xPROCEDURE_NAME = "USP_PRT_TOTAL_GONG"
            End Select
            If Me.xPROCEDURE <> "" Then xPROCEDURE_NAME = Me.xPROCEDURE

            Me.Cursor = Cursors.WaitCursor

            ' Arguments are positional and must match the procedure's parameter order. Only the
            ' department value has its "---" all marker stripped to empty; part and team values
            ' are sent as selected. The result replaces the shared DS01, which the selector
            ' loaders also overwrite.
            M_L_VAR.DS01 = M_G_DB.PrcDS(xPROCEDURE_NAME, M_L_VAR.cn, objWCHK.SelectIndex, xSPRW1, xSPRW, xSPRW2, objJBGU.SelectIndex, objSJGU.SelectIndex, objGCODE.Code, objGCODE2.Code, Replace(CType(Me.objDEPT.cboText.SelectedValue, String), "---", ""), Me.objPART.cboText.SelectedValue, Me.objTEAM.cboText.SelectedValue, Me.objSTYLE.Data, M_G_CONV.DATE2STR(Me.objDATE.SDATE), M_G_CONV.DATE2STR(Me.objDATE.EDATE), xR_SEL, xSEL, xRGCD_CODE)

            Me.Cursor = Cursors.Arrow

            ' With no rows the title names are emptied and the header is redrawn, so it shows no
            ' names from an earlier search.
            If M_L_VAR.DS01.Tables(0).Rows.Count = 0 Then
                Me.ProgressBar1.Visible = False
                Me.PanelP11.Visible = False
                Call M_SPREAD.SPR_END(Me.vS1)
                Call M_CTR.MsgBoxEx("[조건]을 만족하는 [자료]가 없습니다.", MsgBoxStyle.OkOnly, Nothing, Nothing, Nothing, "", "", "")

                Me.xGNAME = ""
                Me.xGNAME2 = ""
                Me.xODNO = ""

                Call HEADER_SETTING()
                Return False

            Else
                ' Example: 12000 rows give Dsu01 12001, which turns on PRG_SET below; 500 rows do
                ' not.
                Dsu01 = M_L_VAR.DS01.Tables(0).Rows.Count + 1
            End If

            Me.vS1.Enabled = True   '쓰는 콘트롤

            ' Hiding the spread and suspending layout during the row-by-row fill avoids a repaint
            ' per cell; both are restored after the fill.
            Me.vS1.Visible = False
            Me.vS1.SuspendLayout()
            If Me.Dsu01 > 10000 Then
                Call M_L_CTRL.PRG_SET(Me.prg, Me, Me.Dsu01)
            End If
            ' The value set below tracks mROW + 1, which starts at pROW + 1; the guard stops
            ' updating once mROW reaches Maximum. For example, 20 rows give Maximum 21, and
            ' updates stop after mROW 20.
            Me.ProgressBar1.Maximum = M_L_VAR.DS01.Tables(0).Rows.Count + 1

            '한줄더
            mROW = S_ROW

            ' Column 0 merges equal neighbours always; columns 1–3 use Restricted, which merges
            ' only where the column to the left is merged too, so groups nest under column 0.
            Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).SetColumnMerge(0, MergePolicy.Always)
            Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).SetColumnMerge(1, MergePolicy.Restricted)
            Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).SetColumnMerge(2, MergePolicy.Restricted)
            Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).SetColumnMerge(3, MergePolicy.Restricted)

            Me.xGNAME = M_L_VAR.DS01.Tables(0).Rows(0).Item("TITLE_1")
            Me.xGNAME2 = M_L_VAR.DS01.Tables(0).Rows(0).Item("TITLE_2")
            Me.xODNO = M_L_VAR.DS01.Tables(0).Rows(0).Item("TITLE_3")
            ' Sheet column i reads result column CI + i, so the CELL_ columns must be consecutive
            ' and at least as many as the sheet's columns. For example, CELL_1 at index 5 with 10
            ' sheet columns reads result columns 5 to 14. Any exception here ends in the Catch
            ' below.
            CI = M_L_VAR.DS01.Tables(0).Columns.IndexOf("CELL_1") '칼럼 수
            mROW = S_ROW
            For Each DR01 In M_L_VAR.DS01.Tables(0).Rows
                Call M_L_CTRL.PRG_VALUE(Me.prg, mROW + 1) 'PROGRESS 퍼센트 표시

                If Me.ProgressBar1.Maximum > mROW Then
                    Me.ProgressBar1.Value = mROW + 1
                End If

                ' The first record goes into the template row itself. Each later record inserts a
                ' row, copies the template row's data and formatting, then clears the data so only
                ' the formatting remains.
                If mROW > S_ROW Then
                    Me.vS1.ActiveSheet.AddRows(mROW, 1)
                    Me.vS1.ActiveSheet.SetRowHeight(mROW, Me.rHEIGHT)
                    Me.vS1.ActiveSheet.CopyRange(S_ROW, 0, mROW, 0, 1, Me.vS1.ActiveSheet.ColumnCount, False) '복사
                    Me.vS1.ActiveSheet.ClearRange(mROW, 0, 1, Me.vS1.ActiveSheet.ColumnCount, True) '초기화
                End If

                For i = 0 To Me.vS1.ActiveSheet.ColumnCount - 1
                    Call M_SPREAD.setData(Me.vS1, i, mROW, DR01(CI + i), "", False)
                    Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(mROW, i).CellType = Me.TextCellType1
                    ' The stored value is read back and tested, so negative numbers show red and
                    ' other numbers black; text keeps its colour.
                    If IsNumeric(M_SPREAD.getData(Me.vS1, i, mROW)) = True Then
                        '마이나스 컬럼은 빨간색으로 표시 [2012.08.03]
                        If M_SPREAD.getData(Me.vS1, i, mROW) < 0 Then
                            Me.vS1.ActiveSheet.Cells(mROW, i).ForeColor = Color.Red
                        Else
                            Me.vS1.ActiveSheet.Cells(mROW, i).ForeColor = Color.Black
                        End If
                    End If
                Next i                          'FOR문 추가... 사이즈 변경

                ' SEL "2" colours the row from column 2 on and labels column 2; "3", "D", "M" and
                ' "Y" colour the whole row and label column 1. Their column 0 blanks differ in
                ' length (one to four spaces), so with column 0 always merging, adjacent total
                ' rows of different kinds stay separate cells.
                If DR01("SEL") = "2" Then '소계
                    Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(mROW, 2, mROW, Me.vS1.ActiveSheet.ColumnCount - 1).BackColor = M_CTR.cRPTETOT1
                    Call M_SPREAD.setData(Me.vS1, 2, mROW, "소 계", "", False)
                ElseIf DR01("SEL") = "3" Then '합계
                    Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(mROW, 0, mROW, Me.vS1.ActiveSheet.ColumnCount - 1).BackColor = M_CTR.cRPTETOT2
                    Call M_SPREAD.setData(Me.vS1, 0, mROW, " ", "", False)
                    Call M_SPREAD.setData(Me.vS1, 1, mROW, "합 계", "", False)
                ElseIf DR01("SEL") = "D" Then '일계
                    Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(mROW, 0, mROW, Me.vS1.ActiveSheet.ColumnCount - 1).BackColor = M_CTR.cRPTETOT3
                    Call M_SPREAD.setData(Me.vS1, 0, mROW, "  ", "", False)
                    Call M_SPREAD.setData(Me.vS1, 1, mROW, "일 계", "", False)
                ElseIf DR01("SEL") = "M" Then '월계
                    Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(mROW, 0, mROW, Me.vS1.ActiveSheet.ColumnCount - 1).BackColor = M_CTR.cRPTETOT3
                    Call M_SPREAD.setData(Me.vS1, 0, mROW, "   ", "", False)
                    Call M_SPREAD.setData(Me.vS1, 1, mROW, "월 계", "", False)
                ElseIf DR01("SEL") = "Y" Then '년계
                    Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(mROW, 0, mROW, Me.vS1.ActiveSheet.ColumnCount - 1).BackColor = M_CTR.cRPTETOT3
                    Call M_SPREAD.setData(Me.vS1, 0, mROW, "    ", "", False)
                    Call M_SPREAD.setData(Me.vS1, 1, mROW, "년 계", "", False)
                End If
                mROW = mROW + 1 'ROW 증가
            Next

            ' mROW is now one past the last filled row; the loop sets heights on the template row
            ' and the added rows.
            For i = S_ROW To mROW
                Me.vS1.ActiveSheet.SetRowHeight(i, Me.rHEIGHT)
            Next

            ' Redrawn after the fill so the left header shows the title names just read.
            Call HEADER_SETTING()       'SHEET별 제목 셋팅...

            Me.ProgressBar1.Visible = False
            Me.PanelP11.Visible = False
            Me.vS1.ResumeLayout(True)


            Me.vS1.Enabled = True   '쓰는 콘트롤
            Me.vS1.Visible = True

            Call M_SPREAD.SPR_END(Me.vS1)

            Return True
        Catch ex As Exception
            Call M_CTR.MsgLogBox(ex)
            Me.Cursor = Cursors.Arrow
            Me.ProgressBar1.Visible = False
            Me.PanelP11.Visible = False
            Me.vS1.Enabled = True
            Me.vS1.Visible = True
            Call M_SPREAD.SPR_END(Me.vS1)
            Return False
        End Try
    End Function
#End Region

#Region "HEADER_SETTING VOID"
    ''' <summary>
    ''' FLAG 0, the only value any call here passes, rewrites the left header and the title; other
    ''' values only restyle the title cell. An empty xTITLE takes the style that was entered.
    ''' </summary>
    Private Sub HEADER_SETTING(Optional ByVal xTITLE As String = "", Optional ByVal FLAG As Integer = 0)

        Dim RowIDX As Integer = 0 'Row Index(0부터 시작)
        Dim ColIDX As Integer = 0 'Col Index(0부터 시작)
        Dim cNUM As Integer = 0 : Dim xBSEL As String = "" : Dim xJBGU As String = ""

        Me.TextCellType1.ShrinkToFit = True  '유동적인 넓이

        '//시트별 확인
        Select Case Me.vS1.ActiveSheetIndex
            ' All eight sheets put the title at row 3, column 3; any other index would leave it at
            ' row 0, column 0.
            Case 0, 1, 2, 3, 4, 5, 6, 7     'OD, IN, IP, PT
                RowIDX = 3
                ColIDX = 3

        End Select

        '0 : 전체 | 1 : 입력전 | 2 : 입력후
        If FLAG = 0 Then

            '왼쪽 header
            Call LEFT_HEADER_SET()

            Call M_L_CTRL.CTR_ENABLE(Me.pnlTop, True, True)

            If xTITLE = "" Then xTITLE = Me.objSTYLE.Data

            If objBSEL(0) = True Then
                xBSEL = xBSEL & "본작업"
                cNUM = cNUM + 1
            End If

            If objBSEL(1) = True Then
                xBSEL = xBSEL & ".샘플"
                cNUM = cNUM + 1
            End If

            If objBSEL(2) = True Then
                xBSEL = xBSEL & ".반품"
                cNUM = cNUM + 1
            End If

            ' Worked cases: box 0 alone gives "본작업"; box 1 alone gives ".샘플", stripped to "샘플";
            ' boxes 0 and 2 give "본작업.반품"; boxes 1 and 2 give ".샘플.반품", replaced by "샘플.반품"; all
            ' three give "본작업.샘플.반품"; none gives an empty prefix.
            If cNUM = 1 Then
                xBSEL = Replace(xBSEL, ".", "")
            End If

            If cNUM = 2 And objBSEL(1) = True And objBSEL(2) = True Then
                xBSEL = "샘플.반품"
            End If

            ' The selector index is passed shifted down by one into the ";"-separated list lookup.
            xJBGU = GET_SPLIT(My.rs.Sel.rsS_JBGU, Me.objJBGU.SelectIndex - 1, ";")

            Select Case Me.vS1.ActiveSheetIndex

                Case 0      '오더 작지현황
                    ' Example result: "본작업 <category> S/# <style> ★공정 오더 작지 현황".
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 오더 작지 현황", "", False)
                Case 1      'IN(입고)
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 입고 현황", "", False)
                Case 2      'IP(투입)
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 투입 현황", "", False)
                Case 3      'PT(생산)
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 생산 현황", "", False)
                Case 4      'IS(검사)
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 검사 현황", "", False)
                Case 5      'OT(출고)
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 출고 현황", "", False)
                Case 6      'JG(재고)
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 재고 현황", "", False)
                Case 7      '종합현황
                    Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & title & " 종합 현황", "", False)
            End Select
            ' A report title set by an inheriting form replaces the process title and sheet suffix
            ' that were just written.
            If Me.xREPORT_TITLE <> "" Then Call M_SPREAD.setData(Me.vS1, ColIDX, RowIDX, xBSEL & Space(1) & xJBGU & " S/# " & xTITLE & Space(1) & Me.xREPORT_TITLE, "", False)

        End If
        ' Styled whatever FLAG is: shared text type, centred, bottom-aligned, 12-point bold
        ' underlined.
        Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(RowIDX, ColIDX).CellType = Me.TextCellType1
        With Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).Cells(RowIDX, ColIDX) '첫번째줄
            .HorizontalAlignment = CellHorizontalAlignment.Center
            .VerticalAlignment = CellVerticalAlignment.Bottom
            .Font = New Font("굴림", 12, FontStyle.Bold Or FontStyle.Underline)
        End With

    End Sub
#End Region

#Region "LEFT_HEADER_SET VOID"
    ''' <summary>
    ''' Writes five lines into column 0, rows 0–4; the names come from the last search, so before
    ''' any search they are empty.
    ''' </summary>
    Private Sub LEFT_HEADER_SET()

        Dim xJBGU As String = ""
        ' The header's work-basis line uses the objSJGU selection, while the title in
        ' HEADER_SETTING uses objJBGU.
        xJBGU = GET_SPLIT(My.rs.Sel.rsS_SJGU, Me.objSJGU.SelectIndex - 1, ";")

        Call M_SPREAD.setData(Me.vS1, 0, 0, "사업장: 베트남 (주)velsarix" & "  업체: " & Me.xGNAME, "", False)
        Call M_SPREAD.setData(Me.vS1, 0, 1, "기준일: " & M_G_CONV.STR2DATE(Me.objDATE.EDATE, "") & "  VENDOR: " & Me.xGNAME2, "", False)
        Call M_SPREAD.setData(Me.vS1, 0, 2, "작업기준: " & xJBGU & "  ORDER.NO: " & Me.xODNO, "", False)
        ' The date comes from M_L_VAR.Pub.DAT, but the time comes from the local clock, in 12-hour
        ' form with the AM/PM designator.
        Call M_SPREAD.setData(Me.vS1, 0, 3, "출력일시: " & M_G_CONV.STR2DATE(M_L_VAR.Pub.DAT, "") & Space(1) & Date.Now.ToString("tt hh:mm"), "", False)
        Call M_SPREAD.setData(Me.vS1, 0, 4, "작성자: " & M_L_VAR.Pub.NAM, "", False)

    End Sub
#End Region

#Region "DATA_CHECK FUNCTION"
    ''' <summary>
    ''' Returns False at the first failed check after showing its message; an exception is logged
    ''' and also counts as failure, so the search does not run.
    ''' </summary>
    Private Function DATA_CHECK() As Boolean

        Try
            '//검색조건 체크 관련***************************************************************
            '//필수로 입력이 되어야 할 조건은 아래에 추가한다.

            '//상수를 체크한다.
            If Me.objSTYLE.Data = "" Then
                Call M_CTR.MsgBoxEx("[S/#]를 [선택]하여 주십시오.", MsgBoxStyle.OkOnly, Nothing, Nothing, Nothing, "", "", "")
                Return False
            End If
            If T_STYLE.CHECK_STYLE(Me.objSTYLE.Data, "", "") = False Then
                MsgBox("스타일 번호를 확인해 주세요.")
                Return False
            End If

            Return True
        Catch ex As Exception
            Call M_CTR.MsgLogBox(ex)
            Return False
        End Try

    End Function
#End Region

#Region "사업본부 COUNT VOID"
    ''' <summary>
    ''' Loads the department list for the chosen company code into the shared DS01, adds an all row
    ''' with code "---", sorts the default view by code and binds it. With no rows the list stays
    ''' unbound. KEY_COUNT_PART and KEY_COUNT_TEAM follow the same steps one level down, passing the
    ''' codes chosen above.
    ''' </summary>
    Private Sub KEY_COUNT_DEPT()

        Try
            Dim DR0 As DataRow
            Dim DV As DataView

            M_L_VAR.DS01 = M_G_DB.PrcDS("[SP_HLPTSL154A_SEARCH_1_NEW]", M_L_VAR.cn, Me.objGCODE.Code, "", "", "", "", "")

            Me.objDEPT.cboText.DataSource = Nothing
            If M_L_VAR.DS01.Tables(0).Rows.Count > 0 Then
                DR0 = M_L_VAR.DS01.Tables(0).NewRow
                DR0.Item("DEPT_NAME") = "사업본부 전체"
                DR0.Item("DEPT_CODE") = "---"
                M_L_VAR.DS01.Tables(0).Rows.Add(DR0)
                DV = M_L_VAR.DS01.Tables(0).DefaultView
                DV.Sort = "DEPT_CODE ASC"
                ' Binding the table uses its DefaultView, so the sort set just before decides the
                ' list order.
                Me.objDEPT.cboText.DataSource = M_L_VAR.DS01.Tables(0)
                Me.objDEPT.cboText.DisplayMember = "DEPT_NAME"
                Me.objDEPT.cboText.ValueMember = "DEPT_CODE"
                Me.objDEPT.cboText.SelectedIndex = 0
            End If

        Catch ex As Exception
            Call M_CTR.MsgLogBox(ex)
        End Try

    End Sub
#End Region

#Region "사업부 COUNT VOID"
    Private Sub KEY_COUNT_PART()

        Try
            Dim DR0 As DataRow
            Dim DV As DataView

            ' Called only from the department handler, when index 0 is not selected.
            M_L_VAR.DS01 = M_G_DB.PrcDS("[SP_HLPTSL155A_SEARCH_1_NEW]", M_L_VAR.cn, Me.objGCODE.Code, Me.objDEPT.cboText.SelectedValue, "", "", "", "", "")

            Me.objPART.cboText.DataSource = Nothing
            If M_L_VAR.DS01.Tables(0).Rows.Count > 0 Then
                DR0 = M_L_VAR.DS01.Tables(0).NewRow
                DR0.Item("PART_NAME") = "사업부 전체"
                DR0.Item("PART_CODE") = "---"
                M_L_VAR.DS01.Tables(0).Rows.Add(DR0)
                DV = M_L_VAR.DS01.Tables(0).DefaultView
                DV.Sort = "PART_CODE ASC"
                Me.objPART.cboText.DataSource = M_L_VAR.DS01.Tables(0)
                Me.objPART.cboText.DisplayMember = "PART_NAME"
                Me.objPART.cboText.ValueMember = "PART_CODE"
                Me.objPART.cboText.SelectedIndex = 0
            End If

        Catch ex As Exception
            Call M_CTR.MsgLogBox(ex)
        End Try

    End Sub
#End Region

#Region "팀 COUNT VOID"
    Private Sub KEY_COUNT_TEAM()

        Try
            Dim DR0 As DataRow
            Dim DV As DataView

            ' Called only from the part handler, when index 0 is not selected; it passes the
            ' company, department and part values.
            M_L_VAR.DS01 = M_G_DB.PrcDS("[SP_HLPTSL157A_SEARCH_1_NEW]", M_L_VAR.cn, Me.objGCODE.Code, Me.objDEPT.cboText.SelectedValue, Me.objPART.cboText.SelectedValue, "", "", "", "", "")

            Me.objTEAM.cboText.DataSource = Nothing
            If M_L_VAR.DS01.Tables(0).Rows.Count > 0 Then
                DR0 = M_L_VAR.DS01.Tables(0).NewRow
                DR0.Item("TEAM_NAME") = "팀 전체"
                DR0.Item("TEAM_CODE") = "---"
                M_L_VAR.DS01.Tables(0).Rows.Add(DR0)
                DV = M_L_VAR.DS01.Tables(0).DefaultView
                DV.Sort = "TEAM_CODE ASC"
                Me.objTEAM.cboText.DataSource = M_L_VAR.DS01.Tables(0)
                Me.objTEAM.cboText.DisplayMember = "TEAM_NAME"
                Me.objTEAM.cboText.ValueMember = "TEAM_CODE"
                Me.objTEAM.cboText.SelectedIndex = 0
            End If

        Catch ex As Exception
            Call M_CTR.MsgLogBox(ex)
        End Try

    End Sub
#End Region

#Region "tlbMain_Click"
    ''' <summary>
    ''' The print button prepares print settings for the active sheet and then prints it.
    ''' </summary>
    Public Overrides Sub tlbMain_Click(ByVal btn As System.Windows.Forms.ToolStripSplitButton)

        Dim i As Integer = Me.vS1.ActiveSheet.ActiveRow.Index

        '검색
        If btn.Equals(Me.tsbMain1) Then
            Try

            Catch ex As Exception
                Call M_CTR.MsgLogBox(ex)
            End Try
        End If

        '추가
        If btn.Equals(Me.tsbMain2) Then
            Try

            Catch ex As Exception
                Call M_CTR.MsgLogBox(ex)
            End Try
        End If

        '삭제
        If btn.Equals(Me.tsbMain3) Then
            Try


            Catch ex As Exception
                Call M_CTR.MsgLogBox(ex)
            End Try
        End If

        '인쇄
        If btn.Equals(Me.tsbMain5) Then

            Call form_print_setting_VS1()
            ' If the settings lookup fails, the sheet's existing print settings are used.
            vS1.PrintSheet(Me.vS1.ActiveSheetIndex)

        End If

    End Sub
#End Region

#Region "cmsMenu_Click"
    Public Overrides Sub cmsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

#Region "SPREAD FILE OPEN (OPEN_SPREAD_FILE)"
    ''' <summary>
    ''' Errors opening the layout are shown rather than raised, so the caller continues.
    ''' </summary>
    Private Sub OpenSpreadFile(ByVal filename As String)

        Try
            vS1.Open(filename)

        Catch ex As Exception
            M_CTR.MsgBoxEx(ex.Message, MsgBoxStyle.OkOnly, Nothing, Nothing, Nothing, "", "", "")
        End Try

    End Sub
#End Region

#Region "form_print_setting_VS1 VOID"
    ''' <summary>
    ''' Reads the saved settings for xREPORT_NAME and returns without touching pi when none are
    ''' found. Fixed rules and options come first, then margins, repeat rows, orientation and
    ''' centering from the saved record.
    ''' </summary>
    Private Sub form_print_setting_VS1()

        Try
            '레포트 셋팅 값 읽기...
            If T_REPORT.SEARCH_REPORT(True, " WHERE REPORT_NAME = '" & Me.xREPORT_NAME & "' ") = False Then Exit Sub

            Dim rules As New SmartPrintRulesCollection
            ' Smart print tries scales from 100% down to 10% in 1% steps, fits column widths and
            ' prints landscape.
            rules.Add(New ScaleRule(ResetOption.None, 1, 0.1F, 0.01F)) '프린트 크기 조정
            rules.Add(New BestFitColumnRule(ResetOption.None)) '컬럼사이즈 맞춰주기
            rules.Add(New LandscapeRule(ResetOption.None)) '가로 출력(LandscapeRule - 횡출력/ PortraitRule - 종출력
            Me.pi.SmartPrintRules = rules

            With Me.pi '------------------------------------------ PrintInfo 속성값 설정
                .ZoomFactor = 1 '출력비율
                .FirstPageNumber = 1
                .PrintType = PrintType.All '출력범위(PrintType.All- 전체/PrintType.CurrentPage-현재페이지/PrintType.PageRange-페이지지정)
                .PageOrder = FarPoint.Win.Spread.PrintPageOrder.ToRightThenDown '페이지출력순서(FarPoint.Win.Spread.PrintPageOrder-- Default(DownThenRight),ToRightThenDown,DownThenRight)
                .BestFitCols = False : .BestFitRows = False
                .PageStart = -1           '첫시트 - (-1)
                .PageEnd = -1
                .Preview = True '출력전 미리보기
                .ShowBorder = False '출력물 외곽선(Sheet에 설정된 것이 최우선순위로 적용되어있어도 무관)
                .ShowGrid = False '출력물 그리드선(Sheet에 설정된 것이 최우선순위로 적용되어있어도 무관)
                .ShowColor = True
                .ShowShadows = True
                .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show '출력물 칼럼헤더
                .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Show '출력물 열헤더
                .ShowColumnFooter = FarPoint.Win.Spread.PrintHeader.Hide '출력물 칼럼하단헤더
                .ShowColumnFooterEachPage = True
                .ShowTitle = FarPoint.Win.Spread.PrintTitle.Hide '출력물 타이틀(FarPoint.Win.Spread.PrintTitle)
                .ShowSubtitle = FarPoint.Win.Spread.PrintTitle.Hide  '출력물 부제목
                .ShowPrintDialog = False '프린트
                .UseMax = True 'PageSize.Width를 이용하여 크기를 조정합니다.
                .UseSmartPrint = True '출력시 용지에 맞게 늘려주거나 줄여주거나 설정을 바탕으로 출력의 향상을 돕는 용도(UseSmartPring사용시 ZoomFactor는 자동으로 설정)
                .Opacity = 255
                .PrintNotes = FarPoint.Win.Spread.PrintNotes.None
                .PrintShapes = True '모양/그리기
                .RepeatColStart = -1 '출력시 칼럼0번째 고정
                .RepeatColEnd = -1 '출력시 고정된 칼럼 끝번호
                ' Rows from 0 to the saved end row repeat at the top of each page.
                .RepeatRowStart = 0 '출력시 고정된 행
                ' Fits the output one page wide and up to 100 pages tall.
                .SmartPrintPagesTall = 100
                .SmartPrintPagesWide = 1
                .HeaderHeight = -1
                .FooterHeight = 10
                .PrintToPdf = False
                .PdfWriteMode = FarPoint.Win.Spread.PdfWriteMode.Low
                .PdfWriteTo = FarPoint.Win.Spread.PdfWriteTo.File

                '===========================LANDSCAPE STYLE의 용지여백 변환값은 width 값 높이는 height 값을 변경____________________________________________________________________________________________________________________________________________
                .Margin.Top = T_REPORT.D_REPORT.MARGIN_TOP '위쪽 용지 여백
                .Margin.Bottom = T_REPORT.D_REPORT.MARGIN_BOTTON '아래쪽 용지 여백
                .RepeatRowEnd = T_REPORT.D_REPORT.REPEATROWEND '출력시 고정된 행 끝번호
                .Orientation = T_REPORT.D_REPORT.ORIENTATION '출력 방향
                .Centering = T_REPORT.D_REPORT.CENTERING      '출력물 위치
                .Margin.Right = 30 '오른쪽 용지 여백
                .Margin.Left = 30   '왼쪽 용지 여백
                ' Footer codes: /r right-aligns, /fz sets font size 7, and /p inserts the page
                ' number.
                .Footer = "/r /fz" & Chr(34) & "7" & Chr(34) & " Page No : /p"
                ' This later assignment wins over the False set above, so the print dialog
                ' appears.
                .ShowPrintDialog = True
            End With

            ' pi is a form field, so the same object is attached each time with updated values.
            Me.vS1.Sheets(Me.vS1.ActiveSheetIndex).PrintInfo = pi

        Catch ex As Exception
            Call M_CTR.MsgLogBox(ex)
        End Try
    End Sub
#End Region


End Class
