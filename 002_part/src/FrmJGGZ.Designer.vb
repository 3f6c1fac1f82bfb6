<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJGGZ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.trvInfo = New System.Windows.Forms.TreeView()
        Me.grbTJ = New System.Windows.Forms.GroupBox()
        Me.cboBM = New CCWin.SkinControl.SkinComboBox()
        Me.cboGZBZ = New CCWin.SkinControl.SkinComboBox()
        Me.btnGZBZ = New CCWin.SkinControl.SkinButton()
        Me.dgvAdd = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.tools.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.grbTJ.SuspendLayout()
        CType(Me.dgvAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.tools.Name = "tools"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(180, 560)
        '
        'trvInfo
        '
        Me.trvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvInfo.Name = "trvInfo"
        '
        'grbTJ
        '
        Me.grbTJ.Controls.Add(Me.cboBM)
        Me.grbTJ.Controls.Add(Me.cboGZBZ)
        Me.grbTJ.Controls.Add(Me.btnGZBZ)
        Me.grbTJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbTJ.Name = "grbTJ"
        Me.grbTJ.Size = New System.Drawing.Size(720, 50)
        Me.grbTJ.Text = "部门 / 工资标准"
        '
        'cboBM
        '
        Me.cboBM.Location = New System.Drawing.Point(10, 20)
        Me.cboBM.Name = "cboBM"
        Me.cboBM.Size = New System.Drawing.Size(140, 20)
        '
        'cboGZBZ
        '
        Me.cboGZBZ.Location = New System.Drawing.Point(160, 20)
        Me.cboGZBZ.Name = "cboGZBZ"
        Me.cboGZBZ.Size = New System.Drawing.Size(140, 20)
        '
        'btnGZBZ
        '
        Me.btnGZBZ.Location = New System.Drawing.Point(310, 17)
        Me.btnGZBZ.Name = "btnGZBZ"
        Me.btnGZBZ.Size = New System.Drawing.Size(85, 25)
        Me.btnGZBZ.Text = "工资标准"
        '
        'dgvAdd
        '
        Me.dgvAdd.AllowUserToAddRows = False
        Me.dgvAdd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvAdd.Name = "dgvAdd"
        Me.dgvAdd.Size = New System.Drawing.Size(720, 180)
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        '
        'FrmJGGZ
        '
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvAdd)
        Me.Controls.Add(Me.grbTJ)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmJGGZ"
        Me.Text = "教工工资"
        Me.tools.ResumeLayout(False)
        Me.pnlLeft.ResumeLayout(False)
        Me.grbTJ.ResumeLayout(False)
        CType(Me.dgvAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.tsbClose.Click, AddressOf Me.tsbClose_Click
        AddHandler Me.btnGZBZ.Click, AddressOf Me.btnGZBZ_Click
    End Sub

    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grbTJ As System.Windows.Forms.GroupBox
    Friend WithEvents txtGH As System.Windows.Forms.TextBox
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmsAdd As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctmInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmDel_jl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_jl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBM As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboGZBZ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnGZBZ As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvAdd As CCWin.SkinControl.SkinDataGridView
End Class
