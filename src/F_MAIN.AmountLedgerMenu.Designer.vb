Partial Class F_MAIN
    Inherits System.Windows.Forms.Form

    '비고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_MAIN))
        '
        'M_FABRIC_PROD_SBAMT_KNITTING
        '
        Me.M_FABRIC_PROD_SBAMT_KNITTING.Name = "M_FABRIC_PROD_SBAMT_KNITTING"
        Me.M_FABRIC_PROD_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_PROD_SBAMT_KNITTING.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBAMT_KNITTING
        '
        Me.M_FABRIC_OUTPUT_SBAMT_KNITTING.Name = "M_FABRIC_OUTPUT_SBAMT_KNITTING"
        Me.M_FABRIC_OUTPUT_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_OUTPUT_SBAMT_KNITTING.Text = "원단출고"
        '
        'M_DEPOSIT_CHARGE_SBAMT_KNITTING
        '
        Me.M_DEPOSIT_CHARGE_SBAMT_KNITTING.Name = "M_DEPOSIT_CHARGE_SBAMT_KNITTING"
        Me.M_DEPOSIT_CHARGE_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_SBAMT_KNITTING.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_SBAMT_KNITTING
        '
        Me.M_DEPOSIT_PAYMENT_SBAMT_KNITTING.Name = "M_DEPOSIT_PAYMENT_SBAMT_KNITTING"
        Me.M_DEPOSIT_PAYMENT_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_SBAMT_KNITTING.Text = "입금결제"
        '
        'M_RECEIVABLE_SBAMT_KNITTING
        '
        Me.M_RECEIVABLE_SBAMT_KNITTING.Name = "M_RECEIVABLE_SBAMT_KNITTING"
        Me.M_RECEIVABLE_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_RECEIVABLE_SBAMT_KNITTING.Text = "미수금"
        '
        'M_OVERALL_SBAMT_KNITTING
        '
        Me.M_OVERALL_SBAMT_KNITTING.Name = "M_OVERALL_SBAMT_KNITTING"
        Me.M_OVERALL_SBAMT_KNITTING.Size = New System.Drawing.Size(122, 22)
        Me.M_OVERALL_SBAMT_KNITTING.Text = "종합"
        '
        '염색ToolStripMenuItem4
        '
        Me.염색ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBAMT_DYEING, Me.M_FABRIC_PROD_SBAMT_DYEING, Me.M_FABRIC_OUTPUT_SBAMT_DYEING, Me.M_DEPOSIT_CHARGE_SBAMT_DYEING, Me.M_DEPOSIT_PAYMENT_SBAMT_DYEING, Me.M_RECEIVABLE_SBAMT_DYEING, Me.M_OVERALL_SBAMT_DYEING})
        Me.염색ToolStripMenuItem4.Name = "염색ToolStripMenuItem4"
        Me.염색ToolStripMenuItem4.Size = New System.Drawing.Size(98, 22)
        Me.염색ToolStripMenuItem4.Text = "염색"
        '
        'M_ORDERS_SBAMT_DYEING
        '
        Me.M_ORDERS_SBAMT_DYEING.Name = "M_ORDERS_SBAMT_DYEING"
        Me.M_ORDERS_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_ORDERS_SBAMT_DYEING.Text = "오더수주"
        '
        'M_FABRIC_PROD_SBAMT_DYEING
        '
        Me.M_FABRIC_PROD_SBAMT_DYEING.Name = "M_FABRIC_PROD_SBAMT_DYEING"
        Me.M_FABRIC_PROD_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_PROD_SBAMT_DYEING.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBAMT_DYEING
        '
        Me.M_FABRIC_OUTPUT_SBAMT_DYEING.Name = "M_FABRIC_OUTPUT_SBAMT_DYEING"
        Me.M_FABRIC_OUTPUT_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_OUTPUT_SBAMT_DYEING.Text = "원단출고"
        '
        'M_DEPOSIT_CHARGE_SBAMT_DYEING
        '
        Me.M_DEPOSIT_CHARGE_SBAMT_DYEING.Name = "M_DEPOSIT_CHARGE_SBAMT_DYEING"
        Me.M_DEPOSIT_CHARGE_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_SBAMT_DYEING.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_SBAMT_DYEING
        '
        Me.M_DEPOSIT_PAYMENT_SBAMT_DYEING.Name = "M_DEPOSIT_PAYMENT_SBAMT_DYEING"
        Me.M_DEPOSIT_PAYMENT_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_SBAMT_DYEING.Text = "입금결제"
        '
        'M_RECEIVABLE_SBAMT_DYEING
        '
        Me.M_RECEIVABLE_SBAMT_DYEING.Name = "M_RECEIVABLE_SBAMT_DYEING"
        Me.M_RECEIVABLE_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_RECEIVABLE_SBAMT_DYEING.Text = "미수금"
        '
        'M_OVERALL_SBAMT_DYEING
        '
        Me.M_OVERALL_SBAMT_DYEING.Name = "M_OVERALL_SBAMT_DYEING"
        Me.M_OVERALL_SBAMT_DYEING.Size = New System.Drawing.Size(122, 22)
        Me.M_OVERALL_SBAMT_DYEING.Text = "종합"
        '
        '나염ToolStripMenuItem6
        '
        Me.나염ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBAMT_PRINT, Me.M_FABRIC_PROD_SBAMT_PRINT, Me.M_FABRIC_OUTPUT_SBAMT_PRINT, Me.M_DEPOSIT_CHARGE_SBAMT_PRINT, Me.M_DEPOSIT_PAYMENT_SBAMT_PRINT, Me.M_RECEIVABLE_SBAMT_PRINT, Me.M_OVERALL_SBAMT_PRINT})
        Me.나염ToolStripMenuItem6.Name = "나염ToolStripMenuItem6"
        Me.나염ToolStripMenuItem6.Size = New System.Drawing.Size(98, 22)
        Me.나염ToolStripMenuItem6.Text = "나염"
        '
        'M_ORDERS_SBAMT_PRINT
        '
        Me.M_ORDERS_SBAMT_PRINT.Name = "M_ORDERS_SBAMT_PRINT"
        Me.M_ORDERS_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_ORDERS_SBAMT_PRINT.Text = "오더수주"
        '
        'M_FABRIC_PROD_SBAMT_PRINT
        '
        Me.M_FABRIC_PROD_SBAMT_PRINT.Name = "M_FABRIC_PROD_SBAMT_PRINT"
        Me.M_FABRIC_PROD_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_PROD_SBAMT_PRINT.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBAMT_PRINT
        '
        Me.M_FABRIC_OUTPUT_SBAMT_PRINT.Name = "M_FABRIC_OUTPUT_SBAMT_PRINT"
        Me.M_FABRIC_OUTPUT_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_OUTPUT_SBAMT_PRINT.Text = "원단출고"
        '
        'M_DEPOSIT_CHARGE_SBAMT_PRINT
        '
        Me.M_DEPOSIT_CHARGE_SBAMT_PRINT.Name = "M_DEPOSIT_CHARGE_SBAMT_PRINT"
        Me.M_DEPOSIT_CHARGE_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_SBAMT_PRINT.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_SBAMT_PRINT
        '
        Me.M_DEPOSIT_PAYMENT_SBAMT_PRINT.Name = "M_DEPOSIT_PAYMENT_SBAMT_PRINT"
        Me.M_DEPOSIT_PAYMENT_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_SBAMT_PRINT.Text = "입금결제"
        '
        'M_RECEIVABLE_SBAMT_PRINT
        '
        Me.M_RECEIVABLE_SBAMT_PRINT.Name = "M_RECEIVABLE_SBAMT_PRINT"
        Me.M_RECEIVABLE_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_RECEIVABLE_SBAMT_PRINT.Text = "미수금"
        '
        'M_OVERALL_SBAMT_PRINT
        '
        Me.M_OVERALL_SBAMT_PRINT.Name = "M_OVERALL_SBAMT_PRINT"
        Me.M_OVERALL_SBAMT_PRINT.Size = New System.Drawing.Size(122, 22)
        Me.M_OVERALL_SBAMT_PRINT.Text = "종합"
        '
        '기모ToolStripMenuItem4
        '
        Me.기모ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBAMT_BRUSH, Me.M_FABRIC_PROD_SBAMT_BRUSH, Me.M_FABRIC_OUTPUT_SBAMT_BRUSH, Me.M_DEPOSIT_CHARGE_SBAMT_BRUSH, Me.M_DEPOSIT_PAYMENT_SBAMT_BRUSH, Me.M_RECEIVABLE_SBAMT_BRUSH, Me.M_OVERALL_SBAMT_BRUSH})
        Me.기모ToolStripMenuItem4.Name = "기모ToolStripMenuItem4"
        Me.기모ToolStripMenuItem4.Size = New System.Drawing.Size(98, 22)
        Me.기모ToolStripMenuItem4.Text = "기모"
        '
        'M_ORDERS_SBAMT_BRUSH
        '
        Me.M_ORDERS_SBAMT_BRUSH.Name = "M_ORDERS_SBAMT_BRUSH"
        Me.M_ORDERS_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_ORDERS_SBAMT_BRUSH.Text = "오더수주"
        '
        'M_FABRIC_PROD_SBAMT_BRUSH
        '
        Me.M_FABRIC_PROD_SBAMT_BRUSH.Name = "M_FABRIC_PROD_SBAMT_BRUSH"
        Me.M_FABRIC_PROD_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_PROD_SBAMT_BRUSH.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBAMT_BRUSH
        '
        Me.M_FABRIC_OUTPUT_SBAMT_BRUSH.Name = "M_FABRIC_OUTPUT_SBAMT_BRUSH"
        Me.M_FABRIC_OUTPUT_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_OUTPUT_SBAMT_BRUSH.Text = "원단출고"
        '
        'M_DEPOSIT_CHARGE_SBAMT_BRUSH
        '
        Me.M_DEPOSIT_CHARGE_SBAMT_BRUSH.Name = "M_DEPOSIT_CHARGE_SBAMT_BRUSH"
        Me.M_DEPOSIT_CHARGE_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_SBAMT_BRUSH.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_SBAMT_BRUSH
        '
        Me.M_DEPOSIT_PAYMENT_SBAMT_BRUSH.Name = "M_DEPOSIT_PAYMENT_SBAMT_BRUSH"
        Me.M_DEPOSIT_PAYMENT_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_SBAMT_BRUSH.Text = "입금결제"
        '
        'M_RECEIVABLE_SBAMT_BRUSH
        '
        Me.M_RECEIVABLE_SBAMT_BRUSH.Name = "M_RECEIVABLE_SBAMT_BRUSH"
        Me.M_RECEIVABLE_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_RECEIVABLE_SBAMT_BRUSH.Text = "미수금"
        '
        'M_OVERALL_SBAMT_BRUSH
        '
        Me.M_OVERALL_SBAMT_BRUSH.Name = "M_OVERALL_SBAMT_BRUSH"
        Me.M_OVERALL_SBAMT_BRUSH.Size = New System.Drawing.Size(122, 22)
        Me.M_OVERALL_SBAMT_BRUSH.Text = "종합"
        '
        '종합ToolStripMenuItem2
        '
        Me.종합ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_ORDERS_SBAMT, Me.M_FABRIC_PROD_SBAMT, Me.M_FABRIC_OUTPUT_SBAMT, Me.M_DEPOSIT_CHARGE_SBAMT, Me.M_DEPOSIT_PAYMENT_SBAMT, Me.M_RECEIVABLE_SBAMT, Me.M_OVERALL_SBAMT})
        Me.종합ToolStripMenuItem2.Name = "종합ToolStripMenuItem2"
        Me.종합ToolStripMenuItem2.Size = New System.Drawing.Size(98, 22)
        Me.종합ToolStripMenuItem2.Text = "종합"
        '
        'M_ORDERS_SBAMT
        '
        Me.M_ORDERS_SBAMT.Name = "M_ORDERS_SBAMT"
        Me.M_ORDERS_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_ORDERS_SBAMT.Text = "오더수주"
        '
        'M_FABRIC_PROD_SBAMT
        '
        Me.M_FABRIC_PROD_SBAMT.Name = "M_FABRIC_PROD_SBAMT"
        Me.M_FABRIC_PROD_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_PROD_SBAMT.Text = "원단생산"
        '
        'M_FABRIC_OUTPUT_SBAMT
        '
        Me.M_FABRIC_OUTPUT_SBAMT.Name = "M_FABRIC_OUTPUT_SBAMT"
        Me.M_FABRIC_OUTPUT_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_FABRIC_OUTPUT_SBAMT.Text = "원단출고"
        '
        'M_DEPOSIT_CHARGE_SBAMT
        '
        Me.M_DEPOSIT_CHARGE_SBAMT.Name = "M_DEPOSIT_CHARGE_SBAMT"
        Me.M_DEPOSIT_CHARGE_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_CHARGE_SBAMT.Text = "입금청구"
        '
        'M_DEPOSIT_PAYMENT_SBAMT
        '
        Me.M_DEPOSIT_PAYMENT_SBAMT.Name = "M_DEPOSIT_PAYMENT_SBAMT"
        Me.M_DEPOSIT_PAYMENT_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_DEPOSIT_PAYMENT_SBAMT.Text = "입금결제"
        '
        'M_RECEIVABLE_SBAMT
        '
        Me.M_RECEIVABLE_SBAMT.Name = "M_RECEIVABLE_SBAMT"
        Me.M_RECEIVABLE_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_RECEIVABLE_SBAMT.Text = "미수금"
        '
        'M_OVERALL_SBAMT
        '
        Me.M_OVERALL_SBAMT.Name = "M_OVERALL_SBAMT"
        Me.M_OVERALL_SBAMT.Size = New System.Drawing.Size(122, 22)
        Me.M_OVERALL_SBAMT.Text = "종합"
        '
        'F_MAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 475)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "F_MAIN"
        Me.Text = "F_MAIN"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
