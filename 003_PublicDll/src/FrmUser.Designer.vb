<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUser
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
        Me.gbInfo = New System.Windows.Forms.GroupBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtPY = New System.Windows.Forms.TextBox()
        Me.cboPark = New System.Windows.Forms.ComboBox()
        Me.cboClass = New System.Windows.Forms.ComboBox()
        Me.cboPost = New System.Windows.Forms.ComboBox()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.txtWechat = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        '
        'gbInfo
        '
        Me.gbInfo.Controls.Add(Me.txtID)
        Me.gbInfo.Controls.Add(Me.txtName)
        Me.gbInfo.Controls.Add(Me.txtPY)
        Me.gbInfo.Controls.Add(Me.cboPark)
        Me.gbInfo.Controls.Add(Me.cboClass)
        Me.gbInfo.Controls.Add(Me.cboPost)
        Me.gbInfo.Controls.Add(Me.cboStatus)
        Me.gbInfo.Controls.Add(Me.txtPhone)
        Me.gbInfo.Controls.Add(Me.txtWechat)
        Me.gbInfo.Controls.Add(Me.btnClose)
        Me.gbInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbInfo.Name = "gbInfo"
        Me.gbInfo.Size = New System.Drawing.Size(760, 90)
        Me.gbInfo.Text = "用户信息"
        Me.txtID.Location = New System.Drawing.Point(10, 20)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(130, 21)
        Me.txtName.Location = New System.Drawing.Point(150, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(130, 21)
        Me.txtPY.Location = New System.Drawing.Point(290, 20)
        Me.txtPY.Name = "txtPY"
        Me.txtPY.Size = New System.Drawing.Size(130, 21)
        Me.cboPark.Location = New System.Drawing.Point(430, 20)
        Me.cboPark.Name = "cboPark"
        Me.cboPark.Size = New System.Drawing.Size(130, 20)
        Me.cboClass.Location = New System.Drawing.Point(570, 20)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(130, 20)
        Me.cboPost.Location = New System.Drawing.Point(10, 55)
        Me.cboPost.Name = "cboPost"
        Me.cboPost.Size = New System.Drawing.Size(130, 20)
        Me.cboStatus.Location = New System.Drawing.Point(150, 55)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(130, 20)
        Me.txtPhone.Location = New System.Drawing.Point(290, 55)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(130, 21)
        Me.txtWechat.Location = New System.Drawing.Point(430, 55)
        Me.txtWechat.Name = "txtWechat"
        Me.txtWechat.Size = New System.Drawing.Size(130, 21)
        Me.btnClose.Location = New System.Drawing.Point(620, 53)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'FrmUser
        '
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.gbInfo)
        Me.Name = "FrmUser"
        Me.Text = "用户管理"
    End Sub

    Friend WithEvents txtPWRE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPW As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblPY As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents gbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents tsbMM As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboPark As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cboPost As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtWechat As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
