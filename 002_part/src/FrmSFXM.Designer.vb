<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSFXM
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
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.Tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose})
        Me.Tools.Name = "Tools"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'FrmSFXM
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmSFXM"
        Me.Text = "收费项目"
        AddHandler Me.tsbClose.Click, AddressOf Me.tsbClose_Click
        AddHandler Me.dgvInfo.CellContentClick, AddressOf Me.dgvInfo_CellContentClick
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboStop_C As System.Windows.Forms.ComboBox
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents txtFocus As System.Windows.Forms.TextBox
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboLB_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM1_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM2_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM3_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM4_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM5_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM6_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM7_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM8_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM9_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM10_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM11_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM12_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboBZ_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboDW_C As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPark As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtDJ As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPark As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
