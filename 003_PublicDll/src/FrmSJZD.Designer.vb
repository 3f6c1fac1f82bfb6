<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSJZD
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.cmsZD = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboGZB = New System.Windows.Forms.ComboBox()
        Me.cboRYLB = New System.Windows.Forms.ComboBox()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbSave, Me.tsbDel, Me.tsbClose})
        Me.Tools.Name = "Tools"
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "添加"
        AddHandler Me.tsbAdd.Click, AddressOf Me.AddRecord
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        AddHandler Me.tsbSave.Click, AddressOf Me.SaveRecord
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        AddHandler Me.tsbDel.Click, AddressOf Me.DeleteRecord
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "退出"
        AddHandler Me.tsbClose.Click, AddressOf Me.CloseForm
        '
        'cmsZD
        '
        Me.cmsZD.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.添加ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.保存ToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.cmsZD.Name = "cmsZD"
        Me.添加ToolStripMenuItem.Name = "添加ToolStripMenuItem"
        Me.添加ToolStripMenuItem.Text = "添加"
        AddHandler Me.添加ToolStripMenuItem.Click, AddressOf Me.AddRecord
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Text = "删除"
        AddHandler Me.删除ToolStripMenuItem.Click, AddressOf Me.DeleteRecord
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.Text = "保存"
        AddHandler Me.保存ToolStripMenuItem.Click, AddressOf Me.SaveRecord
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Text = "退出"
        AddHandler Me.退出ToolStripMenuItem.Click, AddressOf Me.CloseForm
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cboGZB)
        Me.Panel2.Controls.Add(Me.cboRYLB)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 34)
        Me.cboGZB.Location = New System.Drawing.Point(10, 6)
        Me.cboGZB.Name = "cboGZB"
        Me.cboGZB.Size = New System.Drawing.Size(130, 20)
        AddHandler Me.cboGZB.Leave, AddressOf Me.HideGZB
        Me.cboRYLB.Location = New System.Drawing.Point(150, 6)
        Me.cboRYLB.Name = "cboRYLB"
        Me.cboRYLB.Size = New System.Drawing.Size(130, 20)
        AddHandler Me.cboRYLB.Leave, AddressOf Me.HideRYLB
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ContextMenuStrip = Me.cmsZD
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'FrmSJZD
        '
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmSJZD"
        Me.Text = "数据字典"
    End Sub

    Friend WithEvents txtZDMC As System.Windows.Forms.TextBox
    Friend WithEvents cmsZD As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 添加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvLB As System.Windows.Forms.DataGridView
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox
    Friend WithEvents cboGZB As System.Windows.Forms.ComboBox
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmsZDLB As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslClose_lb As System.Windows.Forms.ToolStripMenuItem
End Class
