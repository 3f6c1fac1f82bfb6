<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPark
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.grbYQGL = New System.Windows.Forms.GroupBox()
        Me.txtMC = New System.Windows.Forms.TextBox()
        Me.cboLB = New System.Windows.Forms.ComboBox()
        Me.cboXZ = New System.Windows.Forms.ComboBox()
        Me.cboLJ = New System.Windows.Forms.ComboBox()
        Me.cboSF = New System.Windows.Forms.ComboBox()
        Me.cboYZ = New System.Windows.Forms.ComboBox()
        Me.txtSSBL = New System.Windows.Forms.TextBox()
        Me.cboTFSD = New System.Windows.Forms.ComboBox()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.txtYB = New System.Windows.Forms.TextBox()
        Me.txtLXR = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        Me.Tools.SuspendLayout()
        Me.grbYQGL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.Tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tools.Name = "Tools"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'grbYQGL
        '
        Me.grbYQGL.Controls.Add(Me.txtMC)
        Me.grbYQGL.Controls.Add(Me.cboLB)
        Me.grbYQGL.Controls.Add(Me.cboXZ)
        Me.grbYQGL.Controls.Add(Me.cboLJ)
        Me.grbYQGL.Controls.Add(Me.cboSF)
        Me.grbYQGL.Controls.Add(Me.cboYZ)
        Me.grbYQGL.Controls.Add(Me.txtSSBL)
        Me.grbYQGL.Controls.Add(Me.cboTFSD)
        Me.grbYQGL.Controls.Add(Me.txtTel)
        Me.grbYQGL.Controls.Add(Me.txtAddress)
        Me.grbYQGL.Controls.Add(Me.txtYB)
        Me.grbYQGL.Controls.Add(Me.txtLXR)
        Me.grbYQGL.Controls.Add(Me.txtEmail)
        Me.grbYQGL.Controls.Add(Me.cboStatus)
        Me.grbYQGL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbYQGL.Name = "grbYQGL"
        Me.grbYQGL.Text = "园区信息"
        '
        'txtMC
        '
        Me.txtMC.Location = New System.Drawing.Point(15, 25)
        Me.txtMC.Name = "txtMC"
        Me.txtMC.Size = New System.Drawing.Size(220, 21)
        Me.txtMC.TabIndex = 0
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(275, 25)
        Me.cboLB.Name = "cboLB"
        Me.cboLB.Size = New System.Drawing.Size(220, 21)
        Me.cboLB.TabIndex = 1
        '
        'cboXZ
        '
        Me.cboXZ.Location = New System.Drawing.Point(15, 55)
        Me.cboXZ.Name = "cboXZ"
        Me.cboXZ.Size = New System.Drawing.Size(220, 21)
        Me.cboXZ.TabIndex = 2
        '
        'cboLJ
        '
        Me.cboLJ.Location = New System.Drawing.Point(275, 55)
        Me.cboLJ.Name = "cboLJ"
        Me.cboLJ.Size = New System.Drawing.Size(220, 21)
        Me.cboLJ.TabIndex = 3
        '
        'cboSF
        '
        Me.cboSF.Location = New System.Drawing.Point(15, 85)
        Me.cboSF.Name = "cboSF"
        Me.cboSF.Size = New System.Drawing.Size(220, 21)
        Me.cboSF.TabIndex = 4
        '
        'cboYZ
        '
        Me.cboYZ.Location = New System.Drawing.Point(275, 85)
        Me.cboYZ.Name = "cboYZ"
        Me.cboYZ.Size = New System.Drawing.Size(220, 21)
        Me.cboYZ.TabIndex = 5
        '
        'txtSSBL
        '
        Me.txtSSBL.Location = New System.Drawing.Point(15, 115)
        Me.txtSSBL.Name = "txtSSBL"
        Me.txtSSBL.Size = New System.Drawing.Size(220, 21)
        Me.txtSSBL.TabIndex = 6
        '
        'cboTFSD
        '
        Me.cboTFSD.Location = New System.Drawing.Point(275, 115)
        Me.cboTFSD.Name = "cboTFSD"
        Me.cboTFSD.Size = New System.Drawing.Size(220, 21)
        Me.cboTFSD.TabIndex = 7
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(15, 145)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(220, 21)
        Me.txtTel.TabIndex = 8
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(275, 145)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(220, 21)
        Me.txtAddress.TabIndex = 9
        '
        'txtYB
        '
        Me.txtYB.Location = New System.Drawing.Point(15, 175)
        Me.txtYB.Name = "txtYB"
        Me.txtYB.Size = New System.Drawing.Size(220, 21)
        Me.txtYB.TabIndex = 10
        '
        'txtLXR
        '
        Me.txtLXR.Location = New System.Drawing.Point(275, 175)
        Me.txtLXR.Name = "txtLXR"
        Me.txtLXR.Size = New System.Drawing.Size(220, 21)
        Me.txtLXR.TabIndex = 11
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(15, 205)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(220, 21)
        Me.txtEmail.TabIndex = 12
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(275, 205)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(220, 21)
        Me.cboStatus.TabIndex = 13
        '
        'FrmPark
        '
        Me.ClientSize = New System.Drawing.Size(560, 300)
        Me.Controls.Add(Me.grbYQGL)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmPark"
        Me.Text = "园区设置"
        Me.Tools.ResumeLayout(False)
        Me.grbYQGL.ResumeLayout(False)
        Me.ResumeLayout(False)
        AddHandler Me.tsbClose.Click, AddressOf Me.OnClose
        AddHandler Me.txtMC.KeyPress, AddressOf Me.txtMC_KeyPress
        AddHandler Me.cboXZ.KeyPress, AddressOf Me.cboXZ_KeyPress
        AddHandler Me.cboLJ.KeyPress, AddressOf Me.cboLJ_KeyPress
        AddHandler Me.cboSF.KeyPress, AddressOf Me.cboSF_KeyPress
        AddHandler Me.cboYZ.KeyPress, AddressOf Me.cboYZ_KeyPress
        AddHandler Me.txtSSBL.KeyPress, AddressOf Me.txtSSBL_KeyPress
        AddHandler Me.cboTFSD.KeyPress, AddressOf Me.cboTFSD_KeyPress
        AddHandler Me.txtTel.KeyPress, AddressOf Me.txtTel_KeyPress
        AddHandler Me.txtAddress.KeyPress, AddressOf Me.txtAddress_KeyPress
        AddHandler Me.txtYB.KeyPress, AddressOf Me.txtYB_KeyPress
        AddHandler Me.txtLXR.KeyPress, AddressOf Me.txtLXR_KeyPress
        AddHandler Me.txtEmail.KeyPress, AddressOf Me.txtEmail_KeyPress
        AddHandler Me.cboStatus.KeyPress, AddressOf Me.cboStatus_KeyPress
    End Sub

    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents grbYQGL As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtLXR As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtYB As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSSBL As System.Windows.Forms.TextBox
    Friend WithEvents cboTFSD As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboYZ As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboSF As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboLJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboXZ As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCenter As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMC As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
