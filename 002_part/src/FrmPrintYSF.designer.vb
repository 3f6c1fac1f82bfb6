<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintYSF
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FrmPrintYSF
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmPrintYSF"
        Me.Text = "打印应收费"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btn241_14_2 As System.Windows.Forms.Button
    Friend WithEvents btn241_931 As System.Windows.Forms.Button
    Friend WithEvents btn241_14 As System.Windows.Forms.Button
    Friend WithEvents btn241_3_ye As System.Windows.Forms.Button
    Friend WithEvents btn241_3_2 As System.Windows.Forms.Button
    Friend WithEvents ckbLandScape As System.Windows.Forms.CheckBox
    Friend WithEvents btn12_9 As System.Windows.Forms.Button
    Friend WithEvents btn5_8 As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn18_8 As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtYS As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pgbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
