<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSJZD
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtZDMC As System.Windows.Forms.TextBox
    Friend WithEvents cmsZD As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 添加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvLB As System.Windows.Forms.DataGridView
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox
    Friend WithEvents cboGZB As System.Windows.Forms.ComboBox
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmsZDLB As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslClose_lb As System.Windows.Forms.ToolStripMenuItem
End Class
