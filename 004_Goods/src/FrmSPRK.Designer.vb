<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSPRK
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents labTitle As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSaveP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslSum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents proBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtSJ As System.Windows.Forms.TextBox
    Friend WithEvents txtJJ As System.Windows.Forms.TextBox
    Friend WithEvents txtNum As System.Windows.Forms.TextBox
    Friend WithEvents txtPH As System.Windows.Forms.TextBox
    Friend WithEvents lblJJ As System.Windows.Forms.Label
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents lblPH As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtGG As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents lblGG As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblBM As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboKF As CCWin.SkinControl.SkinComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtGHDW As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitQY As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvName As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvYP As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZJE As System.Windows.Forms.ToolStripStatusLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboKF = New CCWin.SkinControl.SkinComboBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtGHDW = New System.Windows.Forms.TextBox()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtBM = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtGG = New System.Windows.Forms.TextBox()
        Me.txtUnit = New System.Windows.Forms.TextBox()
        Me.txtPH = New System.Windows.Forms.TextBox()
        Me.txtNum = New System.Windows.Forms.TextBox()
        Me.txtJJ = New System.Windows.Forms.TextBox()
        Me.txtSJ = New System.Windows.Forms.TextBox()
        Me.txtBZ = New System.Windows.Forms.TextBox()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvName = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvYP = New CCWin.SkinControl.SkinDataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tslZJE = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvYP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbClose})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbAdd
        '
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "新增"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        AddHandler Me.tsbClose.Click, AddressOf Me.tsbClose_Click
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboKF)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.txtGHDW)
        Me.GroupBox1.Controls.Add(Me.txtTel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(800, 52)
        Me.GroupBox1.Text = "入库单"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.Text = "库房"
        Me.Label6.AutoSize = True
        '
        'cboKF
        '
        Me.cboKF.Location = New System.Drawing.Point(47, 20)
        Me.cboKF.Name = "cboKF"
        Me.cboKF.Size = New System.Drawing.Size(110, 20)
        Me.cboKF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(167, 20)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(110, 21)
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(287, 20)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(110, 21)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'txtGHDW
        '
        Me.txtGHDW.Location = New System.Drawing.Point(407, 20)
        Me.txtGHDW.Name = "txtGHDW"
        Me.txtGHDW.Size = New System.Drawing.Size(200, 21)
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(617, 20)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(110, 21)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBM)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.txtGG)
        Me.GroupBox2.Controls.Add(Me.txtUnit)
        Me.GroupBox2.Controls.Add(Me.txtPH)
        Me.GroupBox2.Controls.Add(Me.txtNum)
        Me.GroupBox2.Controls.Add(Me.txtJJ)
        Me.GroupBox2.Controls.Add(Me.txtSJ)
        Me.GroupBox2.Controls.Add(Me.txtBZ)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(800, 52)
        Me.GroupBox2.Text = "商品"
        '
        'txtBM
        '
        Me.txtBM.Location = New System.Drawing.Point(12, 20)
        Me.txtBM.Name = "txtBM"
        Me.txtBM.Size = New System.Drawing.Size(70, 21)
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(92, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(130, 21)
        '
        'txtGG
        '
        Me.txtGG.Location = New System.Drawing.Point(232, 20)
        Me.txtGG.Name = "txtGG"
        Me.txtGG.Size = New System.Drawing.Size(80, 21)
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(322, 20)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(50, 21)
        '
        'txtPH
        '
        Me.txtPH.Location = New System.Drawing.Point(382, 20)
        Me.txtPH.Name = "txtPH"
        Me.txtPH.Size = New System.Drawing.Size(80, 21)
        '
        'txtNum
        '
        Me.txtNum.Location = New System.Drawing.Point(472, 20)
        Me.txtNum.Name = "txtNum"
        Me.txtNum.Size = New System.Drawing.Size(60, 21)
        '
        'txtJJ
        '
        Me.txtJJ.Location = New System.Drawing.Point(542, 20)
        Me.txtJJ.Name = "txtJJ"
        Me.txtJJ.Size = New System.Drawing.Size(60, 21)
        '
        'txtSJ
        '
        Me.txtSJ.Location = New System.Drawing.Point(612, 20)
        Me.txtSJ.Name = "txtSJ"
        Me.txtSJ.Size = New System.Drawing.Size(60, 21)
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(682, 20)
        Me.txtBZ.Name = "txtBZ"
        Me.txtBZ.Size = New System.Drawing.Size(100, 21)
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'dgvName
        '
        Me.dgvName.Location = New System.Drawing.Point(407, 60)
        Me.dgvName.Name = "dgvName"
        Me.dgvName.Size = New System.Drawing.Size(300, 150)
        Me.dgvName.AllowUserToAddRows = False
        Me.dgvName.ReadOnly = True
        Me.dgvName.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvName.Visible = False
        '
        'dgvYP
        '
        Me.dgvYP.Location = New System.Drawing.Point(12, 110)
        Me.dgvYP.Name = "dgvYP"
        Me.dgvYP.Size = New System.Drawing.Size(500, 200)
        Me.dgvYP.AllowUserToAddRows = False
        Me.dgvYP.ReadOnly = True
        Me.dgvYP.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvYP.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslZJE})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'tslZJE
        '
        Me.tslZJE.Name = "tslZJE"
        Me.tslZJE.Text = "0"
        '
        'FrmSPRK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvName)
        Me.Controls.Add(Me.dgvYP)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FrmSPRK"
        Me.Text = "商品入库"
        AddHandler Me.FormClosed, AddressOf Me.FrmSPRK_FormClosed
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvYP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
