<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYEJC
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbJC = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New CCWin.SkinControl.SkinButton()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.grbJC.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbJC
        '
        Me.grbJC.Controls.Add(Me.btnCancel)
        Me.grbJC.Location = New System.Drawing.Point(12, 40)
        Me.grbJC.Name = "grbJC"
        Me.grbJC.Size = New System.Drawing.Size(300, 120)
        Me.grbJC.Text = "奖惩"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 24)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 28)
        Me.btnCancel.Text = "取消"
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.tools.Name = "tools"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'FrmYEJC
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.grbJC)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmYEJC"
        Me.Text = "幼儿奖惩"
        AddHandler Me.tsbClose.Click, AddressOf Me.tsbClose_Click
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        Me.grbJC.ResumeLayout(False)
        Me.grbJC.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblXH As System.Windows.Forms.Label
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbJC As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboJC As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnCancel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton

End Class
