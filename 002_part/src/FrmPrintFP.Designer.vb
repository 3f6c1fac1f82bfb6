<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintFP
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FrmPrintFP
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Name = "FrmPrintFP"
        Me.Text = "打印发票"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents txtZL As System.Windows.Forms.TextBox
    Friend WithEvents txtYS As System.Windows.Forms.TextBox
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pgbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AxGRDisplayViewer1 As gregn6Lib.GRDisplayViewer
    Friend WithEvents ckbLandScape As System.Windows.Forms.CheckBox
    Friend WithEvents btnA4 As CCWin.SkinControl.SkinButton
    Friend WithEvents btnCancel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnPrint As CCWin.SkinControl.SkinButton
    Friend WithEvents btn5_8 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn12_9 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_3_2 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_3_ye As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_14 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_931 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_14_2 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn18_8 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_931_TD As CCWin.SkinControl.SkinButton
    Friend WithEvents btn225_126 As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btn241_Logo As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_3_logo As CCWin.SkinControl.SkinButton
    Friend WithEvents btn80 As CCWin.SkinControl.SkinButton
    Friend WithEvents btn241_3_Aibei As CCWin.SkinControl.SkinButton
    Friend WithEvents btnTD_18 As CCWin.SkinControl.SkinButton
End Class
