<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRJGL
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlRJJL As System.Windows.Forms.Panel
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtBT As System.Windows.Forms.TextBox
    Friend WithEvents lblBT As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txtZW As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents tlsBCJL As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnCancel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton
    Friend WithEvents cboSXR As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnElaom As CCWin.SkinControl.SkinButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvFile As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents tsbDisplayImage As System.Windows.Forms.ToolStripButton
End Class
