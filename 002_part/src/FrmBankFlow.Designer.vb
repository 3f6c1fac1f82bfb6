<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBankFlow
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.SuspendLayout()
        Me.btnClose.Location = New System.Drawing.Point(12, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "FrmBankFlow"
        Me.Text = "银行流水"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents dtpEnd As DateTimePicker
    Friend WithEvents dtpBegin As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents stsZT As StatusStrip
    Friend WithEvents tslZT As ToolStripStatusLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents ctmInfo As ContextMenuStrip
    Friend WithEvents tsmDelete As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents tsmClose As ToolStripMenuItem
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnCopy As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBankAccount As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnPrint As CCWin.SkinControl.SkinButton
End Class
