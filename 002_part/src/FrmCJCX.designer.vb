<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCJCX
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tslName = New System.Windows.Forms.ToolStripLabel()
        Me.tstName = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.stsZT = New System.Windows.Forms.StatusStrip()
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.trvInfo = New System.Windows.Forms.TreeView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboKSMC = New CCWin.SkinControl.SkinComboBox()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.cboBJ = New CCWin.SkinControl.SkinComboBox()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslName, Me.tstName, Me.tsbFind, Me.tsbClose})
        Me.tools.Name = "tools"
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "姓名"
        Me.tstName.Name = "tstName"
        Me.tstName.Size = New System.Drawing.Size(100, 25)
        ' Mono gives an empty tool strip text box no width otherwise.
        Me.tstName.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslZT})
        Me.stsZT.Name = "stsZT"
        Me.tslZT.Name = "tslZT"
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(240, 400)
        Me.trvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvInfo.Name = "trvInfo"
        Me.Panel2.Controls.Add(Me.cboKSMC)
        Me.Panel2.Controls.Add(Me.cboNJ)
        Me.Panel2.Controls.Add(Me.cboBJ)
        Me.Panel2.Controls.Add(Me.dtpBegin)
        Me.Panel2.Controls.Add(Me.dtpEnd)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.cboKSMC.Location = New System.Drawing.Point(12, 12)
        Me.cboKSMC.Name = "cboKSMC"
        Me.cboKSMC.Size = New System.Drawing.Size(120, 20)
        Me.cboNJ.Location = New System.Drawing.Point(140, 12)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(120, 20)
        Me.cboBJ.Location = New System.Drawing.Point(268, 12)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(120, 20)
        Me.dtpBegin.Location = New System.Drawing.Point(12, 44)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        Me.dtpEnd.Location = New System.Drawing.Point(140, 44)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmCJCX"
        Me.Text = "成绩查询"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboKSMC As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
End Class
