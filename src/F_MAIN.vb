<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_MAIN
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents M_ORDERS_SBAMT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_PROD_SBAMT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_FABRIC_OUTPUT_SBAMT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_CHARGE_SBAMT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_DEPOSIT_PAYMENT_SBAMT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_RECEIVABLE_SBAMT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M_OVERALL_SBAMT As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' In this group, a trailing 1 or 2 and a second digit are part of each name.
    ''' 텐타22ToolStripMenuItem is a different item from 텐타2ToolStripMenuItem, and
    ''' 덤블22ToolStripMenuItem is different from 덤블2ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents 생지피치ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 생지핀기모ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PSDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TENTER1PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DDBSDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 피치기모1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 핀기모1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 샤링1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 텐타12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 덤블12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 피치기모2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 핀기모2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 샤링2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 텐타22ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 덤블22ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' This is Nothing until assigned, so every read must allow for Nothing. While it holds a form,
    ''' that form object stays reachable even after it is closed and disposed. Calling Show on a
    ''' disposed form through this field throws ObjectDisposedException.
    ''' </summary>
    Private frmActive As Form

End Class
