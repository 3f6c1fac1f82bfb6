<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmYEKQ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tslName = New System.Windows.Forms.ToolStripLabel()
        Me.tstName = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbInput = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tools.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslName, Me.tstName, Me.tsbFind, Me.tsbInput, Me.tsbClose})
        Me.tools.Name = "tools"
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
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'tsbInput
        '
        Me.tsbInput.Name = "tsbInput"
        Me.tsbInput.Text = "考勤录入"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "关闭"
        '
        'FrmYEKQ
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmYEKQ"
        Me.Text = "幼儿考勤"
        AddHandler Me.tsmClose.Click, AddressOf Me.tsmClose_Click
        AddHandler Me.tsbClose.Click, AddressOf Me.tsmClose_Click
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents grbKQ As System.Windows.Forms.GroupBox
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkM12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkZY As System.Windows.Forms.CheckBox
    Friend WithEvents lblSFMS As System.Windows.Forms.Label
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbAtt As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmAtt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsbInput As System.Windows.Forms.ToolStripButton
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboYear As CCWin.SkinControl.SkinComboBox

End Class
