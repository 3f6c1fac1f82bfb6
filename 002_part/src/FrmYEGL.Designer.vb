<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYEGL
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dgvTemp = New CCWin.SkinControl.SkinDataGridView()
        Me.grbLY = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New CCWin.SkinControl.SkinButton()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.cboSex_C = New CCWin.SkinControl.SkinComboBox()
        Me.cboMZ_C = New CCWin.SkinControl.SkinComboBox()
        Me.cboBJ_C = New CCWin.SkinControl.SkinComboBox()
        Me.cboRYXS_C = New CCWin.SkinControl.SkinComboBox()
        Me.cboZT_C = New CCWin.SkinControl.SkinComboBox()
        Me.dtpRYRQ_C = New System.Windows.Forms.DateTimePicker()
        Me.grbYEXX = New System.Windows.Forms.GroupBox()
        Me.lblXH_add = New System.Windows.Forms.Label()
        Me.txtXH = New System.Windows.Forms.TextBox()
        Me.lblXM = New System.Windows.Forms.Label()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.lblXB = New System.Windows.Forms.Label()
        Me.cboXB = New CCWin.SkinControl.SkinComboBox()
        Me.lblCSRQ = New System.Windows.Forms.Label()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.lblMZ = New System.Windows.Forms.Label()
        Me.cboMZ = New CCWin.SkinControl.SkinComboBox()
        Me.lblJG = New System.Windows.Forms.Label()
        Me.cboJG = New CCWin.SkinControl.SkinComboBox()
        Me.lblDZ = New System.Windows.Forms.Label()
        Me.txtDZ = New System.Windows.Forms.TextBox()
        Me.lblFQXM = New System.Windows.Forms.Label()
        Me.txtFQXM = New System.Windows.Forms.TextBox()
        Me.lblFQDH = New System.Windows.Forms.Label()
        Me.txtFQDH = New System.Windows.Forms.TextBox()
        Me.lblMQXM = New System.Windows.Forms.Label()
        Me.txtMQXM = New System.Windows.Forms.TextBox()
        Me.lblMQDH = New System.Windows.Forms.Label()
        Me.txtMQDH = New System.Windows.Forms.TextBox()
        Me.lblRYRQ = New System.Windows.Forms.Label()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPark = New CCWin.SkinControl.SkinComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.lblBJ = New System.Windows.Forms.Label()
        Me.cboBJ_add = New CCWin.SkinControl.SkinComboBox()
        Me.lblZT = New System.Windows.Forms.Label()
        Me.cboZT = New CCWin.SkinControl.SkinComboBox()
        Me.btnSave = New CCWin.SkinControl.SkinButton()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.tsbPLGL = New System.Windows.Forms.ToolStripButton()
        Me.tsbDownCard = New System.Windows.Forms.ToolStripButton()
        Me.tslName = New System.Windows.Forms.ToolStripLabel()
        Me.tstName = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbSX = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.grbLY.SuspendLayout()
        Me.dgvInfo.SuspendLayout()
        Me.grbYEXX.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvTemp
        '
        Me.dgvTemp.AllowUserToAddRows = False
        Me.dgvTemp.Location = New System.Drawing.Point(200, 120)
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.ReadOnly = True
        Me.dgvTemp.Size = New System.Drawing.Size(240, 200)
        Me.dgvTemp.Visible = False
        '
        'grbLY
        '
        Me.grbLY.Controls.Add(Me.btnCancel)
        Me.grbLY.Location = New System.Drawing.Point(200, 120)
        Me.grbLY.Name = "grbLY"
        Me.grbLY.Size = New System.Drawing.Size(300, 120)
        Me.grbLY.Text = "离园"
        Me.grbLY.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 80)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 28)
        Me.btnCancel.Text = "取消"
        '
        'dgvInfo
        '
        Me.dgvInfo.Controls.Add(Me.cboSex_C)
        Me.dgvInfo.Controls.Add(Me.cboMZ_C)
        Me.dgvInfo.Controls.Add(Me.cboBJ_C)
        Me.dgvInfo.Controls.Add(Me.cboRYXS_C)
        Me.dgvInfo.Controls.Add(Me.cboZT_C)
        Me.dgvInfo.Controls.Add(Me.dtpRYRQ_C)
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'cboSex_C
        '
        Me.cboSex_C.Items.AddRange(New Object() {"男", "女"})
        Me.cboSex_C.Name = "cboSex_C"
        Me.cboSex_C.Size = New System.Drawing.Size(100, 22)
        Me.cboSex_C.Visible = False
        '
        'cboMZ_C
        '
        Me.cboMZ_C.Name = "cboMZ_C"
        Me.cboMZ_C.Size = New System.Drawing.Size(100, 22)
        Me.cboMZ_C.Visible = False
        '
        'cboBJ_C
        '
        Me.cboBJ_C.Name = "cboBJ_C"
        Me.cboBJ_C.Size = New System.Drawing.Size(100, 22)
        Me.cboBJ_C.Visible = False
        '
        'cboRYXS_C
        '
        Me.cboRYXS_C.Name = "cboRYXS_C"
        Me.cboRYXS_C.Size = New System.Drawing.Size(100, 22)
        Me.cboRYXS_C.Visible = False
        '
        'cboZT_C
        '
        Me.cboZT_C.Items.AddRange(New Object() {"在园", "离园"})
        Me.cboZT_C.Name = "cboZT_C"
        Me.cboZT_C.Size = New System.Drawing.Size(100, 22)
        Me.cboZT_C.Visible = False
        '
        'dtpRYRQ_C
        '
        Me.dtpRYRQ_C.Name = "dtpRYRQ_C"
        Me.dtpRYRQ_C.Size = New System.Drawing.Size(120, 21)
        Me.dtpRYRQ_C.Visible = False
        '
        'grbYEXX
        '
        Me.grbYEXX.Controls.Add(Me.lblXH_add)
        Me.grbYEXX.Controls.Add(Me.txtXH)
        Me.grbYEXX.Controls.Add(Me.lblXM)
        Me.grbYEXX.Controls.Add(Me.txtXM)
        Me.grbYEXX.Controls.Add(Me.lblXB)
        Me.grbYEXX.Controls.Add(Me.cboXB)
        Me.grbYEXX.Controls.Add(Me.lblCSRQ)
        Me.grbYEXX.Controls.Add(Me.dtpCSRQ)
        Me.grbYEXX.Controls.Add(Me.lblMZ)
        Me.grbYEXX.Controls.Add(Me.cboMZ)
        Me.grbYEXX.Controls.Add(Me.lblJG)
        Me.grbYEXX.Controls.Add(Me.cboJG)
        Me.grbYEXX.Controls.Add(Me.lblDZ)
        Me.grbYEXX.Controls.Add(Me.txtDZ)
        Me.grbYEXX.Controls.Add(Me.lblFQXM)
        Me.grbYEXX.Controls.Add(Me.txtFQXM)
        Me.grbYEXX.Controls.Add(Me.lblFQDH)
        Me.grbYEXX.Controls.Add(Me.txtFQDH)
        Me.grbYEXX.Controls.Add(Me.lblMQXM)
        Me.grbYEXX.Controls.Add(Me.txtMQXM)
        Me.grbYEXX.Controls.Add(Me.lblMQDH)
        Me.grbYEXX.Controls.Add(Me.txtMQDH)
        Me.grbYEXX.Controls.Add(Me.lblRYRQ)
        Me.grbYEXX.Controls.Add(Me.dtpRYRQ)
        Me.grbYEXX.Controls.Add(Me.Label3)
        Me.grbYEXX.Controls.Add(Me.cboPark)
        Me.grbYEXX.Controls.Add(Me.Label4)
        Me.grbYEXX.Controls.Add(Me.cboNJ)
        Me.grbYEXX.Controls.Add(Me.lblBJ)
        Me.grbYEXX.Controls.Add(Me.cboBJ_add)
        Me.grbYEXX.Controls.Add(Me.lblZT)
        Me.grbYEXX.Controls.Add(Me.cboZT)
        Me.grbYEXX.Controls.Add(Me.btnSave)
        Me.grbYEXX.Dock = System.Windows.Forms.DockStyle.Right
        Me.grbYEXX.Name = "grbYEXX"
        Me.grbYEXX.Size = New System.Drawing.Size(290, 500)
        Me.grbYEXX.Text = "幼儿信息"
        '
        'lblXH_add
        '
        Me.lblXH_add.AutoSize = True
        Me.lblXH_add.Location = New System.Drawing.Point(10, 26)
        Me.lblXH_add.Name = "lblXH_add"
        Me.lblXH_add.Text = "学号"
        '
        'txtXH
        '
        Me.txtXH.Location = New System.Drawing.Point(80, 22)
        Me.txtXH.Name = "txtXH"
        Me.txtXH.Size = New System.Drawing.Size(196, 21)
        '
        'lblXM
        '
        Me.lblXM.AutoSize = True
        Me.lblXM.Location = New System.Drawing.Point(10, 52)
        Me.lblXM.Name = "lblXM"
        Me.lblXM.Text = "姓名"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(80, 48)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(196, 21)
        '
        'lblXB
        '
        Me.lblXB.AutoSize = True
        Me.lblXB.Location = New System.Drawing.Point(10, 78)
        Me.lblXB.Name = "lblXB"
        Me.lblXB.Text = "性别"
        '
        'cboXB
        '
        Me.cboXB.Items.AddRange(New Object() {"男", "女"})
        Me.cboXB.Location = New System.Drawing.Point(80, 74)
        Me.cboXB.Name = "cboXB"
        Me.cboXB.Size = New System.Drawing.Size(196, 21)
        '
        'lblCSRQ
        '
        Me.lblCSRQ.AutoSize = True
        Me.lblCSRQ.Location = New System.Drawing.Point(10, 104)
        Me.lblCSRQ.Name = "lblCSRQ"
        Me.lblCSRQ.Text = "出生日期"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCSRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCSRQ.Location = New System.Drawing.Point(80, 100)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(196, 21)
        '
        'lblMZ
        '
        Me.lblMZ.AutoSize = True
        Me.lblMZ.Location = New System.Drawing.Point(10, 130)
        Me.lblMZ.Name = "lblMZ"
        Me.lblMZ.Text = "民族"
        '
        'cboMZ
        '
        Me.cboMZ.Location = New System.Drawing.Point(80, 126)
        Me.cboMZ.Name = "cboMZ"
        Me.cboMZ.Size = New System.Drawing.Size(196, 21)
        '
        'lblJG
        '
        Me.lblJG.AutoSize = True
        Me.lblJG.Location = New System.Drawing.Point(10, 156)
        Me.lblJG.Name = "lblJG"
        Me.lblJG.Text = "籍贯"
        '
        'cboJG
        '
        Me.cboJG.Location = New System.Drawing.Point(80, 152)
        Me.cboJG.Name = "cboJG"
        Me.cboJG.Size = New System.Drawing.Size(196, 21)
        '
        'lblDZ
        '
        Me.lblDZ.AutoSize = True
        Me.lblDZ.Location = New System.Drawing.Point(10, 182)
        Me.lblDZ.Name = "lblDZ"
        Me.lblDZ.Text = "住址"
        '
        'txtDZ
        '
        Me.txtDZ.Location = New System.Drawing.Point(80, 178)
        Me.txtDZ.Name = "txtDZ"
        Me.txtDZ.Size = New System.Drawing.Size(196, 21)
        '
        'lblFQXM
        '
        Me.lblFQXM.AutoSize = True
        Me.lblFQXM.Location = New System.Drawing.Point(10, 208)
        Me.lblFQXM.Name = "lblFQXM"
        Me.lblFQXM.Text = "父亲姓名"
        '
        'txtFQXM
        '
        Me.txtFQXM.Location = New System.Drawing.Point(80, 204)
        Me.txtFQXM.Name = "txtFQXM"
        Me.txtFQXM.Size = New System.Drawing.Size(196, 21)
        '
        'lblFQDH
        '
        Me.lblFQDH.AutoSize = True
        Me.lblFQDH.Location = New System.Drawing.Point(10, 234)
        Me.lblFQDH.Name = "lblFQDH"
        Me.lblFQDH.Text = "父亲电话"
        '
        'txtFQDH
        '
        Me.txtFQDH.Location = New System.Drawing.Point(80, 230)
        Me.txtFQDH.Name = "txtFQDH"
        Me.txtFQDH.Size = New System.Drawing.Size(196, 21)
        '
        'lblMQXM
        '
        Me.lblMQXM.AutoSize = True
        Me.lblMQXM.Location = New System.Drawing.Point(10, 260)
        Me.lblMQXM.Name = "lblMQXM"
        Me.lblMQXM.Text = "母亲姓名"
        '
        'txtMQXM
        '
        Me.txtMQXM.Location = New System.Drawing.Point(80, 256)
        Me.txtMQXM.Name = "txtMQXM"
        Me.txtMQXM.Size = New System.Drawing.Size(196, 21)
        '
        'lblMQDH
        '
        Me.lblMQDH.AutoSize = True
        Me.lblMQDH.Location = New System.Drawing.Point(10, 286)
        Me.lblMQDH.Name = "lblMQDH"
        Me.lblMQDH.Text = "母亲电话"
        '
        'txtMQDH
        '
        Me.txtMQDH.Location = New System.Drawing.Point(80, 282)
        Me.txtMQDH.Name = "txtMQDH"
        Me.txtMQDH.Size = New System.Drawing.Size(196, 21)
        '
        'lblRYRQ
        '
        Me.lblRYRQ.AutoSize = True
        Me.lblRYRQ.Location = New System.Drawing.Point(10, 312)
        Me.lblRYRQ.Name = "lblRYRQ"
        Me.lblRYRQ.Text = "入园日期"
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(80, 308)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(196, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 338)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "园区"
        '
        'cboPark
        '
        Me.cboPark.Location = New System.Drawing.Point(80, 334)
        Me.cboPark.Name = "cboPark"
        Me.cboPark.Size = New System.Drawing.Size(196, 21)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "年级"
        '
        'cboNJ
        '
        Me.cboNJ.Location = New System.Drawing.Point(80, 360)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(196, 21)
        '
        'lblBJ
        '
        Me.lblBJ.AutoSize = True
        Me.lblBJ.Location = New System.Drawing.Point(10, 390)
        Me.lblBJ.Name = "lblBJ"
        Me.lblBJ.Text = "班级"
        '
        'cboBJ_add
        '
        Me.cboBJ_add.Location = New System.Drawing.Point(80, 386)
        Me.cboBJ_add.Name = "cboBJ_add"
        Me.cboBJ_add.Size = New System.Drawing.Size(196, 21)
        '
        'lblZT
        '
        Me.lblZT.AutoSize = True
        Me.lblZT.Location = New System.Drawing.Point(10, 416)
        Me.lblZT.Name = "lblZT"
        Me.lblZT.Text = "状态"
        '
        'cboZT
        '
        Me.cboZT.Items.AddRange(New Object() {"在园", "离园"})
        Me.cboZT.Location = New System.Drawing.Point(80, 412)
        Me.cboZT.Name = "cboZT"
        Me.cboZT.Size = New System.Drawing.Size(196, 21)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(80, 442)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 28)
        Me.btnSave.Text = "保存"
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit, Me.tsbSave, Me.tsbCopy, Me.tsbDel, Me.tsbPLGL, Me.tsbDownCard, Me.tslName, Me.tstName, Me.tsbClose})
        Me.tools.Name = "tools"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'tsbPLGL
        '
        Me.tsbPLGL.Name = "tsbPLGL"
        Me.tsbPLGL.Text = "批量管理"
        '
        'tsbDownCard
        '
        Me.tsbDownCard.Name = "tsbDownCard"
        Me.tsbDownCard.Text = "下卡"
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "姓名"
        '
        'tstName
        '
        Me.tstName.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.tstName.Name = "tstName"
        Me.tstName.Size = New System.Drawing.Size(100, 25)
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmCopy, Me.tsbSX, Me.tsmDel, Me.tsmClose})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.Text = "保存"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Text = "复制"
        '
        'tsbSX
        '
        Me.tsbSX.Name = "tsbSX"
        Me.tsbSX.Text = "刷新"
        '
        'tsmDel
        '
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Text = "删除"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "关闭"
        '
        'FrmYEGL
        '
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.grbLY)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.grbYEXX)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmYEGL"
        Me.Text = "幼儿管理"
        AddHandler Me.tsmClose.Click, AddressOf Me.CloseForm
        AddHandler Me.btnCancel.Click, AddressOf Me.HideLY
        AddHandler Me.tstName.KeyUp, AddressOf Me.QueryByKey
        AddHandler Me.dgvTemp.CellDoubleClick, AddressOf Me.TempCellDoubleClick
        Me.grbLY.ResumeLayout(False)
        Me.grbLY.PerformLayout()
        Me.dgvInfo.ResumeLayout(False)
        Me.dgvInfo.PerformLayout()
        Me.grbYEXX.ResumeLayout(False)
        Me.grbYEXX.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dtpRYRQ_C As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCSRQ_C As System.Windows.Forms.DateTimePicker
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tsmLY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grbLY As System.Windows.Forms.GroupBox
    Friend WithEvents txtYY As System.Windows.Forms.TextBox
    Friend WithEvents chkBYS As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpLYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblXH As System.Windows.Forms.Label
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbJTCZ As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkZY As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslRS As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grbPhoto As System.Windows.Forms.GroupBox
    Friend WithEvents ptbGR As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtZP As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents opdLL As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tsbSX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grbYEXX As System.Windows.Forms.GroupBox
    Friend WithEvents grbPhoto_add As System.Windows.Forms.GroupBox
    Friend WithEvents ptbGR_add As System.Windows.Forms.PictureBox
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents lblBZ As System.Windows.Forms.Label
    Friend WithEvents txtKH As System.Windows.Forms.TextBox
    Friend WithEvents lblKH As System.Windows.Forms.Label
    Friend WithEvents lblJSR As System.Windows.Forms.Label
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents lblFQXM As System.Windows.Forms.Label
    Friend WithEvents txtFQDW As System.Windows.Forms.TextBox
    Friend WithEvents txtFQXM As System.Windows.Forms.TextBox
    Friend WithEvents lblFQDW As System.Windows.Forms.Label
    Friend WithEvents lblFQDH As System.Windows.Forms.Label
    Friend WithEvents txtFQDH As System.Windows.Forms.TextBox
    Friend WithEvents lblMQXM As System.Windows.Forms.Label
    Friend WithEvents txtMQDW As System.Windows.Forms.TextBox
    Friend WithEvents txtMQXM As System.Windows.Forms.TextBox
    Friend WithEvents lblMQDW As System.Windows.Forms.Label
    Friend WithEvents lblMQDH As System.Windows.Forms.Label
    Friend WithEvents txtMQSFZ As System.Windows.Forms.TextBox
    Friend WithEvents txtMQDH As System.Windows.Forms.TextBox
    Friend WithEvents lblMQSFZ As System.Windows.Forms.Label
    Friend WithEvents lblDZ As System.Windows.Forms.Label
    Friend WithEvents lblRYXS As System.Windows.Forms.Label
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRYRQ As System.Windows.Forms.Label
    Friend WithEvents lblJG As System.Windows.Forms.Label
    Friend WithEvents lblMZ As System.Windows.Forms.Label
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCSRQ As System.Windows.Forms.Label
    Friend WithEvents lblXB As System.Windows.Forms.Label
    Friend WithEvents txtSFZ As System.Windows.Forms.TextBox
    Friend WithEvents lblSFZ As System.Windows.Forms.Label
    Friend WithEvents txtZJM As System.Windows.Forms.TextBox
    Friend WithEvents lblZJM As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents lblXM As System.Windows.Forms.Label
    Friend WithEvents txtXH As System.Windows.Forms.TextBox
    Friend WithEvents lblXH_add As System.Windows.Forms.Label
    Friend WithEvents lblBJ As System.Windows.Forms.Label
    Friend WithEvents pnlYEXX As System.Windows.Forms.Panel
    Friend WithEvents txtDZ As System.Windows.Forms.TextBox
    Friend WithEvents pnlSFXM As System.Windows.Forms.Panel
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents pnlCtrl As System.Windows.Forms.Panel
    Friend WithEvents grbGX As System.Windows.Forms.GroupBox
    Friend WithEvents grbChoice As System.Windows.Forms.GroupBox
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents tsbPLGL As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtWX_mother As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWX_father As System.Windows.Forms.TextBox
    Friend WithEvents grbMother As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtQQ_mother As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtQQ_father As System.Windows.Forms.TextBox
    Friend WithEvents txtFQSFZ As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tsbDownCard As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtAddress As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbAddress As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboMZ_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboZT_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboRYXS_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboSex_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvTemp As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBJ_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnCancel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnOK As CCWin.SkinControl.SkinButton
    Friend WithEvents cboJSR_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnClear As CCWin.SkinControl.SkinButton
    Friend WithEvents btnLL As CCWin.SkinControl.SkinButton
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton
    Friend WithEvents btnLL_add As CCWin.SkinControl.SkinButton
    Friend WithEvents btnClear_add As CCWin.SkinControl.SkinButton
    Friend WithEvents cboZT As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboRYXS As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJG As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboMZ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboXB As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ_add As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJSR As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvXM As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnDel_all As CCWin.SkinControl.SkinButton
    Friend WithEvents btnDel1 As CCWin.SkinControl.SkinButton
    Friend WithEvents btnAdd_all As CCWin.SkinControl.SkinButton
    Friend WithEvents btnAdd1 As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvKXXM As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnGB As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnPrint As CCWin.SkinControl.SkinButton
    Friend WithEvents btnCamera As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvFile As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnElaom As CCWin.SkinControl.SkinButton
    Friend WithEvents btnDisplayImage As CCWin.SkinControl.SkinButton
End Class
