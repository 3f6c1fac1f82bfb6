<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBankAccount
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.SuspendLayout()
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.Tools.Name = "Tools"
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmBankAccount"
        Me.Text = "银行账户"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtFocus As System.Windows.Forms.TextBox
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents cboPark As System.Windows.Forms.ComboBox
End Class
