<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKQJL
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.rdbNJ = New System.Windows.Forms.RadioButton()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.rdbBJ = New System.Windows.Forms.RadioButton()
        Me.cboBJ = New CCWin.SkinControl.SkinComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.btnCopy = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdbXM, Me.txtXM, Me.rdbNJ, Me.cboNJ, Me.rdbBJ, Me.cboBJ, Me.Label2, Me.dtpBegin, Me.Label3, Me.dtpEnd, Me.btnCopy, Me.btnClose})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 70)
        '
        'rdbXM
        '
        Me.rdbXM.Checked = True
        Me.rdbXM.Location = New System.Drawing.Point(10, 8)
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Size = New System.Drawing.Size(55, 22)
        Me.rdbXM.Text = "姓名"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(65, 8)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(110, 21)
        '
        'rdbNJ
        '
        Me.rdbNJ.Location = New System.Drawing.Point(190, 8)
        Me.rdbNJ.Name = "rdbNJ"
        Me.rdbNJ.Size = New System.Drawing.Size(55, 22)
        Me.rdbNJ.Text = "年级"
        '
        'cboNJ
        '
        Me.cboNJ.Enabled = False
        Me.cboNJ.Location = New System.Drawing.Point(245, 8)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(110, 20)
        '
        'rdbBJ
        '
        Me.rdbBJ.Location = New System.Drawing.Point(370, 8)
        Me.rdbBJ.Name = "rdbBJ"
        Me.rdbBJ.Size = New System.Drawing.Size(55, 22)
        Me.rdbBJ.Text = "班级"
        '
        'cboBJ
        '
        Me.cboBJ.Enabled = False
        Me.cboBJ.Location = New System.Drawing.Point(425, 8)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(110, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Label2.Text = "开始日期"
        '
        'dtpBegin
        '
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegin.Location = New System.Drawing.Point(65, 38)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(190, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.Text = "结束日期"
        '
        'dtpEnd
        '
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEnd.Location = New System.Drawing.Point(245, 38)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(560, 36)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 25)
        Me.btnCopy.Text = "导出"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(645, 36)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        '
        'FrmKQJL
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmKQJL"
        Me.Text = "考勤记录"
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.btnClose.Click, AddressOf Me.btnClose_Click
        AddHandler Me.rdbBJ.CheckedChanged, AddressOf Me.rdbBJ_CheckedChanged
        AddHandler Me.rdbNJ.CheckedChanged, AddressOf Me.rdbNJ_CheckedChanged
        AddHandler Me.rdbXM.CheckedChanged, AddressOf Me.rdbXM_CheckedChanged
        AddHandler Me.cboBJ.SelectedIndexChanged, AddressOf Me.cboBJ_SelectedIndexChanged
        AddHandler Me.cboNJ.SelectedIndexChanged, AddressOf Me.cboNJ_SelectedIndexChanged
        AddHandler Me.txtXM.TextChanged, AddressOf Me.txtXM_TextChanged
        AddHandler Me.btnCopy.Click, AddressOf Me.btnCopy_Click
        AddHandler Me.dtpBegin.CloseUp, AddressOf Me.dtpBegin_CloseUp
        AddHandler Me.dtpEnd.CloseUp, AddressOf Me.dtpEnd_CloseUp
    End Sub

    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents rdbNJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJ As System.Windows.Forms.RadioButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnCopy As CCWin.SkinControl.SkinButton
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
End Class
