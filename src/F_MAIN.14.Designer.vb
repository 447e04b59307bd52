Partial Class F_MAIN
    Inherits System.Windows.Forms.Form

    Friend WithEvents M_ORDERS_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INPUT_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INSERT_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_STOCK_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBQTY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INPUT_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INSERT_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_STOCK_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBQTY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_PAYMENT_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_RECEIVABLE_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBAMT_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_PAYMENT_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_RECEIVABLE_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBAMT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_PAYMENT_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_RECEIVABLE_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBAMT_BRUSH As System.Windows.Forms.ToolStripMenuItem
End Class
