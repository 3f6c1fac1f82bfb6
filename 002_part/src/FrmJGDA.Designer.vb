<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJGDA
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rdbZT = New System.Windows.Forms.RadioButton()
        Me.cboCXZT = New CCWin.SkinControl.SkinComboBox()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.rdbBM = New System.Windows.Forms.RadioButton()
        Me.txtCXXM = New System.Windows.Forms.TextBox()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.ToolGR = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.TabGR = New System.Windows.Forms.TabControl()
        Me.TabJBZL = New System.Windows.Forms.TabPage()
        Me.TabGRJJ = New System.Windows.Forms.TabPage()
        Me.TabLW = New System.Windows.Forms.TabPage()
        Me.rtbGRJJ = New System.Windows.Forms.RichTextBox()
        Me.rtbLW = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBM = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboXB = New CCWin.SkinControl.SkinComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSFZH = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboBM = New CCWin.SkinControl.SkinComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtZW = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboZT = New CCWin.SkinControl.SkinComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSJ = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtBZ = New System.Windows.Forms.TextBox()
        Me.Tools.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.ToolGR.SuspendLayout()
        Me.TabGR.SuspendLayout()
        Me.TabJBZL.SuspendLayout()
        Me.TabGRJJ.SuspendLayout()
        Me.TabLW.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbFind, Me.tsbAdd, Me.tsbEdit, Me.tsbDel})
        Me.Tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tools.Name = "Tools"
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'tsbAdd
        '
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "新增"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.dgvInfo)
        Me.pnlLeft.Controls.Add(Me.Panel3)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLeft.Name = "pnlLeft"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rdbZT)
        Me.Panel3.Controls.Add(Me.cboCXZT)
        Me.Panel3.Controls.Add(Me.rdbXM)
        Me.Panel3.Controls.Add(Me.rdbBM)
        Me.Panel3.Controls.Add(Me.txtCXXM)
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(560, 36)
        '
        'rdbZT
        '
        Me.rdbZT.Location = New System.Drawing.Point(8, 8)
        Me.rdbZT.Name = "rdbZT"
        Me.rdbZT.Size = New System.Drawing.Size(50, 22)
        Me.rdbZT.Text = "状态"
        '
        'cboCXZT
        '
        Me.cboCXZT.Items.AddRange(New Object() {"在职", "离职"})
        Me.cboCXZT.Location = New System.Drawing.Point(58, 8)
        Me.cboCXZT.Name = "cboCXZT"
        Me.cboCXZT.Size = New System.Drawing.Size(70, 20)
        Me.cboCXZT.Text = "在职"
        '
        'rdbXM
        '
        Me.rdbXM.Checked = True
        Me.rdbXM.Location = New System.Drawing.Point(140, 8)
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Size = New System.Drawing.Size(50, 22)
        Me.rdbXM.Text = "姓名"
        '
        'rdbBM
        '
        Me.rdbBM.Location = New System.Drawing.Point(190, 8)
        Me.rdbBM.Name = "rdbBM"
        Me.rdbBM.Size = New System.Drawing.Size(50, 22)
        Me.rdbBM.Text = "编号"
        '
        'txtCXXM
        '
        Me.txtCXXM.Location = New System.Drawing.Point(245, 8)
        Me.txtCXXM.Name = "txtCXXM"
        Me.txtCXXM.Size = New System.Drawing.Size(120, 21)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(380, 5)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAdd, Me.tsmEdit, Me.tsmDel})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'tsmAdd
        '
        Me.tsmAdd.Name = "tsmAdd"
        Me.tsmAdd.Text = "新增"
        '
        'tsmEdit
        '
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Text = "修改"
        '
        'tsmDel
        '
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Text = "删除"
        '
        'pnlInfo
        '
        Me.pnlInfo.Controls.Add(Me.TabGR)
        Me.pnlInfo.Controls.Add(Me.ToolGR)
        Me.pnlInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlInfo.Enabled = False
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(330, 560)
        '
        'ToolGR
        '
        Me.ToolGR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave})
        Me.ToolGR.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolGR.Name = "ToolGR"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'TabGR
        '
        Me.TabGR.Controls.Add(Me.TabJBZL)
        Me.TabGR.Controls.Add(Me.TabGRJJ)
        Me.TabGR.Controls.Add(Me.TabLW)
        Me.TabGR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabGR.Name = "TabGR"
        '
        'TabJBZL
        '
        Me.TabJBZL.Controls.Add(Me.Label2)
        Me.TabJBZL.Controls.Add(Me.txtBM)
        Me.TabJBZL.Controls.Add(Me.Label3)
        Me.TabJBZL.Controls.Add(Me.txtXM)
        Me.TabJBZL.Controls.Add(Me.Label4)
        Me.TabJBZL.Controls.Add(Me.cboXB)
        Me.TabJBZL.Controls.Add(Me.Label5)
        Me.TabJBZL.Controls.Add(Me.dtpCSRQ)
        Me.TabJBZL.Controls.Add(Me.Label6)
        Me.TabJBZL.Controls.Add(Me.txtSFZH)
        Me.TabJBZL.Controls.Add(Me.Label7)
        Me.TabJBZL.Controls.Add(Me.cboBM)
        Me.TabJBZL.Controls.Add(Me.Label8)
        Me.TabJBZL.Controls.Add(Me.txtZW)
        Me.TabJBZL.Controls.Add(Me.Label9)
        Me.TabJBZL.Controls.Add(Me.dtpRYRQ)
        Me.TabJBZL.Controls.Add(Me.Label10)
        Me.TabJBZL.Controls.Add(Me.cboZT)
        Me.TabJBZL.Controls.Add(Me.Label11)
        Me.TabJBZL.Controls.Add(Me.txtSJ)
        Me.TabJBZL.Controls.Add(Me.Label12)
        Me.TabJBZL.Controls.Add(Me.txtBZ)
        Me.TabJBZL.Name = "TabJBZL"
        Me.TabJBZL.Text = "基本资料"
        '
        'TabGRJJ
        '
        Me.TabGRJJ.Controls.Add(Me.rtbGRJJ)
        Me.TabGRJJ.Name = "TabGRJJ"
        Me.TabGRJJ.Text = "个人简介"
        '
        'TabLW
        '
        Me.TabLW.Controls.Add(Me.rtbLW)
        Me.TabLW.Name = "TabLW"
        Me.TabLW.Text = "论文"
        '
        'rtbGRJJ
        '
        Me.rtbGRJJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbGRJJ.Name = "rtbGRJJ"
        '
        'rtbLW
        '
        Me.rtbLW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbLW.Name = "rtbLW"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 20)
        Me.Label2.Text = "编号"
        '
        'txtBM
        '
        Me.txtBM.Location = New System.Drawing.Point(85, 15)
        Me.txtBM.Name = "txtBM"
        Me.txtBM.Size = New System.Drawing.Size(200, 21)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 20)
        Me.Label3.Text = "姓名"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(85, 45)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(200, 21)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(15, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 20)
        Me.Label4.Text = "性别"
        '
        'cboXB
        '
        Me.cboXB.Items.AddRange(New Object() {"男", "女"})
        Me.cboXB.Location = New System.Drawing.Point(85, 75)
        Me.cboXB.Name = "cboXB"
        Me.cboXB.Size = New System.Drawing.Size(200, 21)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 20)
        Me.Label5.Text = "出生日期"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpCSRQ.Location = New System.Drawing.Point(85, 105)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(200, 21)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(15, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 20)
        Me.Label6.Text = "身份证号"
        '
        'txtSFZH
        '
        Me.txtSFZH.Location = New System.Drawing.Point(85, 135)
        Me.txtSFZH.Name = "txtSFZH"
        Me.txtSFZH.Size = New System.Drawing.Size(200, 21)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 20)
        Me.Label7.Text = "部门"
        '
        'cboBM
        '
        Me.cboBM.Location = New System.Drawing.Point(85, 165)
        Me.cboBM.Name = "cboBM"
        Me.cboBM.Size = New System.Drawing.Size(200, 21)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(15, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 20)
        Me.Label8.Text = "职务"
        '
        'txtZW
        '
        Me.txtZW.Location = New System.Drawing.Point(85, 195)
        Me.txtZW.Name = "txtZW"
        Me.txtZW.Size = New System.Drawing.Size(200, 21)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(15, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 20)
        Me.Label9.Text = "入园日期"
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpRYRQ.Location = New System.Drawing.Point(85, 225)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(200, 21)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(15, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 20)
        Me.Label10.Text = "状态"
        '
        'cboZT
        '
        Me.cboZT.Items.AddRange(New Object() {"在职", "离职"})
        Me.cboZT.Location = New System.Drawing.Point(85, 255)
        Me.cboZT.Name = "cboZT"
        Me.cboZT.Size = New System.Drawing.Size(200, 21)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(15, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 20)
        Me.Label11.Text = "手机"
        '
        'txtSJ
        '
        Me.txtSJ.Location = New System.Drawing.Point(85, 285)
        Me.txtSJ.Name = "txtSJ"
        Me.txtSJ.Size = New System.Drawing.Size(200, 21)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(15, 318)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 20)
        Me.Label12.Text = "备注"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(85, 315)
        Me.txtBZ.Name = "txtBZ"
        Me.txtBZ.Size = New System.Drawing.Size(200, 21)
        '
        'FrmJGDA
        '
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlInfo)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmJGDA"
        Me.Text = "教工档案"
        Me.Tools.ResumeLayout(False)
        Me.pnlLeft.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.cmsInfo.ResumeLayout(False)
        Me.pnlInfo.ResumeLayout(False)
        Me.ToolGR.ResumeLayout(False)
        Me.TabGR.ResumeLayout(False)
        Me.TabJBZL.ResumeLayout(False)
        Me.TabGRJJ.ResumeLayout(False)
        Me.TabLW.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents TabGR As System.Windows.Forms.TabControl
    Friend WithEvents TabJBZL As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZSBH As System.Windows.Forms.TextBox
    Friend WithEvents txtJSZC As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtZW As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtQTFS As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtJTDZ As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSJ As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtJTDH As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSFZH As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabGRJJ As System.Windows.Forms.TabPage
    Friend WithEvents TabLW As System.Windows.Forms.TabPage
    Friend WithEvents ToolGR As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ptbGR As System.Windows.Forms.PictureBox
    Friend WithEvents txtZP As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rtbGRJJ As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbLW As System.Windows.Forms.RichTextBox
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents opdLL As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtCXXM As System.Windows.Forms.TextBox
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBM As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZT As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmLY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grbLY As System.Windows.Forms.GroupBox
    Friend WithEvents txtLYBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents dtpLYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtYHKH As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtWX As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtQQ As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAddress_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtEmail_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtMobile_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtName_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtWX_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtQQ_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtSFZH_lxr As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBM As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboGZBM As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboGZBZ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboXL As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboZZMM As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJG As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboMZ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboXB As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnClear As CCWin.SkinControl.SkinButton
    Friend WithEvents btnLL As CCWin.SkinControl.SkinButton
    Friend WithEvents cboCXZT As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboZT As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboLYYY As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboClass As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboGX_lxr As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
End Class
