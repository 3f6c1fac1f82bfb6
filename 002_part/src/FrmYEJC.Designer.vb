<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYEJC
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblXH As System.Windows.Forms.Label
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbJC As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJC As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnCancel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton

End Class
