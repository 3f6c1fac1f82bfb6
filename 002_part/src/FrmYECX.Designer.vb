<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYECX
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdbNJ = New System.Windows.Forms.RadioButton()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.rdbBJ = New System.Windows.Forms.RadioButton()
        Me.cboBJ = New CCWin.SkinControl.SkinComboBox()
        Me.rdbZT = New System.Windows.Forms.RadioButton()
        Me.cboZT = New CCWin.SkinControl.SkinComboBox()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.rdbMQDH = New System.Windows.Forms.RadioButton()
        Me.txtMQDH = New System.Windows.Forms.TextBox()
        Me.rdbFQDH = New System.Windows.Forms.RadioButton()
        Me.txtFQDH = New System.Windows.Forms.TextBox()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdbNJ)
        Me.Panel1.Controls.Add(Me.cboNJ)
        Me.Panel1.Controls.Add(Me.rdbBJ)
        Me.Panel1.Controls.Add(Me.cboBJ)
        Me.Panel1.Controls.Add(Me.rdbZT)
        Me.Panel1.Controls.Add(Me.cboZT)
        Me.Panel1.Controls.Add(Me.rdbXM)
        Me.Panel1.Controls.Add(Me.txtXM)
        Me.Panel1.Controls.Add(Me.rdbMQDH)
        Me.Panel1.Controls.Add(Me.txtMQDH)
        Me.Panel1.Controls.Add(Me.rdbFQDH)
        Me.Panel1.Controls.Add(Me.txtFQDH)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 76)
        '
        'rdbNJ
        '
        Me.rdbNJ.AutoSize = True
        Me.rdbNJ.Location = New System.Drawing.Point(12, 14)
        Me.rdbNJ.Name = "rdbNJ"
        Me.rdbNJ.Text = "年级"
        '
        'cboNJ
        '
        Me.cboNJ.Location = New System.Drawing.Point(96, 12)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(120, 22)
        '
        'rdbBJ
        '
        Me.rdbBJ.AutoSize = True
        Me.rdbBJ.Location = New System.Drawing.Point(232, 14)
        Me.rdbBJ.Name = "rdbBJ"
        Me.rdbBJ.Text = "班级"
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(316, 12)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(120, 22)
        '
        'rdbZT
        '
        Me.rdbZT.AutoSize = True
        Me.rdbZT.Location = New System.Drawing.Point(452, 14)
        Me.rdbZT.Name = "rdbZT"
        Me.rdbZT.Text = "状态"
        '
        'cboZT
        '
        Me.cboZT.Items.AddRange(New Object() {"在园", "离园"})
        Me.cboZT.Location = New System.Drawing.Point(536, 12)
        Me.cboZT.Name = "cboZT"
        Me.cboZT.Size = New System.Drawing.Size(120, 22)
        '
        'rdbXM
        '
        Me.rdbXM.AutoSize = True
        Me.rdbXM.Location = New System.Drawing.Point(12, 44)
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Text = "姓名"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(96, 42)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(120, 22)
        '
        'rdbMQDH
        '
        Me.rdbMQDH.AutoSize = True
        Me.rdbMQDH.Location = New System.Drawing.Point(232, 44)
        Me.rdbMQDH.Name = "rdbMQDH"
        Me.rdbMQDH.Text = "母亲电话"
        '
        'txtMQDH
        '
        Me.txtMQDH.Location = New System.Drawing.Point(316, 42)
        Me.txtMQDH.Name = "txtMQDH"
        Me.txtMQDH.Size = New System.Drawing.Size(120, 22)
        '
        'rdbFQDH
        '
        Me.rdbFQDH.AutoSize = True
        Me.rdbFQDH.Location = New System.Drawing.Point(452, 44)
        Me.rdbFQDH.Name = "rdbFQDH"
        Me.rdbFQDH.Text = "父亲电话"
        '
        'txtFQDH
        '
        Me.txtFQDH.Location = New System.Drawing.Point(536, 42)
        Me.txtFQDH.Name = "txtFQDH"
        Me.txtFQDH.Size = New System.Drawing.Size(120, 22)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(680, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(70, 28)
        Me.btnClose.Text = "关闭"
        '
        'FrmYECX
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmYECX"
        Me.Text = "幼儿查询"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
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
