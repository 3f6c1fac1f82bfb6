<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCXDW
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtQYDW As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitQY As System.Windows.Forms.Label
    Friend WithEvents dgvName As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUnitQY = New System.Windows.Forms.Label()
        Me.txtQYDW = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.dgvName = New System.Windows.Forms.DataGridView()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUnitQY)
        Me.GroupBox1.Controls.Add(Me.txtQYDW)
        Me.GroupBox1.Controls.Add(Me.btnOK)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 50)
        '
        'lblUnitQY
        '
        Me.lblUnitQY.Location = New System.Drawing.Point(10, 23)
        Me.lblUnitQY.Name = "lblUnitQY"
        Me.lblUnitQY.Size = New System.Drawing.Size(29, 12)
        Me.lblUnitQY.Text = "单位"
        Me.lblUnitQY.AutoSize = True
        '
        'txtQYDW
        '
        Me.txtQYDW.Location = New System.Drawing.Point(45, 19)
        Me.txtQYDW.Name = "txtQYDW"
        Me.txtQYDW.Size = New System.Drawing.Size(120, 21)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(175, 17)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 23)
        Me.btnOK.Text = "确定"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(245, 17)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(60, 23)
        Me.btnCancel.Text = "取消"
        '
        'dgvName
        '
        Me.dgvName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvName.Name = "dgvName"
        Me.dgvName.AllowUserToAddRows = False
        Me.dgvName.ReadOnly = True
        Me.dgvName.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'FrmCXDW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 360)
        Me.Controls.Add(Me.dgvName)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FrmCXDW"
        Me.Text = "出库单位"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        AddHandler Me.FormClosed, AddressOf Me.FrmCXDW_FormClosed
        AddHandler Me.FormClosing, AddressOf Me.FrmCXDW_FormClosing
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
