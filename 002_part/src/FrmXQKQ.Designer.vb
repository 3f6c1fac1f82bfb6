<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXQKQ
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboYear = New CCWin.SkinControl.SkinComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.lblSFMS = New System.Windows.Forms.Label()
        Me.cboBJ = New CCWin.SkinControl.SkinComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboKC = New CCWin.SkinControl.SkinComboBox()
        Me.grbKQ = New System.Windows.Forms.GroupBox()
        Me.chkM1 = New System.Windows.Forms.CheckBox()
        Me.chkM2 = New System.Windows.Forms.CheckBox()
        Me.chkM3 = New System.Windows.Forms.CheckBox()
        Me.chkM4 = New System.Windows.Forms.CheckBox()
        Me.chkM5 = New System.Windows.Forms.CheckBox()
        Me.chkM6 = New System.Windows.Forms.CheckBox()
        Me.chkM7 = New System.Windows.Forms.CheckBox()
        Me.chkM8 = New System.Windows.Forms.CheckBox()
        Me.chkM9 = New System.Windows.Forms.CheckBox()
        Me.chkM10 = New System.Windows.Forms.CheckBox()
        Me.chkM11 = New System.Windows.Forms.CheckBox()
        Me.chkM12 = New System.Windows.Forms.CheckBox()
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.trvInfo = New System.Windows.Forms.TreeView()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tslName = New System.Windows.Forms.ToolStripLabel()
        Me.tstName = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel2.SuspendLayout()
        Me.grbKQ.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cboYear)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cboNJ)
        Me.Panel2.Controls.Add(Me.lblSFMS)
        Me.Panel2.Controls.Add(Me.cboBJ)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.cboKC)
        Me.Panel2.Controls.Add(Me.grbKQ)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 124)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "学年"
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(48, 10)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(140, 22)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(202, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "年级"
        '
        'cboNJ
        '
        Me.cboNJ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNJ.Location = New System.Drawing.Point(238, 10)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(140, 22)
        '
        'lblSFMS
        '
        Me.lblSFMS.AutoSize = True
        Me.lblSFMS.Location = New System.Drawing.Point(392, 14)
        Me.lblSFMS.Name = "lblSFMS"
        Me.lblSFMS.Text = "班级"
        '
        'cboBJ
        '
        Me.cboBJ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBJ.Location = New System.Drawing.Point(428, 10)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(140, 22)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(582, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "课程"
        '
        'cboKC
        '
        Me.cboKC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKC.Location = New System.Drawing.Point(618, 10)
        Me.cboKC.Name = "cboKC"
        Me.cboKC.Size = New System.Drawing.Size(140, 22)
        '
        'grbKQ
        '
        Me.grbKQ.Controls.Add(Me.chkM1)
        Me.grbKQ.Controls.Add(Me.chkM2)
        Me.grbKQ.Controls.Add(Me.chkM3)
        Me.grbKQ.Controls.Add(Me.chkM4)
        Me.grbKQ.Controls.Add(Me.chkM5)
        Me.grbKQ.Controls.Add(Me.chkM6)
        Me.grbKQ.Controls.Add(Me.chkM7)
        Me.grbKQ.Controls.Add(Me.chkM8)
        Me.grbKQ.Controls.Add(Me.chkM9)
        Me.grbKQ.Controls.Add(Me.chkM10)
        Me.grbKQ.Controls.Add(Me.chkM11)
        Me.grbKQ.Controls.Add(Me.chkM12)
        Me.grbKQ.Location = New System.Drawing.Point(12, 42)
        Me.grbKQ.Name = "grbKQ"
        Me.grbKQ.Size = New System.Drawing.Size(700, 74)
        Me.grbKQ.Text = "特色专业"
        '
        'chkM1
        '
        Me.chkM1.AutoSize = True
        Me.chkM1.Location = New System.Drawing.Point(10, 18)
        Me.chkM1.Name = "chkM1"
        Me.chkM1.Text = "专业1"
        '
        'chkM2
        '
        Me.chkM2.AutoSize = True
        Me.chkM2.Location = New System.Drawing.Point(120, 18)
        Me.chkM2.Name = "chkM2"
        Me.chkM2.Text = "专业2"
        '
        'chkM3
        '
        Me.chkM3.AutoSize = True
        Me.chkM3.Location = New System.Drawing.Point(230, 18)
        Me.chkM3.Name = "chkM3"
        Me.chkM3.Text = "专业3"
        '
        'chkM4
        '
        Me.chkM4.AutoSize = True
        Me.chkM4.Location = New System.Drawing.Point(340, 18)
        Me.chkM4.Name = "chkM4"
        Me.chkM4.Text = "专业4"
        '
        'chkM5
        '
        Me.chkM5.AutoSize = True
        Me.chkM5.Location = New System.Drawing.Point(450, 18)
        Me.chkM5.Name = "chkM5"
        Me.chkM5.Text = "专业5"
        '
        'chkM6
        '
        Me.chkM6.AutoSize = True
        Me.chkM6.Location = New System.Drawing.Point(560, 18)
        Me.chkM6.Name = "chkM6"
        Me.chkM6.Text = "专业6"
        '
        'chkM7
        '
        Me.chkM7.AutoSize = True
        Me.chkM7.Location = New System.Drawing.Point(10, 44)
        Me.chkM7.Name = "chkM7"
        Me.chkM7.Text = "专业7"
        '
        'chkM8
        '
        Me.chkM8.AutoSize = True
        Me.chkM8.Location = New System.Drawing.Point(120, 44)
        Me.chkM8.Name = "chkM8"
        Me.chkM8.Text = "专业8"
        '
        'chkM9
        '
        Me.chkM9.AutoSize = True
        Me.chkM9.Location = New System.Drawing.Point(230, 44)
        Me.chkM9.Name = "chkM9"
        Me.chkM9.Text = "专业9"
        '
        'chkM10
        '
        Me.chkM10.AutoSize = True
        Me.chkM10.Location = New System.Drawing.Point(340, 44)
        Me.chkM10.Name = "chkM10"
        Me.chkM10.Text = "专业10"
        '
        'chkM11
        '
        Me.chkM11.AutoSize = True
        Me.chkM11.Location = New System.Drawing.Point(450, 44)
        Me.chkM11.Name = "chkM11"
        Me.chkM11.Text = "专业11"
        '
        'chkM12
        '
        Me.chkM12.AutoSize = True
        Me.chkM12.Location = New System.Drawing.Point(560, 44)
        Me.chkM12.Name = "chkM12"
        Me.chkM12.Text = "专业12"
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(180, 500)
        '
        'trvInfo
        '
        Me.trvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvInfo.Name = "trvInfo"
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslName, Me.tstName, Me.tsbFind, Me.tsbDel, Me.tsbVideo, Me.tsbClose})
        Me.tools.Name = "tools"
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "名称"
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
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'FrmXQKQ
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmXQKQ"
        Me.Text = "年级班级浏览"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grbKQ.ResumeLayout(False)
        Me.grbKQ.PerformLayout()
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSFMS As System.Windows.Forms.Label
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents chkZY As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents grbKQ As System.Windows.Forms.GroupBox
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
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboYear As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboKC As CCWin.SkinControl.SkinComboBox
End Class
