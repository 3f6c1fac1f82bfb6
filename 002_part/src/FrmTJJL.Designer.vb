<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTJJL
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
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.txtXM = New System.Windows.Forms.TextBox()
        Me.rdbNJ = New System.Windows.Forms.RadioButton()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.rdbBJ = New System.Windows.Forms.RadioButton()
        Me.cboBJ = New CCWin.SkinControl.SkinComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.btnFind = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdbXM)
        Me.Panel1.Controls.Add(Me.txtXM)
        Me.Panel1.Controls.Add(Me.rdbNJ)
        Me.Panel1.Controls.Add(Me.cboNJ)
        Me.Panel1.Controls.Add(Me.rdbBJ)
        Me.Panel1.Controls.Add(Me.cboBJ)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dtpBegin)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dtpEnd)
        Me.Panel1.Controls.Add(Me.btnFind)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 76)
        '
        'rdbXM
        '
        Me.rdbXM.AutoSize = True
        Me.rdbXM.Checked = True
        Me.rdbXM.Location = New System.Drawing.Point(12, 14)
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Text = "姓名"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(66, 12)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(100, 21)
        '
        'rdbNJ
        '
        Me.rdbNJ.AutoSize = True
        Me.rdbNJ.Location = New System.Drawing.Point(180, 14)
        Me.rdbNJ.Name = "rdbNJ"
        Me.rdbNJ.Text = "年级"
        '
        'cboNJ
        '
        Me.cboNJ.Location = New System.Drawing.Point(234, 12)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(100, 22)
        '
        'rdbBJ
        '
        Me.rdbBJ.AutoSize = True
        Me.rdbBJ.Location = New System.Drawing.Point(348, 14)
        Me.rdbBJ.Name = "rdbBJ"
        Me.rdbBJ.Text = "班级"
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(402, 12)
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(100, 22)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "体检日期"
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(72, 44)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(198, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "至"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(218, 44)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(520, 10)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(70, 28)
        Me.btnFind.Text = "查询"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(596, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(70, 28)
        Me.btnClose.Text = "关闭"
        '
        'FrmTJJL
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmTJJL"
        Me.Text = "体检记录"
        AddHandler Me.cboBJ.SelectedIndexChanged, AddressOf Me.cboBJ_SelectedIndexChanged
        AddHandler Me.cboNJ.SelectedIndexChanged, AddressOf Me.cboNJ_SelectedIndexChanged
        AddHandler Me.dtpBegin.ValueChanged, AddressOf Me.dtpBegin_ValueChanged
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdbNJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJ As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnCopy As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
End Class
