<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class P_PFP94211_CUSTOMER : Inherits Calvenex.B_PFP1
    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelP11 = New Calvenex.PanelP1
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.vS1 = New Calvenex.SpreadP1
        Me.vS1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.objDEPT2 = New Calvenex.ComboSelect
        Me.objDEPT1 = New Calvenex.ComboSelect
        Me.objDEPT1_CODE = New Calvenex.ComboSelect
        Me.objDEPT2_CODE = New Calvenex.ComboSelect
        Me.objJBGU = New Calvenex.ComboSelect
        Me.objWCHK = New Calvenex.RadioSelect
        Me.objSTYLE = New Calvenex.TextSelect
        Me.objGCODE = New Calvenex.TextSelect
        Me.objYEAR = New Calvenex.ComboSelect
        Me.objDATE = New Calvenex.DateSelect
        Me.objBSEL_TEMP = New Calvenex.RadioSelect
        Me.objDEPT = New Calvenex.ComboSelect
        Me.objDEPT_CODE = New Calvenex.ComboSelect
        Me.objPART = New Calvenex.ComboSelect
        Me.objTEAM = New Calvenex.ComboSelect
        Me.objPART_CODE = New Calvenex.ComboSelect
        Me.objTEAM_CODE = New Calvenex.ComboSelect
        Me.objGUBUN = New Calvenex.RadioSelect
        Me.Button1 = New System.Windows.Forms.Button
        Me.objBSEL = New Calvenex.CheckSelect
        Me.objSJGU = New System.Windows.Forms.ComboBox
        Me.BUTTON2 = New System.Windows.Forms.Button
        Me.objRGCD = New System.Windows.Forms.ComboBox
        Dim InputMap1 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Me.pnlTop.SuspendLayout()
        Me.grpCond.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.PanelP11.SuspendLayout()
        CType(Me.vS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vS1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.objGUBUN)
        Me.pnlTop.Controls.Add(Me.objDEPT)
        Me.pnlTop.Controls.Add(Me.objDEPT_CODE)
        Me.pnlTop.Controls.Add(Me.objPART)
        Me.pnlTop.Controls.Add(Me.objTEAM)
        Me.pnlTop.Controls.Add(Me.objPART_CODE)
        Me.pnlTop.Controls.Add(Me.objTEAM_CODE)
        Me.pnlTop.Controls.Add(Me.objYEAR)
        Me.pnlTop.Controls.Add(Me.objSTYLE)
        Me.pnlTop.Controls.Add(Me.objGCODE)
        Me.pnlTop.Size = New System.Drawing.Size(1184, 61)
        Me.pnlTop.Controls.SetChildIndex(Me.btnCond, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objGCODE, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objSTYLE, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objYEAR, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objTEAM_CODE, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objPART_CODE, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objTEAM, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objPART, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objDEPT_CODE, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objDEPT, 0)
        Me.pnlTop.Controls.SetChildIndex(Me.objGUBUN, 0)
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSearch.Location = New System.Drawing.Point(1093, 3)
        Me.btnSearch.Size = New System.Drawing.Size(88, 55)
        '
        'btnCond
        '
        Me.btnCond.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCond.Location = New System.Drawing.Point(3, 3)
        Me.btnCond.Size = New System.Drawing.Size(95, 55)
        '
        'grpCond
        '
        Me.grpCond.Controls.Add(Me.BUTTON2)
        Me.grpCond.Controls.Add(Me.objRGCD)
        Me.grpCond.Controls.Add(Me.objSJGU)
        Me.grpCond.Controls.Add(Me.Button1)
        Me.grpCond.Controls.Add(Me.objBSEL)
        Me.grpCond.Controls.Add(Me.objBSEL_TEMP)
        Me.grpCond.Controls.Add(Me.objDATE)
        Me.grpCond.Controls.Add(Me.objJBGU)
        Me.grpCond.Controls.Add(Me.objWCHK)
        Me.grpCond.Controls.Add(Me.objDEPT2)
        Me.grpCond.Controls.Add(Me.objDEPT1)
        Me.grpCond.Controls.Add(Me.objDEPT1_CODE)
        Me.grpCond.Controls.Add(Me.objDEPT2_CODE)
        Me.grpCond.Location = New System.Drawing.Point(98, 89)
        Me.grpCond.Size = New System.Drawing.Size(330, 110)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.vS1)
        Me.pnlMain.Controls.Add(Me.PanelP11)
        Me.pnlMain.Location = New System.Drawing.Point(0, 89)
        Me.pnlMain.Size = New System.Drawing.Size(1184, 477)
        '
        'PanelP11
        '
        Me.PanelP11.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.PanelP11.Controls.Add(Me.ProgressBar1)
        Me.PanelP11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PanelP11.Location = New System.Drawing.Point(41, 215)
        Me.PanelP11.Name = "PanelP11"
        Me.PanelP11.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelP11.Size = New System.Drawing.Size(726, 77)
        Me.PanelP11.TabIndex = 8
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(22, 25)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(697, 31)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 9
        '
        'vS1
        '
        Me.vS1.AccessibleDescription = ""
        Me.vS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vS1.Location = New System.Drawing.Point(0, 0)
        Me.vS1.Name = "vS1"
        Me.vS1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.vS1_Sheet1})
        Me.vS1.Size = New System.Drawing.Size(1184, 477)
        Me.vS1.TabIndex = 9
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumn)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToPreviousColumn)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumn)
        Me.vS1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        '
        'vS1_Sheet1
        '
        Me.vS1_Sheet1.Reset()
        Me.vS1_Sheet1.SheetName = "Sheet1"
        '
        'objDEPT2
        '
        Me.objDEPT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objDEPT2.ButtonTitle = "영업부"
        Me.objDEPT2.CausesValidation = False
        Me.objDEPT2.Data = ""
        Me.objDEPT2.Location = New System.Drawing.Point(241, 183)
        Me.objDEPT2.Margin = New System.Windows.Forms.Padding(1)
        Me.objDEPT2.Name = "objDEPT2"
        Me.objDEPT2.Size = New System.Drawing.Size(208, 25)
        Me.objDEPT2.TabIndex = 57
        '
        'objDEPT1
        '
        Me.objDEPT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objDEPT1.ButtonTitle = "구분"
        Me.objDEPT1.CausesValidation = False
        Me.objDEPT1.Data = ""
        Me.objDEPT1.Location = New System.Drawing.Point(4, 183)
        Me.objDEPT1.Margin = New System.Windows.Forms.Padding(1)
        Me.objDEPT1.Name = "objDEPT1"
        Me.objDEPT1.Size = New System.Drawing.Size(208, 25)
        Me.objDEPT1.TabIndex = 55
        '
        'objDEPT1_CODE
        '
        Me.objDEPT1_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objDEPT1_CODE.ButtonEnabled = True
        Me.objDEPT1_CODE.ButtonTitle = "구분"
        Me.objDEPT1_CODE.CausesValidation = False
        Me.objDEPT1_CODE.Data = ""
        Me.objDEPT1_CODE.Location = New System.Drawing.Point(92, 183)
        Me.objDEPT1_CODE.Margin = New System.Windows.Forms.Padding(1)
        Me.objDEPT1_CODE.Name = "objDEPT1_CODE"
        Me.objDEPT1_CODE.Size = New System.Drawing.Size(133, 25)
        Me.objDEPT1_CODE.TabIndex = 56
        Me.objDEPT1_CODE.Visible = False
        '
        'objDEPT2_CODE
        '
        Me.objDEPT2_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objDEPT2_CODE.ButtonEnabled = True
        Me.objDEPT2_CODE.ButtonTitle = "영업부"
        Me.objDEPT2_CODE.CausesValidation = False
        Me.objDEPT2_CODE.Data = ""
        Me.objDEPT2_CODE.Location = New System.Drawing.Point(344, 183)
        Me.objDEPT2_CODE.Margin = New System.Windows.Forms.Padding(1)
        Me.objDEPT2_CODE.Name = "objDEPT2_CODE"
        Me.objDEPT2_CODE.Size = New System.Drawing.Size(133, 25)
        Me.objDEPT2_CODE.TabIndex = 58
        Me.objDEPT2_CODE.Visible = False
        '
        'objJBGU
        '
        Me.objJBGU.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objJBGU.ButtonTitle = "Section"
        Me.objJBGU.CausesValidation = False
        Me.objJBGU.Data = "자체;외주;전체"
        Me.objJBGU.Location = New System.Drawing.Point(512, 211)
        Me.objJBGU.Margin = New System.Windows.Forms.Padding(1)
        Me.objJBGU.Name = "objJBGU"
        Me.objJBGU.Size = New System.Drawing.Size(208, 25)
        Me.objJBGU.TabIndex = 61
        '
        'objWCHK
        '
        Me.objWCHK.ButtonEnabled = False
        Me.objWCHK.ButtonTitle = "Status"
        Me.objWCHK.Data = "Incomplete;Finished;Holding;Cancel;전체"
        Me.objWCHK.Location = New System.Drawing.Point(4, 210)
        Me.objWCHK.Margin = New System.Windows.Forms.Padding(1)
        Me.objWCHK.Name = "objWCHK"
        Me.objWCHK.SelectIndex = 1
        Me.objWCHK.Size = New System.Drawing.Size(492, 26)
        Me.objWCHK.TabIndex = 60
        '
        'objSTYLE
        '
        Me.objSTYLE.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.objSTYLE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.objSTYLE.ButtonTitle = "S/#"
        Me.objSTYLE.Location = New System.Drawing.Point(339, 32)
        Me.objSTYLE.Margin = New System.Windows.Forms.Padding(1)
        Me.objSTYLE.Name = "objSTYLE"
        Me.objSTYLE.Size = New System.Drawing.Size(208, 25)
        Me.objSTYLE.TabIndex = 61
        Me.objSTYLE.TextBoxConnection = Nothing
        Me.objSTYLE.TextBoxSource = Nothing
        Me.objSTYLE.TextBoxSQL = Nothing
        Me.objSTYLE.TextForeColor = System.Drawing.Color.Empty
        '
        'objGCODE
        '
        Me.objGCODE.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.objGCODE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.objGCODE.ButtonEnabled = True
        Me.objGCODE.ButtonTitle = "거래처"
        Me.objGCODE.Location = New System.Drawing.Point(339, 5)
        Me.objGCODE.Margin = New System.Windows.Forms.Padding(1)
        Me.objGCODE.Name = "objGCODE"
        Me.objGCODE.Size = New System.Drawing.Size(208, 25)
        Me.objGCODE.TabIndex = 60
        Me.objGCODE.TextBoxConnection = Nothing
        Me.objGCODE.TextBoxSource = Nothing
        Me.objGCODE.TextBoxSQL = Nothing
        Me.objGCODE.TextForeColor = System.Drawing.Color.Empty
        '
        'objYEAR
        '
        Me.objYEAR.ButtonTitle = "년월"
        Me.objYEAR.Data = ""
        Me.objYEAR.Location = New System.Drawing.Point(102, 5)
        Me.objYEAR.Margin = New System.Windows.Forms.Padding(1)
        Me.objYEAR.Name = "objYEAR"
        Me.objYEAR.Size = New System.Drawing.Size(196, 25)
        Me.objYEAR.TabIndex = 0
        '
        'objDATE
        '
        Me.objDATE.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.objDATE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.objDATE.ButtonEnabled = False
        Me.objDATE.ButtonTitle = "검색년월"
        Me.objDATE.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.objDATE.Location = New System.Drawing.Point(4, 240)
        Me.objDATE.Margin = New System.Windows.Forms.Padding(1)
        Me.objDATE.Name = "objDATE"
        Me.objDATE.SDATE = New Date(2006, 9, 15, 0, 0, 0, 0)
        Me.objDATE.Size = New System.Drawing.Size(182, 25)
        Me.objDATE.TabIndex = 62
        '
        'objBSEL_TEMP
        '
        Me.objBSEL_TEMP.ButtonEnabled = False
        Me.objBSEL_TEMP.ButtonTitle = "Classify"
        Me.objBSEL_TEMP.Data = "본작업;샘플;전체"
        Me.objBSEL_TEMP.Location = New System.Drawing.Point(197, 240)
        Me.objBSEL_TEMP.Margin = New System.Windows.Forms.Padding(1)
        Me.objBSEL_TEMP.Name = "objBSEL_TEMP"
        Me.objBSEL_TEMP.SelectIndex = 1
        Me.objBSEL_TEMP.Size = New System.Drawing.Size(369, 26)
        Me.objBSEL_TEMP.TabIndex = 63
        Me.objBSEL_TEMP.Visible = False
        '
        'objDEPT
        '
        Me.objDEPT.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objDEPT.ButtonTitle = "사업본부"
        Me.objDEPT.CausesValidation = False
        Me.objDEPT.Data = ""
        Me.objDEPT.Location = New System.Drawing.Point(591, 5)
        Me.objDEPT.Margin = New System.Windows.Forms.Padding(1)
        Me.objDEPT.Name = "objDEPT"
        Me.objDEPT.Size = New System.Drawing.Size(208, 25)
        Me.objDEPT.TabIndex = 62
        '
        'objDEPT_CODE
        '
        Me.objDEPT_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objDEPT_CODE.ButtonEnabled = True
        Me.objDEPT_CODE.ButtonTitle = "사업본부"
        Me.objDEPT_CODE.CausesValidation = False
        Me.objDEPT_CODE.Data = ""
        Me.objDEPT_CODE.Location = New System.Drawing.Point(685, 5)
        Me.objDEPT_CODE.Margin = New System.Windows.Forms.Padding(1)
        Me.objDEPT_CODE.Name = "objDEPT_CODE"
        Me.objDEPT_CODE.Size = New System.Drawing.Size(133, 25)
        Me.objDEPT_CODE.TabIndex = 65
        Me.objDEPT_CODE.Visible = False
        '
        'objPART
        '
        Me.objPART.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objPART.ButtonTitle = "사업부"
        Me.objPART.CausesValidation = False
        Me.objPART.Data = ""
        Me.objPART.Location = New System.Drawing.Point(847, 5)
        Me.objPART.Margin = New System.Windows.Forms.Padding(1)
        Me.objPART.Name = "objPART"
        Me.objPART.Size = New System.Drawing.Size(208, 25)
        Me.objPART.TabIndex = 63
        '
        'objTEAM
        '
        Me.objTEAM.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objTEAM.ButtonTitle = "팀"
        Me.objTEAM.CausesValidation = False
        Me.objTEAM.Data = ""
        Me.objTEAM.Location = New System.Drawing.Point(102, 33)
        Me.objTEAM.Margin = New System.Windows.Forms.Padding(1)
        Me.objTEAM.Name = "objTEAM"
        Me.objTEAM.Size = New System.Drawing.Size(208, 25)
        Me.objTEAM.TabIndex = 64
        '
        'objPART_CODE
        '
        Me.objPART_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objPART_CODE.ButtonEnabled = True
        Me.objPART_CODE.ButtonTitle = "사업부"
        Me.objPART_CODE.CausesValidation = False
        Me.objPART_CODE.Data = ""
        Me.objPART_CODE.Location = New System.Drawing.Point(941, 5)
        Me.objPART_CODE.Margin = New System.Windows.Forms.Padding(1)
        Me.objPART_CODE.Name = "objPART_CODE"
        Me.objPART_CODE.Size = New System.Drawing.Size(128, 25)
        Me.objPART_CODE.TabIndex = 66
        Me.objPART_CODE.Visible = False
        '
        'objTEAM_CODE
        '
        Me.objTEAM_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.objTEAM_CODE.ButtonEnabled = True
        Me.objTEAM_CODE.ButtonTitle = "팀"
        Me.objTEAM_CODE.CausesValidation = False
        Me.objTEAM_CODE.Data = ""
        Me.objTEAM_CODE.Location = New System.Drawing.Point(190, 33)
        Me.objTEAM_CODE.Margin = New System.Windows.Forms.Padding(1)
        Me.objTEAM_CODE.Name = "objTEAM_CODE"
        Me.objTEAM_CODE.Size = New System.Drawing.Size(133, 25)
        Me.objTEAM_CODE.TabIndex = 67
        Me.objTEAM_CODE.Visible = False
        '
        'objGUBUN
        '
        Me.objGUBUN.ButtonEnabled = False
        Me.objGUBUN.ButtonTitle = "출력구분"
        Me.objGUBUN.Data = "염색;염색 가공;나염;나염 가공"
        Me.objGUBUN.Location = New System.Drawing.Point(591, 33)
        Me.objGUBUN.Margin = New System.Windows.Forms.Padding(1)
        Me.objGUBUN.Name = "objGUBUN"
        Me.objGUBUN.SelectIndex = 1
        Me.objGUBUN.Size = New System.Drawing.Size(478, 26)
        Me.objGUBUN.TabIndex = 68
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(13, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 20)
        Me.Button1.TabIndex = 95
        Me.Button1.Text = "작업기준"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'objBSEL
        '
        Me.objBSEL.AllChecked = False
        Me.objBSEL.ButtonTitle = "작업구분"
        Me.objBSEL.Data = "본작업;샘플;반품"
        Me.objBSEL.Location = New System.Drawing.Point(13, 19)
        Me.objBSEL.Margin = New System.Windows.Forms.Padding(1)
        Me.objBSEL.Name = "objBSEL"
        Me.objBSEL.Size = New System.Drawing.Size(301, 25)
        Me.objBSEL.TabIndex = 94
        '
        'objSJGU
        '
        Me.objSJGU.FormattingEnabled = True
        Me.objSJGU.Location = New System.Drawing.Point(95, 50)
        Me.objSJGU.Name = "objSJGU"
        Me.objSJGU.Size = New System.Drawing.Size(219, 20)
        Me.objSJGU.TabIndex = 96
        Me.objSJGU.Text = "전체"
        '
        'BUTTON2
        '
        Me.BUTTON2.Enabled = False
        Me.BUTTON2.Location = New System.Drawing.Point(13, 76)
        Me.BUTTON2.Name = "BUTTON2"
        Me.BUTTON2.Size = New System.Drawing.Size(79, 20)
        Me.BUTTON2.TabIndex = 98
        Me.BUTTON2.Text = "공정"
        Me.BUTTON2.UseVisualStyleBackColor = True
        '
        'objRGCD
        '
        Me.objRGCD.FormattingEnabled = True
        Me.objRGCD.Location = New System.Drawing.Point(95, 76)
        Me.objRGCD.Name = "objRGCD"
        Me.objRGCD.Size = New System.Drawing.Size(219, 20)
        Me.objRGCD.TabIndex = 97
        Me.objRGCD.Text = "전체"
        '
        'P_PFP94211_CUSTOMER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(1184, 566)
        Me.ContextMenuStrip = Me.cmsMain
        Me.Name = "P_PFP94211_CUSTOMER"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.grpCond, 0)
        Me.pnlTop.ResumeLayout(False)
        Me.grpCond.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.PanelP11.ResumeLayout(False)
        CType(Me.vS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vS1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents vS2 As Calvenex.SpreadP1
    Friend WithEvents PanelP11 As Calvenex.PanelP1
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents vS1 As Calvenex.SpreadP1
    Friend WithEvents vS1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents objDEPT2 As Calvenex.ComboSelect
    Friend WithEvents objDEPT1 As Calvenex.ComboSelect
    Friend WithEvents objDEPT1_CODE As Calvenex.ComboSelect
    Friend WithEvents objDEPT2_CODE As Calvenex.ComboSelect
    Friend WithEvents objSTYLE As Calvenex.TextSelect
    Friend WithEvents objGCODE As Calvenex.TextSelect
    Friend WithEvents objJBGU As Calvenex.ComboSelect
    Friend WithEvents objWCHK As Calvenex.RadioSelect
    Friend WithEvents objYEAR As Calvenex.ComboSelect
    Friend WithEvents objDATE As Calvenex.DateSelect
    Friend WithEvents objGUBUN As Calvenex.RadioSelect
    Friend WithEvents objDEPT As Calvenex.ComboSelect
    Friend WithEvents objDEPT_CODE As Calvenex.ComboSelect
    Friend WithEvents objPART As Calvenex.ComboSelect
    Friend WithEvents objTEAM As Calvenex.ComboSelect
    Friend WithEvents objPART_CODE As Calvenex.ComboSelect
    Friend WithEvents objTEAM_CODE As Calvenex.ComboSelect
    Friend WithEvents objBSEL_TEMP As Calvenex.RadioSelect
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents objBSEL As Calvenex.CheckSelect
    Friend WithEvents objSJGU As System.Windows.Forms.ComboBox
    Friend WithEvents BUTTON2 As System.Windows.Forms.Button
    Friend WithEvents objRGCD As System.Windows.Forms.ComboBox
End Class
