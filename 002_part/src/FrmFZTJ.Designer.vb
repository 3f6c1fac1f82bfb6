<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFZTJ
	Inherits System.Windows.Forms.Form

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.cboCZY = New CCWin.SkinControl.SkinComboBox()
		Me.btnClose = New CCWin.SkinControl.SkinButton()
		Me.dgvXM = New CCWin.SkinControl.SkinDataGridView()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		Me.GroupBox1.Controls.Add(Me.cboCZY)
		Me.GroupBox1.Controls.Add(Me.btnClose)
		Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(800, 50)
		Me.cboCZY.Location = New System.Drawing.Point(12, 18)
		Me.cboCZY.Name = "cboCZY"
		Me.cboCZY.Size = New System.Drawing.Size(120, 20)
		Me.btnClose.Location = New System.Drawing.Point(150, 16)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(75, 25)
		Me.btnClose.Text = "关闭"
		Me.dgvXM.Dock = System.Windows.Forms.DockStyle.Fill
		Me.dgvXM.Name = "dgvXM"
		Me.ClientSize = New System.Drawing.Size(800, 500)
		Me.Controls.Add(Me.dgvXM)
		Me.Controls.Add(Me.GroupBox1)
		Me.Name = "FrmFZTJ"
		Me.Text = "分组统计"
		AddHandler Me.cboCZY.Click, AddressOf Me.cboCZY_Click
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub

	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents txtXM As System.Windows.Forms.TextBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents lblZT As System.Windows.Forms.Label
	Friend WithEvents lblXM As System.Windows.Forms.Label
	Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents btnExcel As CCWin.SkinControl.SkinButton
	Friend WithEvents cboCZY As CCWin.SkinControl.SkinComboBox
	Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
	Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
	Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
	Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
	Friend WithEvents dgvXM As CCWin.SkinControl.SkinDataGridView
	Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
End Class
