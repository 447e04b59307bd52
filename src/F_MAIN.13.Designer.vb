Partial Class F_MAIN
    Inherits System.Windows.Forms.Form

    Friend WithEvents M_DEPOSIT_PAYMENT_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORD_CANCEL_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_INPUT_RETURN_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_INSERT_CARRY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_PROD_DEFECTIVE_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OUTPUT_CARRY_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_PAYMENT_BRUSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORD_CANCEL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_INPUT_RETURN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_INSERT_CARRY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_PROD_DEFECTIVE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OUTPUT_CARRY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_PAYMENT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INPUT_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INSERT_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_STOCK_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBQTY_KNITTING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INPUT_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INSERT_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_STOCK_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBQTY_DYEING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_ORDERS_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INPUT_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_INSERT_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_Y_F_STOCK_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBQTY_PRINT As System.Windows.Forms.ToolStripMenuItem
End Class
