' Fills paired caption and code combo boxes with department levels from the database, passes each
' level's choice down to the next level, and prints the active sheet of vS1. Each caption combo
' has a partner code combo kept at the same index, so a chosen caption maps to its code by
' position. Queries share M_L_VAR.SQL and M_L_VAR.DS01, so each load replaces the previous result
' set. Printing first loads report settings through SEARCH_REPORT into D_REPORT, builds pi from
' them, and then prints. Switching sheets toggles the first objSEBUCHK check box.
Partial Public Class P_PFP90007_CUSTOMER_6
  Inherits Calvenex.B_PFP1

  Friend WithEvents vS1 As Calvenex.SpreadP1
  Friend WithEvents objDEPT As Calvenex.ComboSelect
  Friend WithEvents objPART As Calvenex.ComboSelect
  Friend WithEvents objTEAM As Calvenex.ComboSelect
  Friend WithEvents objDEPT_CODE As Calvenex.ComboSelect
  Friend WithEvents objTEAM_CODE As Calvenex.ComboSelect
  Friend WithEvents objPART_CODE As Calvenex.ComboSelect
  Friend WithEvents objDEPT2 As Calvenex.ComboSelect
  Friend WithEvents objDEPT1 As Calvenex.ComboSelect
  Friend WithEvents objDEPT1_CODE As Calvenex.ComboSelect
  Friend WithEvents objDEPT2_CODE As Calvenex.ComboSelect
  Friend WithEvents objSEBUCHK As Calvenex.CheckSelect

#Region "DECLARA AREA"

  ''' <summary>
  ''' Built by form_print_setting_VS1 and attached to the active sheet just before printing.
  ''' </summary>
  Private pi As FarPoint.Win.Spread.PrintInfo '//인쇄설정
  ''' <summary>
  ''' Used as the REPORT_NAME filter when print settings are loaded.
  ''' </summary>
  Private xREPORT_NAME As String '//레포르 전역변수지정

#End Region

#Region "KEY COUNT SELECT"

#Region "KEY COUNT DEPT1"
  ''' <summary>
  ''' Loads all top-level departments, sorted by name, into objDEPT1 and objDEPT1_CODE. Each list
  ''' gets one leading entry before the rows so that caption and code indexes line up. Example: rows
  ''' (A, Ops) and (B, Sales) give captions ending in ;Ops;Sales and codes ;A;B, so index 2 means
  ''' code B.
  ''' </summary>
  Private Sub KEY_COUNT_DEPT1()

    Try

      M_L_VAR.SQL = ""
      M_L_VAR.SQL &= "SELECT DEPT1 AS TEAM_CODE, DEPT1_NAME AS TEAM_NAME " & vbCrLf
      M_L_VAR.SQL &= "FROM JWDB_VIET.DBO.BUSEO1                          " & vbCrLf
      M_L_VAR.SQL &= "ORDER BY TEAM_NAME "
      M_L_VAR.DS01 = M_G_DB.SqlDS(M_L_VAR.SQL, M_L_VAR.cn)

      Dim iTEAM As String = ""
      Dim iCaption As String = "전체"

      objDEPT1.Clear()
      objDEPT1_CODE.Clear()

      For Each DR As DataRow In M_L_VAR.DS01.Tables(0).Rows
        iCaption = iCaption & ";" & DR("TEAM_NAME")
        iTEAM = iTEAM & ";" & DR("TEAM_CODE")
      Next

      objDEPT1.Data = iCaption
      objDEPT1_CODE.Data = iTEAM

      ' Both combos start on the leading entry, meaning no department is chosen yet.
      objDEPT1.cboText.SelectedIndex = 0
      objDEPT1_CODE.cboText.SelectedIndex = 0

    Catch ex As Exception
      MsgLogBox(ex)
    End Try

  End Sub

#End Region

#Region "KEY COUNT DEPT2"
  ''' <summary>
  ''' Loads the second-level departments whose DEPT1 equals the item currently selected in
  ''' objDEPT1_CODE, so that combo must be synced before this runs. Single quotes are doubled to
  ''' keep the SQL literal intact. The lists are built the same way as in KEY_COUNT_DEPT1.
  ''' </summary>
  Private Sub KEY_COUNT_DEPT2()

    Try

      M_L_VAR.SQL = ""
      M_L_VAR.SQL &= "SELECT DEPT2 AS TEAM_CODE, DEPT2_NAME AS TEAM_NAME         " & vbCrLf
      M_L_VAR.SQL &= "FROM JWDB_VIET.DBO.BUSEO2                                  " & vbCrLf
      M_L_VAR.SQL &= "WHERE DEPT1 = '" & Replace(CStr(objDEPT1_CODE.cboText.SelectedItem), "'", "''") & "' " & vbCrLf
      M_L_VAR.SQL &= "ORDER BY TEAM_NAME "
      M_L_VAR.DS01 = M_G_DB.SqlDS(M_L_VAR.SQL, M_L_VAR.cn)

      Dim iTEAM As String = ""
      Dim iCaption As String = "전체"

      objDEPT2.Clear()
      objDEPT2_CODE.Clear()

      For Each DR As DataRow In M_L_VAR.DS01.Tables(0).Rows
        iCaption = iCaption & ";" & DR("TEAM_NAME")
        iTEAM = iTEAM & ";" & DR("TEAM_CODE")
      Next

      objDEPT2.Data = iCaption
      objDEPT2_CODE.Data = iTEAM

      objDEPT2.cboText.SelectedIndex = 0
      objDEPT2_CODE.cboText.SelectedIndex = 0

    Catch ex As Exception
      MsgLogBox(ex)
    End Try

  End Sub

#End Region

#End Region

#Region "TOOL MENU"
  Public Overrides Sub tlbMain_Click(ByVal btn As ToolStripSplitButton)

    Dim iRow = vS1.ActiveSheet.ActiveRow.Index

    If btn.Equals(tsbMain1) Then
      Try
      Catch ex As Exception
        MsgLogBox(ex)
      End Try
    End If
    If btn.Equals(tsbMain2) Then
      Try
      Catch ex As Exception
        MsgLogBox(ex)
      End Try
    End If
    If btn.Equals(tsbMain3) Then
      Try
      Catch ex As Exception
        MsgLogBox(ex)
      End Try
    End If
    If btn.Equals(tsbMain5) Then
      ' If no report row matches, the settings step exits early and the sheet prints with whatever
      ' PrintInfo it already had.
      Call form_print_setting_VS1()
      vS1.PrintSheet(vS1.ActiveSheetIndex)
    End If

  End Sub
  Public Overrides Sub cmsMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
  End Sub
  Private Sub OpenSpreadFile(ByVal filename As String)

    Try
      ' Open errors are shown to the user.
      vS1.Open(filename)
    Catch ex As Exception
      MsgBoxEx(ex.Message)
    End Try

  End Sub
  ''' <summary>
  ''' Stops when SEARCH_REPORT finds no row for xREPORT_NAME. Otherwise builds settings that preview
  ''' the output, fit it to one page wide and up to 100 pages tall, and hide headers and grid.
  ''' Margins, repeated rows, orientation and centering are taken from D_REPORT.
  ''' </summary>
  Private Sub form_print_setting_VS1()

    Try

      If SEARCH_REPORT(True, " WHERE REPORT_NAME = '" & Replace(xREPORT_NAME, "'", "''") & "' ") = False Then Exit Sub

      Dim pr As New FarPoint.Win.Spread.SmartPrintRulesCollection
      ' Smart printing tries scale factors from 1 down to 0.1 in steps of 0.01, then best-fit
      ' columns, then landscape, to meet the page limits set below.
      pr.Add(New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.None, 1, 0.1, 0.01))
      pr.Add(New FarPoint.Win.Spread.BestFitColumnRule(FarPoint.Win.Spread.ResetOption.None))
      pr.Add(New FarPoint.Win.Spread.LandscapeRule(FarPoint.Win.Spread.ResetOption.None))

      pi.SmartPrintRules = pr

      With pi
        .ZoomFactor = 1.0
        .FirstPageNumber = 1
        .PrintType = FarPoint.Win.Spread.PrintType.CellRange
        .PageOrder = FarPoint.Win.Spread.PrintPageOrder.OverThenDown
        .BestFitCols = False
        .BestFitRows = False
        .PageStart = -1
        .PageEnd = -1
        .Preview = True
        .ShowBorder = False
        .ShowGrid = False
        .ShowColor = True
        .ShowShadows = True
        .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Hide
        .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Hide
        .ShowColumnFooter = FarPoint.Win.Spread.PrintHeader.Inherit
        .ShowColumnFooterEachPage = True
        .ShowTitle = FarPoint.Win.Spread.PrintTitle.Hide
        .ShowSubtitle = FarPoint.Win.Spread.PrintTitle.Hide
        .ShowPrintDialog = False
        .UseMax = True
        .Opacity = 255
        .PrintNotes = FarPoint.Win.Spread.PrintNotes.None
        .PrintShapes = True
        .RepeatColStart = -1
        .RepeatColEnd = -1
        ' Repeated rows start at the first row and end at D_REPORT.REPEATROWEND.
        .RepeatRowStart = 0
        .SmartPrintPagesTall = 100
        .SmartPrintPagesWide = 1
        .HeaderHeight = -1
        .FooterHeight = -1
        .PrintToPdf = False
        .PdfWriteMode = FarPoint.Win.Spread.PdfWriteMode.[New]
        .PdfWriteTo = FarPoint.Win.Spread.PdfWriteTo.File
        ' These values come from D_REPORT as loaded by SEARCH_REPORT above.
        .Margin.Top = D_REPORT.MARGIN_TOP
        .Margin.Bottom = D_REPORT.MARGIN_BOTTON
        .RepeatRowEnd = D_REPORT.REPEATROWEND
        .Orientation = D_REPORT.ORIENTATION
        .Centering = D_REPORT.CENTERING
        ' The footer uses Spread page codes to show small left-aligned text of the form Page n of
        ' total.
        .Footer = "/l /fz""6""    Page /p of /pc"

        ' This later assignment overrides the False set above, so the print dialog is shown.
        .ShowPrintDialog = True

      End With

      ' Only the active sheet receives these settings; other sheets keep their own PrintInfo.
      vS1.Sheets(vS1.ActiveSheetIndex).PrintInfo = pi

    Catch ex As Exception
      MsgLogBox(ex)
    End Try

  End Sub
#End Region

#Region "OBJECT EVENT"

#Region "objGCODE"
  Private Sub objGCODE_txtTextLostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles objGCODE.txtTextLostFocus
    ' Leaving the code field reloads the top department list.
    Call KEY_COUNT_DEPT()
  End Sub
#End Region

#Region "objDEPT"
  ''' <summary>
  ''' Choosing the leading entry resets objDEPT_CODE and clears the part and team lists below it.
  ''' Any other choice moves objDEPT_CODE to the same index and then calls KEY_COUNT_PART.
  ''' </summary>
  Private Sub objDEPT_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objDEPT.cboTextSelectedIndexChanged
    If objDEPT.cboText.SelectedIndex = 0 Then
      If objDEPT_CODE.cboText.SelectedIndex > 0 Then
        objDEPT_CODE.cboText.SelectedIndex = 0
      End If
      objPART.Clear()
      objTEAM.Clear()
    Else
      objDEPT_CODE.cboText.SelectedIndex = objDEPT.cboText.SelectedIndex
      KEY_COUNT_PART()
    End If

  End Sub
#End Region

#Region "objPART"
  ''' <summary>
  ''' Same pattern one level down: the leading entry clears objTEAM, and any other choice syncs
  ''' objPART_CODE and then calls KEY_COUNT_TEAM.
  ''' </summary>
  Private Sub objPART_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objPART.cboTextSelectedIndexChanged
    If objPART.cboText.SelectedIndex = 0 Then
      If objPART_CODE.cboText.SelectedIndex > 0 Then
        objPART_CODE.cboText.SelectedIndex = 0
      End If
      objTEAM.Clear()
    Else
      objPART_CODE.cboText.SelectedIndex = objPART.cboText.SelectedIndex
      KEY_COUNT_TEAM()
    End If
  End Sub
#End Region

#Region "objTEAM"
  ''' <summary>
  ''' This is the lowest level, so it only keeps objTEAM_CODE at the same index as objTEAM.
  ''' </summary>
  Private Sub objTEAM_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objTEAM.cboTextSelectedIndexChanged
    If objTEAM.cboText.SelectedIndex = 0 Then
      If objTEAM_CODE.cboText.SelectedIndex > 0 Then
        objTEAM_CODE.cboText.SelectedIndex = 0
      End If
    Else
      objTEAM_CODE.cboText.SelectedIndex = objTEAM.cboText.SelectedIndex
    End If
  End Sub
#End Region

#Region "objDEPT1"
  ''' <summary>
  ''' objDEPT1_CODE must be synced before KEY_COUNT_DEPT2 runs, because that query reads its
  ''' selected item as the DEPT1 filter. Choosing the leading entry clears objDEPT2 instead.
  ''' </summary>
  Private Sub objDEPT1_cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objDEPT1.cboTextSelectedIndexChanged
    If objDEPT1.cboText.SelectedIndex = 0 Then
      If objDEPT1_CODE.cboText.SelectedIndex > 0 Then
        objDEPT1_CODE.cboText.SelectedIndex = 0
      End If
      objDEPT2.Clear()
    Else
      objDEPT1_CODE.cboText.SelectedIndex = objDEPT1.cboText.SelectedIndex
      KEY_COUNT_DEPT2()
    End If
  End Sub
#End Region

#Region "vS1 : ActiveSheetChanged"
  Private Sub vS1_ActiveSheetChanged(sender As Object, e As EventArgs) Handles vS1.ActiveSheetChanged

    ' ActiveSheetIndex is zero-based, so only the sixth sheet (index 5) makes the first check
    ' option editable, starting unchecked. Every other sheet locks it checked.
    If vS1.ActiveSheetIndex + 1 <> 6 Then
      objSEBUCHK.objCheck(0).Enabled = False
      objSEBUCHK.objCheck(0).Checked = True
    Else
      objSEBUCHK.objCheck(0).Enabled = True
      objSEBUCHK.objCheck(0).Checked = False
    End If

  End Sub
#End Region

#Region " Sub objDEPT_Load"
  Private Sub objDEPT_Load(sender As Object, e As EventArgs)

  End Sub
#End Region

#Region " Sub RadioSelect1_Load"

  Private Sub RadioSelect1_Load(sender As Object, e As EventArgs)

  End Sub
#End Region

#End Region

End Class
