<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQTSZ
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdbSR = New System.Windows.Forms.RadioButton()
        Me.rdbZC = New System.Windows.Forms.RadioButton()
        Me.cboSZ = New CCWin.SkinControl.SkinComboBox()
        Me.btnSZ = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.dgvFile = New CCWin.SkinControl.SkinDataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdbSR)
        Me.Panel1.Controls.Add(Me.rdbZC)
        Me.Panel1.Controls.Add(Me.cboSZ)
        Me.Panel1.Controls.Add(Me.btnSZ)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 40)
        '
        'rdbSR
        '
        Me.rdbSR.Checked = True
        Me.rdbSR.Location = New System.Drawing.Point(10, 10)
        Me.rdbSR.Name = "rdbSR"
        Me.rdbSR.Size = New System.Drawing.Size(55, 22)
        Me.rdbSR.Text = "收入"
        '
        'rdbZC
        '
        Me.rdbZC.Location = New System.Drawing.Point(70, 10)
        Me.rdbZC.Name = "rdbZC"
        Me.rdbZC.Size = New System.Drawing.Size(55, 22)
        Me.rdbZC.Text = "支出"
        '
        'cboSZ
        '
        Me.cboSZ.Location = New System.Drawing.Point(135, 10)
        Me.cboSZ.Name = "cboSZ"
        Me.cboSZ.Size = New System.Drawing.Size(160, 20)
        '
        'btnSZ
        '
        Me.btnSZ.Location = New System.Drawing.Point(305, 7)
        Me.btnSZ.Name = "btnSZ"
        Me.btnSZ.Size = New System.Drawing.Size(85, 25)
        Me.btnSZ.Text = "收支设置"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(400, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        '
        'dgvFile
        '
        Me.dgvFile.AllowUserToAddRows = False
        Me.dgvFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFile.Name = "dgvFile"
        '
        'FrmQTSZ
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.dgvFile)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmQTSZ"
        Me.Text = "其他收支"
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgvFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.dgvFile.CellContentClick, AddressOf Me.dgvFile_CellContentClick
    End Sub

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtRY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdbSR As System.Windows.Forms.RadioButton
    Friend WithEvents rdbZC As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave As CCWin.SkinControl.SkinButton
    Friend WithEvents cboSZ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnSZ As CCWin.SkinControl.SkinButton
    Friend WithEvents btnVideo As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBankAccount As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvFile As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnElaom As CCWin.SkinControl.SkinButton
End Class
