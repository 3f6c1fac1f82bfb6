<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQZSH
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPY = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboZFFS = New CCWin.SkinControl.SkinComboBox()
        Me.btnFind = New CCWin.SkinControl.SkinButton()
        Me.btnET = New CCWin.SkinControl.SkinButton()
        Me.btnJZ = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.dgvET = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.ctmJZ = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmJZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.stsZT = New System.Windows.Forms.StatusStrip()
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel1.SuspendLayout()
        Me.ctmJZ.SuspendLayout()
        Me.stsZT.SuspendLayout()
        CType(Me.dgvET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtPY)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dtpBegin)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.dtpEnd)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.cboZFFS)
        Me.Panel1.Controls.Add(Me.btnFind)
        Me.Panel1.Controls.Add(Me.btnET)
        Me.Panel1.Controls.Add(Me.btnJZ)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 70)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "拼音/身份证"
        '
        'txtPY
        '
        Me.txtPY.Location = New System.Drawing.Point(95, 8)
        Me.txtPY.Name = "txtPY"
        Me.txtPY.Size = New System.Drawing.Size(120, 21)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(230, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.Text = "开始日期"
        '
        'dtpBegin
        '
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegin.Location = New System.Drawing.Point(290, 8)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(420, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.Text = "结束日期"
        '
        'dtpEnd
        '
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEnd.Location = New System.Drawing.Point(480, 8)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.Text = "支付方式"
        '
        'cboZFFS
        '
        Me.cboZFFS.Items.AddRange(New Object() {"现金", "银行卡", "微信", "支付宝"})
        Me.cboZFFS.Location = New System.Drawing.Point(95, 40)
        Me.cboZFFS.Name = "cboZFFS"
        Me.cboZFFS.Size = New System.Drawing.Size(120, 20)
        Me.cboZFFS.Text = "现金"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(230, 38)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 25)
        Me.btnFind.Text = "查询"
        '
        'btnET
        '
        Me.btnET.Location = New System.Drawing.Point(315, 38)
        Me.btnET.Name = "btnET"
        Me.btnET.Size = New System.Drawing.Size(75, 25)
        Me.btnET.Text = "幼儿"
        '
        'btnJZ
        '
        Me.btnJZ.Location = New System.Drawing.Point(400, 38)
        Me.btnJZ.Name = "btnJZ"
        Me.btnJZ.Size = New System.Drawing.Size(75, 25)
        Me.btnJZ.Text = "结账"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(485, 38)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        '
        'dgvET
        '
        Me.dgvET.AllowUserToAddRows = False
        Me.dgvET.Dock = System.Windows.Forms.DockStyle.Right
        Me.dgvET.Name = "dgvET"
        Me.dgvET.ReadOnly = True
        Me.dgvET.Size = New System.Drawing.Size(400, 460)
        Me.dgvET.Visible = False
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ContextMenuStrip = Me.ctmJZ
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ctmJZ
        '
        Me.ctmJZ.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJZ})
        Me.ctmJZ.Name = "ctmJZ"
        '
        'tsmJZ
        '
        Me.tsmJZ.Name = "tsmJZ"
        Me.tsmJZ.Text = "结账"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslZT})
        Me.stsZT.Name = "stsZT"
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        '
        'FrmQZSH
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvET)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmQZSH"
        Me.Text = "缺勤结算"
        Me.Panel1.ResumeLayout(False)
        Me.ctmJZ.ResumeLayout(False)
        Me.stsZT.ResumeLayout(False)
        CType(Me.dgvET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.dgvET.Click, AddressOf Me.dgvET_Click
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents ctmJZ As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmJZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslSum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnET As CCWin.SkinControl.SkinButton
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnCopy As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvMX As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvET As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnJZ As CCWin.SkinControl.SkinButton
    Friend WithEvents cboZFFS As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnVideo As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBankAccount As CCWin.SkinControl.SkinComboBox
End Class
