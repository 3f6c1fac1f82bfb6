<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXMCX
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
        Me.dgvYE = New CCWin.SkinControl.SkinDataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.txtCSRQ = New System.Windows.Forms.TextBox()
        Me.txtMZ = New System.Windows.Forms.TextBox()
        Me.txtJG = New System.Windows.Forms.TextBox()
        Me.txtZZ = New System.Windows.Forms.TextBox()
        Me.txtFQ = New System.Windows.Forms.TextBox()
        Me.txtFQDH = New System.Windows.Forms.TextBox()
        Me.txtMQ = New System.Windows.Forms.TextBox()
        Me.txtMQDH = New System.Windows.Forms.TextBox()
        Me.txtXS = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboPark = New CCWin.SkinControl.SkinComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.btnFind = New CCWin.SkinControl.SkinButton()
        Me.btnCXMX = New CCWin.SkinControl.SkinButton()
        Me.btnVideo = New CCWin.SkinControl.SkinButton()
        Me.btnExcel = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'dgvYE
        '
        Me.dgvYE.AllowUserToAddRows = False
        Me.dgvYE.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvYE.Name = "dgvYE"
        Me.dgvYE.Size = New System.Drawing.Size(700, 150)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtName)
        Me.Panel2.Controls.Add(Me.txtSex)
        Me.Panel2.Controls.Add(Me.txtCSRQ)
        Me.Panel2.Controls.Add(Me.txtMZ)
        Me.Panel2.Controls.Add(Me.txtJG)
        Me.Panel2.Controls.Add(Me.txtZZ)
        Me.Panel2.Controls.Add(Me.txtFQ)
        Me.Panel2.Controls.Add(Me.txtFQDH)
        Me.Panel2.Controls.Add(Me.txtMQ)
        Me.Panel2.Controls.Add(Me.txtMQDH)
        Me.Panel2.Controls.Add(Me.txtXS)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 400)
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(10, 10)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(180, 21)
        '
        'txtSex
        '
        Me.txtSex.Location = New System.Drawing.Point(10, 38)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(180, 21)
        '
        'txtCSRQ
        '
        Me.txtCSRQ.Location = New System.Drawing.Point(10, 66)
        Me.txtCSRQ.Name = "txtCSRQ"
        Me.txtCSRQ.ReadOnly = True
        Me.txtCSRQ.Size = New System.Drawing.Size(180, 21)
        '
        'txtMZ
        '
        Me.txtMZ.Location = New System.Drawing.Point(10, 94)
        Me.txtMZ.Name = "txtMZ"
        Me.txtMZ.ReadOnly = True
        Me.txtMZ.Size = New System.Drawing.Size(180, 21)
        '
        'txtJG
        '
        Me.txtJG.Location = New System.Drawing.Point(10, 122)
        Me.txtJG.Name = "txtJG"
        Me.txtJG.ReadOnly = True
        Me.txtJG.Size = New System.Drawing.Size(180, 21)
        '
        'txtZZ
        '
        Me.txtZZ.Location = New System.Drawing.Point(10, 150)
        Me.txtZZ.Name = "txtZZ"
        Me.txtZZ.ReadOnly = True
        Me.txtZZ.Size = New System.Drawing.Size(180, 21)
        '
        'txtFQ
        '
        Me.txtFQ.Location = New System.Drawing.Point(10, 178)
        Me.txtFQ.Name = "txtFQ"
        Me.txtFQ.ReadOnly = True
        Me.txtFQ.Size = New System.Drawing.Size(180, 21)
        '
        'txtFQDH
        '
        Me.txtFQDH.Location = New System.Drawing.Point(10, 206)
        Me.txtFQDH.Name = "txtFQDH"
        Me.txtFQDH.ReadOnly = True
        Me.txtFQDH.Size = New System.Drawing.Size(180, 21)
        '
        'txtMQ
        '
        Me.txtMQ.Location = New System.Drawing.Point(10, 234)
        Me.txtMQ.Name = "txtMQ"
        Me.txtMQ.ReadOnly = True
        Me.txtMQ.Size = New System.Drawing.Size(180, 21)
        '
        'txtMQDH
        '
        Me.txtMQDH.Location = New System.Drawing.Point(10, 262)
        Me.txtMQDH.Name = "txtMQDH"
        Me.txtMQDH.ReadOnly = True
        Me.txtMQDH.Size = New System.Drawing.Size(180, 21)
        '
        'txtXS
        '
        Me.txtXS.Location = New System.Drawing.Point(10, 290)
        Me.txtXS.Name = "txtXS"
        Me.txtXS.ReadOnly = True
        Me.txtXS.Size = New System.Drawing.Size(180, 21)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboPark)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.dtpBegin)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.dtpEnd)
        Me.GroupBox1.Controls.Add(Me.btnFind)
        Me.GroupBox1.Controls.Add(Me.btnCXMX)
        Me.GroupBox1.Controls.Add(Me.btnVideo)
        Me.GroupBox1.Controls.Add(Me.btnExcel)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(900, 56)
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "园区"
        '
        'cboPark
        '
        Me.cboPark.Location = New System.Drawing.Point(48, 20)
        Me.cboPark.Name = "cboPark"
        Me.cboPark.Size = New System.Drawing.Size(110, 22)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(170, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "入园日期"
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(230, 20)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(356, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "至"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(376, 20)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(508, 17)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(72, 28)
        Me.btnFind.Text = "查询"
        '
        'btnCXMX
        '
        Me.btnCXMX.Location = New System.Drawing.Point(584, 17)
        Me.btnCXMX.Name = "btnCXMX"
        Me.btnCXMX.Size = New System.Drawing.Size(72, 28)
        Me.btnCXMX.Text = "账务明细"
        '
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(660, 17)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(72, 28)
        Me.btnVideo.Text = "视频"
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(736, 17)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(72, 28)
        Me.btnExcel.Text = "导出Excel"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(812, 17)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 28)
        Me.btnClose.Text = "关闭"
        '
        'FrmXMCX
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvYE)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FrmXMCX"
        Me.Text = "幼儿明细查询"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJG As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMZ As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCSRQ As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZZ As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFQDH As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMQDH As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtXS As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMQ As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFQ As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnExcel As CCWin.SkinControl.SkinButton
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvYE As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnCXMX As CCWin.SkinControl.SkinButton
    Friend WithEvents btnVideo As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
End Class
