Partial Public Class P_PFP90007_CUSTOMER_6

#Region "DECLARA AREA (SEARCH)"

  ''' <summary>
  ''' Row 3 of every sheet is the template row: the first record is written into it, and each
  ''' later record gets a copy of it. Rows 0 to 2 hold the title, the conditions and the headings.
  ''' </summary>
  Private Const pROW As Integer = 3

#End Region

#Region "FORM LOAD"
  Private Sub P_PFP90007_CUSTOMER_6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Names the layout file and the print settings row, as in the other report forms.
    xREPORT_NAME = "P_PFP90007_CUSTOMER_6"
    pi = New FarPoint.Win.Spread.PrintInfo
    Me.Text = Me.Text & " [" & Me.Name & "]"

    FORM_INIT()
    DATA_INIT()

  End Sub

  Private Sub FORM_INIT()

    Call TLS_SET(tlsMain, New Boolean() {True, True, True, True, True}, New Boolean() {False, False, False, False, True}, Nothing)
    Call grpCondHide(vS1)
    grpCond.Visible = False

    If System.IO.Directory.Exists(Application.StartupPath & "\REPORT_XML\") = False Then
      MsgBox("레포트가 없습니다.  확인 바랍니다.")
      Exit Sub
    End If
    Call OpenSpreadFile(Application.StartupPath & "\REPORT_XML\" & xREPORT_NAME & ".xml")

    ' The first sheet opens with the detail option locked on, as the sheet rule says.
    Call vS1_ActiveSheetChanged(vS1, EventArgs.Empty)

  End Sub

  Private Sub DATA_INIT()

    ' From the first of the working month to the working date.
    objDATE.EDATE = M_G_CONV.STR2DATE(M_L_VAR.Pub.DAT, "")
    objDATE.SDATE = DateSerial(objDATE.EDATE.Year, objDATE.EDATE.Month, 1)
    Call KEY_COUNT_DEPT1()

  End Sub
#End Region

#Region "SEARCH"
  Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click

    ' Keeps the template row's formatting, drops every row under it.
    With vS1.ActiveSheet
      .ClearRange(pROW, 0, 1, .ColumnCount, True)
      .ClearRange(pROW + 1, 0, .RowCount, .ColumnCount, False)
      .RowCount = pROW + 1
    End With
    Call DATA_SEARCH01()

  End Sub

  Private Sub objGCODE_btnTitleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles objGCODE.btnTitleClick
    If OBJ_GCODE(objGCODE, Keys.F1, "A") = True Then Call KEY_COUNT_DEPT()
  End Sub

  Private Function DATA_SEARCH01() As Boolean

    Try
      Dim iRow As Integer = pROW
      Dim detail As Boolean = objSEBUCHK(0)

      Call HEADER_SETTING()

      ' The sheet index picks the key the rows are grouped by; the code lists give the selected
      ' codes, "" for all.
      M_L_VAR.DS01 = M_G_DB.PrcDS("[USP_PFP90007_SEARCH_1_NEW]", M_L_VAR.cn, vS1.ActiveSheetIndex, IIf(detail, "1", "0"), _
                                  M_G_CONV.DATE2STR(objDATE.SDATE), M_G_CONV.DATE2STR(objDATE.EDATE), objGCODE.Code, _
                                  objDEPT_CODE.cboText.SelectedItem, objPART_CODE.cboText.SelectedItem, objTEAM_CODE.cboText.SelectedItem, _
                                  objDEPT1_CODE.cboText.SelectedItem, objDEPT2_CODE.cboText.SelectedItem)

      If M_L_VAR.DS01.Tables(0).Rows.Count = 0 Then
        Call SPR_END(vS1)
        Call MsgBoxEx("[조건]을 만족하는 [자료]가 없습니다.", MsgBoxStyle.OkOnly, Nothing, Nothing, Nothing, "", "", "")
        Return False
      End If

      With vS1.ActiveSheet
        vS1.SuspendLayout()
        ' Key cells merge over their style rows and subtotal.
        .SetColumnMerge(0, FarPoint.Win.Spread.Model.MergePolicy.Always)

        For Each DR As DataRow In M_L_VAR.DS01.Tables(0).Rows
          If iRow > pROW Then
            .AddRows(iRow, 1)
            .CopyRange(pROW, 0, iRow, 0, 1, .ColumnCount, False)
          End If

          Call setData(vS1, 0, iRow, DR("KEY_NAME"), "", False)
          Call setData(vS1, 1, iRow, DR("STNO"), "", False)
          Call setData(vS1, 2, iRow, DR("QTY"), "", False)
          Call setData(vS1, 3, iRow, DR("WGT"), "", False)
          Call setData(vS1, 4, iRow, DR("AMT"), "", False)

          ' With the detail rows a key's total is a subtotal under its styles; without, the key
          ' rows are the report itself and stay plain.
          If DR("SEL") = "2" And detail = True Then
            Call setData(vS1, 1, iRow, "소 계", "", False)
            .Cells(iRow, 1, iRow, .ColumnCount - 1).BackColor = M_CTR.cRPTETOT1
          ElseIf DR("SEL") = "3" Then
            Call setData(vS1, 0, iRow, "합 계", "", False)
            .Cells(iRow, 0, iRow, .ColumnCount - 1).BackColor = M_CTR.cRPTETOT2
          End If
          iRow = iRow + 1
        Next
      End With

      Call SPR_END(vS1)
      Return True

    Catch ex As Exception
      MsgLogBox(ex)
      Call SPR_END(vS1)
      Return False
    End Try

  End Function

  ''' <summary>Row 1 states the period and the customer of the search.</summary>
  Private Sub HEADER_SETTING()
    Call setData(vS1, 0, 1, "출고기간: " & Format(objDATE.SDATE, "yyyy-MM-dd") & " ~ " & Format(objDATE.EDATE, "yyyy-MM-dd") & _
                 "   업체: " & IIf(objGCODE.Data = "", "전체", objGCODE.Data), "", False)
  End Sub
#End Region

#Region "KEY COUNT DEPT, PART, TEAM"
  ''' <summary>
  ''' Fills the customer's division list. Names and codes go into two parallel lists whose first
  ''' entry is the "all" item, so one index picks a name and its code.
  ''' </summary>
  Private Sub KEY_COUNT_DEPT()

    Try
      M_L_VAR.DS01 = M_G_DB.PrcDS("[SP_HLPTSL154A_SEARCH_1_NEW]", M_L_VAR.cn, objGCODE.Code, "", "", "", "", "")

      Dim iCODE As String = ""
      Dim iCaption As String = "사업본부 전체"

      objDEPT.Clear()
      objDEPT_CODE.Clear()
      objPART.Clear()
      objTEAM.Clear()

      For Each DR As DataRow In M_L_VAR.DS01.Tables(0).Rows
        iCaption = iCaption & ";" & DR("DEPT_NAME")
        iCODE = iCODE & ";" & DR("DEPT_CODE")
      Next

      objDEPT.Data = iCaption
      objDEPT_CODE.Data = iCODE
      objDEPT.cboText.SelectedIndex = 0
      objDEPT_CODE.cboText.SelectedIndex = 0

    Catch ex As Exception
      MsgLogBox(ex)
    End Try

  End Sub

  Private Sub KEY_COUNT_PART()

    Try
      M_L_VAR.DS01 = M_G_DB.PrcDS("[SP_HLPTSL155A_SEARCH_1_NEW]", M_L_VAR.cn, objGCODE.Code, objDEPT_CODE.cboText.SelectedItem, "", "", "", "", "")

      Dim iCODE As String = ""
      Dim iCaption As String = "사업부 전체"

      objPART.Clear()
      objPART_CODE.Clear()
      objTEAM.Clear()

      For Each DR As DataRow In M_L_VAR.DS01.Tables(0).Rows
        iCaption = iCaption & ";" & DR("PART_NAME")
        iCODE = iCODE & ";" & DR("PART_CODE")
      Next

      objPART.Data = iCaption
      objPART_CODE.Data = iCODE
      objPART.cboText.SelectedIndex = 0
      objPART_CODE.cboText.SelectedIndex = 0

    Catch ex As Exception
      MsgLogBox(ex)
    End Try

  End Sub

  Private Sub KEY_COUNT_TEAM()

    Try
      M_L_VAR.DS01 = M_G_DB.PrcDS("[SP_HLPTSL157A_SEARCH_1_NEW]", M_L_VAR.cn, objGCODE.Code, objDEPT_CODE.cboText.SelectedItem, objPART_CODE.cboText.SelectedItem, "", "", "", "", "")

      Dim iCODE As String = ""
      Dim iCaption As String = "팀 전체"

      objTEAM.Clear()
      objTEAM_CODE.Clear()

      For Each DR As DataRow In M_L_VAR.DS01.Tables(0).Rows
        iCaption = iCaption & ";" & DR("TEAM_NAME")
        iCODE = iCODE & ";" & DR("TEAM_CODE")
      Next

      objTEAM.Data = iCaption
      objTEAM_CODE.Data = iCODE
      objTEAM.cboText.SelectedIndex = 0
      objTEAM_CODE.cboText.SelectedIndex = 0

    Catch ex As Exception
      MsgLogBox(ex)
    End Try

  End Sub
#End Region

End Class
