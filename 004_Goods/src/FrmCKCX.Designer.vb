<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCKCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBegin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示明细ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 补打单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 修改出库单位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关闭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents rdbPZH As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbRQ As System.Windows.Forms.RadioButton
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblNR As System.Windows.Forms.Label
    Friend WithEvents tbBegin As System.Windows.Forms.TextBox
    Friend WithEvents cboKF As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboLX As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvMX As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboLB As CCWin.SkinControl.SkinComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboKF = New CCWin.SkinControl.SkinComboBox()
        Me.lblNR = New System.Windows.Forms.Label()
        Me.cboLB = New CCWin.SkinControl.SkinComboBox()
        Me.rdbPZH = New System.Windows.Forms.RadioButton()
        Me.tbBegin = New System.Windows.Forms.TextBox()
        Me.rdbRQ = New System.Windows.Forms.RadioButton()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.lblD = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.dgvMX = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbFind, Me.tsbClose})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        AddHandler Me.tsbFind.Click, AddressOf Me.RunFind_Click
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
        Me.GroupBox1.Controls.Add(Me.lblNR)
        Me.GroupBox1.Controls.Add(Me.cboLB)
        Me.GroupBox1.Controls.Add(Me.rdbPZH)
        Me.GroupBox1.Controls.Add(Me.tbBegin)
        Me.GroupBox1.Controls.Add(Me.rdbRQ)
        Me.GroupBox1.Controls.Add(Me.dtpBegin)
        Me.GroupBox1.Controls.Add(Me.lblD)
        Me.GroupBox1.Controls.Add(Me.dtpEnd)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(850, 56)
        Me.GroupBox1.Text = "查询条件"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.Text = "库房"
        Me.Label6.AutoSize = True
        '
        'cboKF
        '
        Me.cboKF.Location = New System.Drawing.Point(47, 21)
        Me.cboKF.Name = "cboKF"
        Me.cboKF.Size = New System.Drawing.Size(110, 20)
        Me.cboKF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblNR
        '
        Me.lblNR.Location = New System.Drawing.Point(170, 25)
        Me.lblNR.Name = "lblNR"
        Me.lblNR.Size = New System.Drawing.Size(29, 12)
        Me.lblNR.Text = "类别"
        Me.lblNR.AutoSize = True
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(205, 21)
        Me.cboLB.Name = "cboLB"
        Me.cboLB.Size = New System.Drawing.Size(100, 20)
        Me.cboLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'rdbPZH
        '
        Me.rdbPZH.Location = New System.Drawing.Point(320, 23)
        Me.rdbPZH.Name = "rdbPZH"
        Me.rdbPZH.Size = New System.Drawing.Size(59, 16)
        Me.rdbPZH.Text = "凭证号"
        Me.rdbPZH.AutoSize = True
        '
        'tbBegin
        '
        Me.tbBegin.Location = New System.Drawing.Point(385, 21)
        Me.tbBegin.Name = "tbBegin"
        Me.tbBegin.Size = New System.Drawing.Size(100, 21)
        '
        'rdbRQ
        '
        Me.rdbRQ.Location = New System.Drawing.Point(500, 23)
        Me.rdbRQ.Name = "rdbRQ"
        Me.rdbRQ.Size = New System.Drawing.Size(47, 16)
        Me.rdbRQ.Text = "日期"
        Me.rdbRQ.AutoSize = True
        Me.rdbRQ.Checked = True
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(553, 21)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(110, 21)
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblD
        '
        Me.lblD.Location = New System.Drawing.Point(669, 25)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(17, 12)
        Me.lblD.Text = "至"
        Me.lblD.AutoSize = True
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(692, 21)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(110, 21)
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'dgvMX
        '
        Me.dgvMX.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvMX.Name = "dgvMX"
        Me.dgvMX.Size = New System.Drawing.Size(850, 200)
        Me.dgvMX.AllowUserToAddRows = False
        Me.dgvMX.ReadOnly = True
        Me.dgvMX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'FrmCKCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 520)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvMX)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FrmCKCX"
        Me.Text = "出库查询"
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
