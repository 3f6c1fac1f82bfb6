<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYECX
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtMQDH As System.Windows.Forms.TextBox
    Friend WithEvents rdbMQDH As System.Windows.Forms.RadioButton
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents rdbNJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZT As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJ As System.Windows.Forms.RadioButton
    Friend WithEvents txtFQDH As System.Windows.Forms.TextBox
    Friend WithEvents rdbFQDH As System.Windows.Forms.RadioButton
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnCopy As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboZT As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
End Class
