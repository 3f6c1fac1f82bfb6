<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRJGL
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tlsBCJL = New System.Windows.Forms.ToolStrip()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboPark = New CCWin.SkinControl.SkinComboBox()
        Me.btnFind = New CCWin.SkinControl.SkinButton()
        Me.btnCancel = New CCWin.SkinControl.SkinButton()
        Me.grbInfo = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtBT = New System.Windows.Forms.TextBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.cboSXR = New CCWin.SkinControl.SkinComboBox()
        Me.dgvFile = New CCWin.SkinControl.SkinDataGridView()
        Me.txtZW = New System.Windows.Forms.TextBox()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.tlsBCJL.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grbInfo.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlsBCJL
        '
        Me.tlsBCJL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit})
        Me.tlsBCJL.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlsBCJL.Name = "tlsBCJL"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cboPark)
        Me.Panel1.Controls.Add(Me.btnFind)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 38)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.Text = "园区"
        '
        'cboPark
        '
        Me.cboPark.Location = New System.Drawing.Point(50, 8)
        Me.cboPark.Name = "cboPark"
        Me.cboPark.Size = New System.Drawing.Size(150, 20)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(215, 6)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 25)
        Me.btnFind.Text = "查询"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(300, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Text = "关闭"
        '
        'grbInfo
        '
        Me.grbInfo.Controls.Add(Me.txtZW)
        Me.grbInfo.Controls.Add(Me.dgvFile)
        Me.grbInfo.Controls.Add(Me.Panel2)
        Me.grbInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.grbInfo.Enabled = False
        Me.grbInfo.Name = "grbInfo"
        Me.grbInfo.Size = New System.Drawing.Size(420, 500)
        Me.grbInfo.Text = "日记"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtBT)
        Me.Panel2.Controls.Add(Me.dtpDate)
        Me.Panel2.Controls.Add(Me.cboSXR)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(414, 60)
        '
        'txtBT
        '
        Me.txtBT.Location = New System.Drawing.Point(5, 5)
        Me.txtBT.Name = "txtBT"
        Me.txtBT.Size = New System.Drawing.Size(400, 21)
        '
        'dtpDate
        '
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Location = New System.Drawing.Point(5, 33)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(150, 21)
        '
        'cboSXR
        '
        Me.cboSXR.Location = New System.Drawing.Point(165, 33)
        Me.cboSXR.Name = "cboSXR"
        Me.cboSXR.Size = New System.Drawing.Size(150, 20)
        '
        'dgvFile
        '
        Me.dgvFile.AllowUserToAddRows = False
        Me.dgvFile.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvFile.Name = "dgvFile"
        Me.dgvFile.ReadOnly = True
        Me.dgvFile.Size = New System.Drawing.Size(414, 120)
        '
        'txtZW
        '
        Me.txtZW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtZW.Multiline = True
        Me.txtZW.Name = "txtZW"
        Me.txtZW.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'timeInfo
        '
        '
        'FrmRJGL
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.grbInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tlsBCJL)
        Me.Name = "FrmRJGL"
        Me.Text = "日记管理"
        Me.tlsBCJL.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.grbInfo.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgvFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        AddHandler Me.timeInfo.Tick, AddressOf Me.timeInfo_Tick
        AddHandler Me.btnFind.Click, AddressOf Me.btnFind_Click
        AddHandler Me.cboPark.SelectedValueChanged, AddressOf Me.cboPark_SelectedValueChanged
    End Sub

    Friend WithEvents pnlRJJL As System.Windows.Forms.Panel
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtBT As System.Windows.Forms.TextBox
    Friend WithEvents lblBT As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents txtZW As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents tlsBCJL As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnCancel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton
    Friend WithEvents cboSXR As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnElaom As CCWin.SkinControl.SkinButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvFile As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents tsbDisplayImage As System.Windows.Forms.ToolStripButton
End Class
