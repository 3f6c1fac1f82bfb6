<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPartitionSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtReceive = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtReceive
        '
        Me.txtReceive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReceive.Multiline = True
        Me.txtReceive.Name = "txtReceive"
        Me.txtReceive.ReadOnly = True
        Me.txtReceive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblStatus)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 40)
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(10, 12)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(300, 20)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(400, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "关闭"
        '
        'SerialPort1
        '
        '
        'FrmPartitionSettings
        '
        Me.ClientSize = New System.Drawing.Size(500, 360)
        Me.Controls.Add(Me.txtReceive)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "FrmPartitionSettings"
        Me.Text = "分区设置"
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPort As System.Windows.Forms.ComboBox
    Friend WithEvents btnPort As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbMode3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMode2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassageway4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPassageway2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPassageway3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPassageway1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPassageway8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPassageway6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPassageway7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPassageway5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblBT As System.Windows.Forms.Label
    Friend WithEvents btnMode_get As System.Windows.Forms.Button
    Friend WithEvents btnMode_set As System.Windows.Forms.Button
    Friend WithEvents btnPassageway_get As System.Windows.Forms.Button
    Friend WithEvents btnPassageway_set As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents statuslabel As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtReceive As System.Windows.Forms.TextBox
    Friend WithEvents txtFlag As System.Windows.Forms.TextBox
    Friend WithEvents timePassageway As System.Windows.Forms.Timer
    Friend WithEvents timeMode As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnRadio_open As System.Windows.Forms.Button
    Friend WithEvents btnRadio_close As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents timePassageway_set As System.Windows.Forms.Timer
    Friend WithEvents timeMode_set As System.Windows.Forms.Timer
    Friend WithEvents timeTest As System.Windows.Forms.Timer
    Friend WithEvents txtPosition8 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosition1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnTCFQ As System.Windows.Forms.Button
    Friend WithEvents btnJRFQ As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkPartition8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPartition1 As System.Windows.Forms.CheckBox
    Friend WithEvents timePartition_Open As System.Windows.Forms.Timer
    Friend WithEvents timePartition_Close As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents timeRadio_Open As System.Windows.Forms.Timer
    Friend WithEvents timeRadio_Close As System.Windows.Forms.Timer
End Class
