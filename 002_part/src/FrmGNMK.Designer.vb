<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGNMK
	Inherits System.Windows.Forms.Form

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.chkSP = New System.Windows.Forms.CheckBox()
		Me.chkJK = New System.Windows.Forms.CheckBox()
		Me.chkPJ = New System.Windows.Forms.CheckBox()
		Me.chkJG = New System.Windows.Forms.CheckBox()
		Me.chkKQHS = New System.Windows.Forms.CheckBox()
		Me.chkWZGL = New System.Windows.Forms.CheckBox()
		Me.btnSave = New System.Windows.Forms.Button()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		Me.GroupBox1.Controls.Add(Me.chkSP)
		Me.GroupBox1.Controls.Add(Me.chkJK)
		Me.GroupBox1.Controls.Add(Me.chkPJ)
		Me.GroupBox1.Controls.Add(Me.chkJG)
		Me.GroupBox1.Controls.Add(Me.chkKQHS)
		Me.GroupBox1.Controls.Add(Me.chkWZGL)
		Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(300, 120)
		Me.GroupBox1.Text = "功能模块"
		Me.chkSP.AutoSize = True
		Me.chkSP.Checked = ModuleOn("SP")
		Me.chkSP.Location = New System.Drawing.Point(16, 24)
		Me.chkSP.Name = "chkSP"
		Me.chkSP.Text = "视频"
		Me.chkJK.AutoSize = True
		Me.chkJK.Checked = ModuleOn("JK")
		Me.chkJK.Location = New System.Drawing.Point(156, 24)
		Me.chkJK.Name = "chkJK"
		Me.chkJK.Text = "健康"
		Me.chkPJ.AutoSize = True
		Me.chkPJ.Checked = ModuleOn("PJ")
		Me.chkPJ.Location = New System.Drawing.Point(16, 54)
		Me.chkPJ.Name = "chkPJ"
		Me.chkPJ.Text = "评价"
		Me.chkJG.AutoSize = True
		Me.chkJG.Checked = ModuleOn("JG")
		Me.chkJG.Location = New System.Drawing.Point(156, 54)
		Me.chkJG.Name = "chkJG"
		Me.chkJG.Text = "教工"
		Me.chkKQHS.AutoSize = True
		Me.chkKQHS.Checked = ModuleOn("KQHS")
		Me.chkKQHS.Location = New System.Drawing.Point(16, 84)
		Me.chkKQHS.Name = "chkKQHS"
		Me.chkKQHS.Text = "考勤核算"
		Me.chkWZGL.AutoSize = True
		Me.chkWZGL.Checked = ModuleOn("WZGL")
		Me.chkWZGL.Location = New System.Drawing.Point(156, 84)
		Me.chkWZGL.Name = "chkWZGL"
		Me.chkWZGL.Text = "物资管理"
		Me.btnSave.Location = New System.Drawing.Point(237, 140)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(75, 25)
		Me.btnSave.Text = "保存"
		Me.ClientSize = New System.Drawing.Size(324, 177)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.btnSave)
		Me.Name = "FrmGNMK"
		Me.Text = "功能模块"
		AddHandler Me.chkSP.CheckedChanged, AddressOf Me.chkSP_CheckedChanged
		AddHandler Me.chkJK.CheckedChanged, AddressOf Me.chkJK_CheckedChanged
		AddHandler Me.chkPJ.CheckedChanged, AddressOf Me.chkPJ_CheckedChanged
		AddHandler Me.chkJG.CheckedChanged, AddressOf Me.chkJG_CheckedChanged
		AddHandler Me.chkKQHS.CheckedChanged, AddressOf Me.chkKQHS_CheckedChanged
		AddHandler Me.chkWZGL.CheckedChanged, AddressOf Me.chkWZGL_CheckedChanged
		AddHandler Me.btnSave.Click, AddressOf Me.btnSave_Click
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)
	End Sub


	Friend WithEvents chkSP As System.Windows.Forms.CheckBox
	Friend WithEvents chkJK As System.Windows.Forms.CheckBox
	Friend WithEvents chkPJ As System.Windows.Forms.CheckBox
	Friend WithEvents chkJG As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents lblTitle As System.Windows.Forms.Label
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnVideo As System.Windows.Forms.Button
	Friend WithEvents chkKQHS As System.Windows.Forms.CheckBox
	Friend WithEvents chkWZGL As System.Windows.Forms.CheckBox
End Class
