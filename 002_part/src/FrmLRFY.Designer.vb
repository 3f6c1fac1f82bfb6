<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLRFY
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tsmClose_jl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsJFJL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmBDDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsQF As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmBJQF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_qf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlJL As System.Windows.Forms.Panel
    Friend WithEvents grbBCJF As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBQYE As System.Windows.Forms.TextBox
    Friend WithEvents txtYE As System.Windows.Forms.TextBox
    Friend WithEvents pnlSF As System.Windows.Forms.Panel
    Friend WithEvents Toolsf As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtYS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbQuit_sf As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlYE As System.Windows.Forms.Panel
    Friend WithEvents dgvYE As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboLB As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgvXM As System.Windows.Forms.DataGridView
    Friend WithEvents pnlXM As System.Windows.Forms.Panel
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents mthJZRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents mthSXRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave_P As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPLSC As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnPLDY As System.Windows.Forms.Button
    Friend WithEvents cmsYE As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPLSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPLDY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_ye As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboPark As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
