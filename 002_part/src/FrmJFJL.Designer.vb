Imports CCWin

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJFJL
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.grbInfo = New System.Windows.Forms.GroupBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtFraction = New System.Windows.Forms.TextBox()
        Me.txtFractionMin = New System.Windows.Forms.TextBox()
        Me.txtFractionMax = New System.Windows.Forms.TextBox()
        Me.txtRemark = New System.Windows.Forms.TextBox()
        Me.cboEvent = New CCWin.SkinControl.SkinComboBox()
        Me.cboType = New CCWin.SkinControl.SkinComboBox()
        Me.pnlXM = New System.Windows.Forms.Panel()
        Me.Toolxm = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Tools.SuspendLayout()
        Me.grbInfo.SuspendLayout()
        Me.pnlXM.SuspendLayout()
        Me.Toolxm.SuspendLayout()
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
        'grbInfo
        '
        Me.grbInfo.Controls.Add(Me.txtName)
        Me.grbInfo.Controls.Add(Me.txtFraction)
        Me.grbInfo.Controls.Add(Me.txtFractionMin)
        Me.grbInfo.Controls.Add(Me.txtFractionMax)
        Me.grbInfo.Controls.Add(Me.txtRemark)
        Me.grbInfo.Controls.Add(Me.cboEvent)
        Me.grbInfo.Controls.Add(Me.cboType)
        Me.grbInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbInfo.Name = "grbInfo"
        Me.grbInfo.Text = "积分信息"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(15, 25)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 21)
        Me.txtName.TabIndex = 0
        '
        'txtFraction
        '
        Me.txtFraction.Location = New System.Drawing.Point(15, 55)
        Me.txtFraction.Name = "txtFraction"
        Me.txtFraction.Size = New System.Drawing.Size(200, 21)
        Me.txtFraction.TabIndex = 1
        '
        'txtFractionMin
        '
        Me.txtFractionMin.Location = New System.Drawing.Point(15, 85)
        Me.txtFractionMin.Name = "txtFractionMin"
        Me.txtFractionMin.Size = New System.Drawing.Size(200, 21)
        Me.txtFractionMin.TabIndex = 2
        '
        'txtFractionMax
        '
        Me.txtFractionMax.Location = New System.Drawing.Point(15, 115)
        Me.txtFractionMax.Name = "txtFractionMax"
        Me.txtFractionMax.Size = New System.Drawing.Size(200, 21)
        Me.txtFractionMax.TabIndex = 3
        '
        'txtRemark
        '
        Me.txtRemark.Location = New System.Drawing.Point(15, 145)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Size = New System.Drawing.Size(200, 21)
        Me.txtRemark.TabIndex = 4
        '
        'cboEvent
        '
        Me.cboEvent.Location = New System.Drawing.Point(15, 175)
        Me.cboEvent.Name = "cboEvent"
        Me.cboEvent.Size = New System.Drawing.Size(200, 21)
        Me.cboEvent.TabIndex = 5
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(15, 205)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(200, 21)
        Me.cboType.TabIndex = 6
        '
        'pnlXM
        '
        Me.pnlXM.Controls.Add(Me.Toolxm)
        Me.pnlXM.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlXM.Name = "pnlXM"
        Me.pnlXM.Size = New System.Drawing.Size(250, 400)
        '
        'Toolxm
        '
        Me.Toolxm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.Toolxm.Dock = System.Windows.Forms.DockStyle.Top
        Me.Toolxm.Name = "Toolxm"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "关闭"
        '
        'FrmJFJL
        '
        Me.ClientSize = New System.Drawing.Size(700, 450)
        Me.Controls.Add(Me.grbInfo)
        Me.Controls.Add(Me.pnlXM)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmJFJL"
        Me.Text = "积分记录"
        Me.Tools.ResumeLayout(False)
        Me.grbInfo.ResumeLayout(False)
        Me.pnlXM.ResumeLayout(False)
        Me.Toolxm.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFractionMin As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents txtRemark As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFractionMax As System.Windows.Forms.TextBox
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents grbYQGL As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFraction As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdbKF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbJF As System.Windows.Forms.RadioButton
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkJKFL As System.Windows.Forms.CheckBox
    Friend WithEvents chkCZY As System.Windows.Forms.CheckBox
    Friend WithEvents txtDJRY As System.Windows.Forms.TextBox
    Friend WithEvents chkJKSJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkSJLX As System.Windows.Forms.CheckBox
    Friend WithEvents chkJGXM As System.Windows.Forms.CheckBox
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlXM As System.Windows.Forms.Panel
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboProperty As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboType As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboEvent As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents cboSJLX As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJKFL As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJKSJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvXM As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnYG As CCWin.SkinControl.SkinButton
    Friend WithEvents cboJGXM As CCWin.SkinControl.SkinComboBox
End Class
