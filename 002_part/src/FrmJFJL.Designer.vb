Imports CCWin

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJFJL
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFractionMin As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents txtRemark As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFractionMax As System.Windows.Forms.TextBox
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents grbYQGL As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFraction As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdbKF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbJF As System.Windows.Forms.RadioButton
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkJKFL As System.Windows.Forms.CheckBox
    Friend WithEvents chkCZY As System.Windows.Forms.CheckBox
    Friend WithEvents txtDJRY As System.Windows.Forms.TextBox
    Friend WithEvents chkJKSJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkSJLX As System.Windows.Forms.CheckBox
    Friend WithEvents chkJGXM As System.Windows.Forms.CheckBox
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlXM As System.Windows.Forms.Panel
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboProperty As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboType As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboEvent As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents cboSJLX As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJKFL As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJKSJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvXM As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnYG As CCWin.SkinControl.SkinButton
    Friend WithEvents cboJGXM As CCWin.SkinControl.SkinComboBox
End Class
