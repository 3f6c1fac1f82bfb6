<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSFCX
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
        Me.dgvXM = New CCWin.SkinControl.SkinDataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnExcel = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvXM
        '
        Me.dgvXM.AllowUserToAddRows = False
        Me.dgvXM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvXM.Name = "dgvXM"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnExcel)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(800, 56)
        Me.GroupBox1.TabStop = False
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(12, 18)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(90, 28)
        Me.btnExcel.Text = "导出Excel"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(112, 18)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 28)
        Me.btnClose.Text = "关闭"
        '
        'FrmSFCX
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvXM)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FrmSFCX"
        Me.Text = "收费查询"
        AddHandler Me.btnExcel.Click, AddressOf Me.btnExcel_Click
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents lblXM As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents cboCZY As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnExcel As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvXM As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox
End Class
