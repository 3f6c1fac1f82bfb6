<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLRFY
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Toolxm = New System.Windows.Forms.ToolStrip()
        Me.tsbClear = New System.Windows.Forms.ToolStripButton()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboBJ = New System.Windows.Forms.ComboBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.pnlXM = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsJFJL = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClose_jl = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsQF = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClose_qf = New System.Windows.Forms.ToolStripMenuItem()
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.Toolxm.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlXM.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.cmsJFJL.SuspendLayout()
        Me.cmsQF.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Toolxm
        '
        Me.Toolxm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClear, Me.tsbCancel})
        Me.Toolxm.Dock = System.Windows.Forms.DockStyle.Top
        Me.Toolxm.Name = "Toolxm"
        '
        'tsbClear
        '
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Text = "清除"
        '
        'tsbCancel
        '
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Text = "取消"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cboBJ)
        Me.Panel1.Controls.Add(Me.btnFind)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 38)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.Text = "姓名"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(50, 8)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(120, 21)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(185, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.Text = "班级"
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(225, 8)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(120, 20)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(360, 6)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 25)
        Me.btnFind.Text = "查询"
        '
        'pnlXM
        '
        Me.pnlXM.Controls.Add(Me.btnClose)
        Me.pnlXM.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlXM.Name = "pnlXM"
        Me.pnlXM.Size = New System.Drawing.Size(200, 480)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(10, 10)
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
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClear})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Text = "清除"
        '
        'cmsJFJL
        '
        Me.cmsJFJL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose_jl})
        Me.cmsJFJL.Name = "cmsJFJL"
        '
        'tsmClose_jl
        '
        Me.tsmClose_jl.Name = "tsmClose_jl"
        Me.tsmClose_jl.Text = "关闭"
        '
        'cmsQF
        '
        Me.cmsQF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose_qf})
        Me.cmsQF.Name = "cmsQF"
        '
        'tsmClose_qf
        '
        Me.tsmClose_qf.Name = "tsmClose_qf"
        Me.tsmClose_qf.Text = "关闭"
        '
        'timeInfo
        '
        '
        'FrmLRFY
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.pnlXM)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Toolxm)
        Me.Name = "FrmLRFY"
        Me.Text = "录入费用"
        Me.Toolxm.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlXM.ResumeLayout(False)
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsJFJL.ResumeLayout(False)
        Me.cmsQF.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.timeInfo.Tick, AddressOf Me.timeInfo_Tick
        AddHandler Me.tsmClose_jl.Click, AddressOf Me.tsmClose_jl_Click
        AddHandler Me.btnClose.Click, AddressOf Me.btnClose_Click
        AddHandler Me.dgvInfo.SelectionChanged, AddressOf Me.dgvInfo_SelectionChanged
        AddHandler Me.tsmClose_qf.Click, AddressOf Me.tsmClose_qf_Click
        AddHandler Me.tsbCancel.Click, AddressOf Me.tsbCancel_Click
        AddHandler Me.tsbClear.Click, AddressOf Me.tsbClear_Click
    End Sub

    Friend WithEvents tsmClose_jl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsJFJL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmBDDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsQF As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmBJQF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_qf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlJL As System.Windows.Forms.Panel
    Friend WithEvents grbBCJF As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBQYE As System.Windows.Forms.TextBox
    Friend WithEvents txtYE As System.Windows.Forms.TextBox
    Friend WithEvents pnlSF As System.Windows.Forms.Panel
    Friend WithEvents Toolsf As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtYS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbQuit_sf As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlYE As System.Windows.Forms.Panel
    Friend WithEvents dgvYE As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboLB As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgvXM As System.Windows.Forms.DataGridView
    Friend WithEvents pnlXM As System.Windows.Forms.Panel
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents mthJZRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents mthSXRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave_P As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPLSC As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnPLDY As System.Windows.Forms.Button
    Friend WithEvents cmsYE As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPLSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPLDY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_ye As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboPark As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
