<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBJSZ
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbNew = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboCenter = New CCWin.SkinControl.SkinComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboPark = New CCWin.SkinControl.SkinComboBox()
        Me.btnFind = New CCWin.SkinControl.SkinButton()
        Me.pnlBJ = New System.Windows.Forms.Panel()
        Me.cboNJ = New CCWin.SkinControl.SkinComboBox()
        Me.txtBM = New System.Windows.Forms.TextBox()
        Me.txtMC = New System.Windows.Forms.TextBox()
        Me.cboNJ_C = New CCWin.SkinControl.SkinComboBox()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvTemp = New CCWin.SkinControl.SkinDataGridView()
        Me.SuspendLayout()
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbClose})
        Me.Tools.Name = "Tools"
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Text = "新增"
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        Me.pnlInfo.Controls.Add(Me.Label1)
        Me.pnlInfo.Controls.Add(Me.cboCenter)
        Me.pnlInfo.Controls.Add(Me.Label2)
        Me.pnlInfo.Controls.Add(Me.cboPark)
        Me.pnlInfo.Controls.Add(Me.btnFind)
        Me.pnlInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(800, 36)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "中心"
        Me.cboCenter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCenter.Location = New System.Drawing.Point(50, 7)
        Me.cboCenter.Name = "cboCenter"
        Me.cboCenter.Size = New System.Drawing.Size(150, 20)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "园区"
        Me.cboPark.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPark.Location = New System.Drawing.Point(254, 7)
        Me.cboPark.Name = "cboPark"
        Me.cboPark.Size = New System.Drawing.Size(150, 20)
        Me.btnFind.Location = New System.Drawing.Point(420, 5)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 25)
        Me.btnFind.Text = "查询"
        Me.pnlBJ.Controls.Add(Me.cboNJ)
        Me.pnlBJ.Controls.Add(Me.txtBM)
        Me.pnlBJ.Controls.Add(Me.txtMC)
        Me.pnlBJ.Controls.Add(Me.cboNJ_C)
        Me.pnlBJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBJ.Name = "pnlBJ"
        Me.pnlBJ.Size = New System.Drawing.Size(800, 32)
        Me.cboNJ.Location = New System.Drawing.Point(12, 5)
        Me.cboNJ.Name = "cboNJ"
        Me.cboNJ.Size = New System.Drawing.Size(120, 20)
        Me.txtBM.Location = New System.Drawing.Point(140, 5)
        Me.txtBM.Name = "txtBM"
        Me.txtBM.Size = New System.Drawing.Size(80, 21)
        Me.txtMC.Location = New System.Drawing.Point(228, 5)
        Me.txtMC.Name = "txtMC"
        Me.txtMC.Size = New System.Drawing.Size(150, 21)
        Me.cboNJ_C.Location = New System.Drawing.Point(386, 5)
        Me.cboNJ_C.Name = "cboNJ_C"
        Me.cboNJ_C.Size = New System.Drawing.Size(120, 20)
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.Visible = False
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.pnlBJ)
        Me.Controls.Add(Me.pnlInfo)
        Me.Controls.Add(Me.Tools)
        Me.KeyPreview = True
        Me.Name = "FrmBJSZ"
        Me.Text = "班级设置"
        AddHandler Me.cboPark.KeyPress, AddressOf Me.cboPark_KeyPress
        AddHandler Me.cboPark.SelectedIndexChanged, AddressOf Me.cboPark_SelectedIndexChanged
        AddHandler Me.txtBM.KeyPress, AddressOf Me.txtBM_KeyPress
        AddHandler Me.btnFind.Click, AddressOf Me.btnFind_Click
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents pnlBJ As System.Windows.Forms.Panel
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMC As System.Windows.Forms.TextBox
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents dgvTemp As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboNJ_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboCenter As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
End Class
