<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQXFP
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.List = New System.Windows.Forms.CheckedListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnAllYZ = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.List)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "权限"
        Me.List.CheckOnClick = True
        Me.List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List.Name = "List"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnAllYZ)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 40)
        Me.btnAllYZ.Location = New System.Drawing.Point(140, 8)
        Me.btnAllYZ.Name = "btnAllYZ"
        Me.btnAllYZ.Size = New System.Drawing.Size(75, 25)
        Me.btnAllYZ.Text = "全选"
        AddHandler Me.btnAllYZ.Click, AddressOf Me.DoSelectAll
        Me.btnClose.Location = New System.Drawing.Point(230, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        AddHandler Me.btnClose.Click, AddressOf Me.DoClose
        '
        'FrmQXFP
        '
        Me.ClientSize = New System.Drawing.Size(320, 360)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmQXFP"
        Me.Text = "权限分配"
    End Sub

    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents List As System.Windows.Forms.CheckedListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAllYZ As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnClearYZ As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
End Class
