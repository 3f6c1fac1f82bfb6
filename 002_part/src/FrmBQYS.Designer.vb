<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBQYS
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
        Me.Name = "FrmBQYS"
        Me.Text = "报表预算"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkSum As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnExcel As CCWin.SkinControl.SkinButton
End Class
