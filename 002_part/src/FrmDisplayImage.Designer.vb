<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDisplayImage
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tlsMain = New CCWin.SkinControl.SkinToolStrip()
        Me.tsbDisplayFile = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.dgvFile = New CCWin.SkinControl.SkinDataGridView()
        Me.cmsFile = New CCWin.SkinControl.SkinContextMenuStrip()
        Me.tsmDisplayFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.picImage = New System.Windows.Forms.PictureBox()
        Me.tlsMain.SuspendLayout()
        CType(Me.dgvFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsFile.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlsMain
        '
        Me.tlsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbDisplayFile, Me.tsbClose})
        Me.tlsMain.Name = "tlsMain"
        Me.tlsMain.Dock = System.Windows.Forms.DockStyle.Top
        '
        'tsbDisplayFile
        '
        Me.tsbDisplayFile.Name = "tsbDisplayFile"
        Me.tsbDisplayFile.Text = "查看"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'dgvFile
        '
        Me.dgvFile.AllowUserToAddRows = False
        Me.dgvFile.ContextMenuStrip = Me.cmsFile
        Me.dgvFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFile.Name = "dgvFile"
        Me.dgvFile.ReadOnly = True
        Me.dgvFile.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'cmsFile
        '
        Me.cmsFile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDisplayFile, Me.tsmClose})
        Me.cmsFile.Name = "cmsFile"
        '
        'tsmDisplayFile
        '
        Me.tsmDisplayFile.Name = "tsmDisplayFile"
        Me.tsmDisplayFile.Text = "查看"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "关闭"
        '
        'picImage
        '
        Me.picImage.Dock = System.Windows.Forms.DockStyle.Right
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(400, 450)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'FrmDisplayImage
        '
        Me.ClientSize = New System.Drawing.Size(700, 450)
        Me.Controls.Add(Me.dgvFile)
        Me.Controls.Add(Me.picImage)
        Me.Controls.Add(Me.tlsMain)
        Me.Name = "FrmDisplayImage"
        Me.Text = "图片浏览"
        AddHandler Me.tsbClose.Click, AddressOf Me.tsbClose_Click
        AddHandler Me.tsmClose.Click, AddressOf Me.tsbClose_Click
        AddHandler Me.tsmDisplayFile.Click, AddressOf Me.tsmDisplayFile_Click
        Me.tlsMain.ResumeLayout(False)
        Me.tlsMain.PerformLayout()
        CType(Me.dgvFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsFile.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents tlsMain As CCWin.SkinControl.SkinToolStrip
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvFile As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents tsbDisplayFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsFile As CCWin.SkinControl.SkinContextMenuStrip
    Friend WithEvents tsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDisplayFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
End Class
