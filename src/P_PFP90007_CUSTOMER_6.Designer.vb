<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class P_PFP90007_CUSTOMER_6
    Inherits Calvenex.B_PFP1

    '폼이 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.vS1 = New Calvenex.SpreadP1
        Me.vS1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.objDATE = New Calvenex.TermSelect
        Me.objSEBUCHK = New Calvenex.CheckSelect
        Me.objGCODE = New Calvenex.TextSelect
        Me.objDEPT = New Calvenex.ComboSelect
        Me.objPART = New Calvenex.ComboSelect
        Me.objTEAM = New Calvenex.ComboSelect
        Me.objDEPT_CODE = New Calvenex.ComboSelect
        Me.objPART_CODE = New Calvenex.ComboSelect
        Me.objTEAM_CODE = New Calvenex.ComboSelect
        Me.objDEPT1 = New Calvenex.ComboSelect
        Me.objDEPT2 = New Calvenex.ComboSelect
        Me.objDEPT1_CODE = New Calvenex.ComboSelect
        Me.objDEPT2_CODE = New Calvenex.ComboSelect
        Me.pnlTop.SuspendLayout()
        Me.grpCond.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.vS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vS1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.objSEBUCHK)
        Me.pnlTop.Controls.Add(Me.objDATE)
        Me.pnlTop.Size = New System.Drawing.Size(1184, 54)
        '
        'btnSearch
        '
        Me.btnSearch.Size = New System.Drawing.Size(88, 48)
        '
        'btnCond
        '
        Me.btnCond.Size = New System.Drawing.Size(95, 48)
        '
        'grpCond
        '
        Me.grpCond.Controls.Add(Me.objGCODE)
        Me.grpCond.Controls.Add(Me.objDEPT)
        Me.grpCond.Controls.Add(Me.objPART)
        Me.grpCond.Controls.Add(Me.objTEAM)
        Me.grpCond.Controls.Add(Me.objDEPT1)
        Me.grpCond.Controls.Add(Me.objDEPT2)
        Me.grpCond.Controls.Add(Me.objDEPT_CODE)
        Me.grpCond.Controls.Add(Me.objPART_CODE)
        Me.grpCond.Controls.Add(Me.objTEAM_CODE)
        Me.grpCond.Controls.Add(Me.objDEPT1_CODE)
        Me.grpCond.Controls.Add(Me.objDEPT2_CODE)
        Me.grpCond.Location = New System.Drawing.Point(98, 80)
        Me.grpCond.Size = New System.Drawing.Size(337, 200)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.vS1)
        '
        'vS1
        '
        Me.vS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vS1.Name = "vS1"
        Me.vS1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.vS1_Sheet1})
        Me.vS1.TabIndex = 9
        '
        'vS1_Sheet1
        '
        Me.vS1_Sheet1.Reset()
        Me.vS1_Sheet1.SheetName = "Sheet1"
        '
        'objDATE
        '
        Me.objDATE.ButtonTitle = "출고기간"
        Me.objDATE.Location = New System.Drawing.Point(116, 15)
        Me.objDATE.Name = "objDATE"
        Me.objDATE.Size = New System.Drawing.Size(301, 25)
        Me.objDATE.TabIndex = 60
        '
        'objSEBUCHK
        '
        Me.objSEBUCHK.AllChecked = True
        Me.objSEBUCHK.ButtonTitle = "출력"
        Me.objSEBUCHK.Data = "세부"
        Me.objSEBUCHK.Location = New System.Drawing.Point(421, 15)
        Me.objSEBUCHK.Name = "objSEBUCHK"
        Me.objSEBUCHK.Size = New System.Drawing.Size(200, 25)
        Me.objSEBUCHK.TabIndex = 61
        '
        'objGCODE
        '
        Me.objGCODE.ButtonEnabled = True
        Me.objGCODE.ButtonTitle = "거래처"
        Me.objGCODE.Location = New System.Drawing.Point(18, 16)
        Me.objGCODE.Name = "objGCODE"
        Me.objGCODE.Size = New System.Drawing.Size(301, 25)
        Me.objGCODE.TabIndex = 48
        '
        'objDEPT, objPART, objTEAM (the code lists beside them stay hidden)
        '
        Me.objDEPT.ButtonTitle = "사업본부"
        Me.objDEPT.Location = New System.Drawing.Point(18, 45)
        Me.objDEPT.Size = New System.Drawing.Size(301, 25)
        Me.objPART.ButtonTitle = "사업부"
        Me.objPART.Location = New System.Drawing.Point(18, 74)
        Me.objPART.Size = New System.Drawing.Size(301, 25)
        Me.objTEAM.ButtonTitle = "팀"
        Me.objTEAM.Location = New System.Drawing.Point(18, 103)
        Me.objTEAM.Size = New System.Drawing.Size(301, 25)
        Me.objDEPT_CODE.Visible = False
        Me.objPART_CODE.Visible = False
        Me.objTEAM_CODE.Visible = False
        '
        'objDEPT1, objDEPT2
        '
        Me.objDEPT1.ButtonTitle = "구분"
        Me.objDEPT1.Location = New System.Drawing.Point(18, 132)
        Me.objDEPT1.Size = New System.Drawing.Size(301, 25)
        Me.objDEPT2.ButtonTitle = "영업부"
        Me.objDEPT2.Location = New System.Drawing.Point(18, 161)
        Me.objDEPT2.Size = New System.Drawing.Size(301, 25)
        Me.objDEPT1_CODE.Visible = False
        Me.objDEPT2_CODE.Visible = False
        '
        'P_PFP90007_CUSTOMER_6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(1184, 566)
        Me.ContextMenuStrip = Me.cmsMain
        Me.Name = "P_PFP90007_CUSTOMER_6"
        Me.Text = ""
        Me.pnlTop.ResumeLayout(False)
        Me.grpCond.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.vS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vS1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents vS1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents objDATE As Calvenex.TermSelect
    Friend WithEvents objGCODE As Calvenex.TextSelect
End Class
