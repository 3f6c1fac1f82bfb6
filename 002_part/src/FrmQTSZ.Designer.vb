<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQTSZ
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtRY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdbSR As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZC As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton
    Friend WithEvents cboSZ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnSZ As CCWin.SkinControl.SkinButton
    Friend WithEvents btnVideo As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBankAccount As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvFile As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnElaom As CCWin.SkinControl.SkinButton
End Class
