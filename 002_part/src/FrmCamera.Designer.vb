<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCamera
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.VideoSourcePlayer1 = New AForge.Controls.VideoSourcePlayer()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.txtStudentID = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tscbxCameras = New CCWin.SkinControl.SkinComboBox()
        Me.btnConnect = New CCWin.SkinControl.SkinButton()
        Me.btnPreview = New CCWin.SkinControl.SkinButton()
        Me.btnStop = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.timeClose = New System.Windows.Forms.Timer(Me.components)
        Me.pnlInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'VideoSourcePlayer1
        '
        Me.VideoSourcePlayer1.Controls.Add(Me.pnlInfo)
        Me.VideoSourcePlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VideoSourcePlayer1.Name = "VideoSourcePlayer1"
        '
        'pnlInfo
        '
        Me.pnlInfo.Controls.Add(Me.txtStudentID)
        Me.pnlInfo.Controls.Add(Me.txtName)
        Me.pnlInfo.Location = New System.Drawing.Point(8, 8)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(140, 60)
        '
        'txtStudentID
        '
        Me.txtStudentID.Location = New System.Drawing.Point(4, 4)
        Me.txtStudentID.Name = "txtStudentID"
        Me.txtStudentID.ReadOnly = True
        Me.txtStudentID.Size = New System.Drawing.Size(130, 21)
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(4, 32)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(130, 21)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.tscbxCameras)
        Me.GroupBox1.Controls.Add(Me.btnConnect)
        Me.GroupBox1.Controls.Add(Me.btnPreview)
        Me.GroupBox1.Controls.Add(Me.btnStop)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 400)
        Me.GroupBox1.Text = "视频设备"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "摄像头："
        '
        'tscbxCameras
        '
        Me.tscbxCameras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscbxCameras.Location = New System.Drawing.Point(10, 44)
        Me.tscbxCameras.Name = "tscbxCameras"
        Me.tscbxCameras.Size = New System.Drawing.Size(150, 22)
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(10, 80)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(150, 28)
        Me.btnConnect.Text = "连接"
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(10, 116)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(150, 28)
        Me.btnPreview.Text = "预览"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(10, 152)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(150, 28)
        Me.btnStop.Text = "停止"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(10, 188)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(150, 28)
        Me.btnClose.Text = "关闭"
        '
        'timeClose
        '
        Me.timeClose.Interval = 5000
        '
        'FrmCamera
        '
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.VideoSourcePlayer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FrmCamera"
        Me.Text = "实时监控"
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabSource As System.Windows.Forms.TabPage
    Friend WithEvents VideoSourcePlayer1 As AForge.Controls.VideoSourcePlayer
    Friend WithEvents lsbImage As System.Windows.Forms.ListBox
    Friend WithEvents TabFTP As System.Windows.Forms.TabPage
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnFtp As CCWin.SkinControl.SkinButton
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDown As CCWin.SkinControl.SkinButton
    Friend WithEvents txtSave As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnOpera As CCWin.SkinControl.SkinButton
    Friend WithEvents txtNewFTP As System.Windows.Forms.TextBox
    Friend WithEvents rdoReName As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDele As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMake As System.Windows.Forms.RadioButton
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtFTP As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents txtStudentID As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents btnPhoto As CCWin.SkinControl.SkinButton
    Private WithEvents btnStop As CCWin.SkinControl.SkinButton
    Private WithEvents btnConnect As CCWin.SkinControl.SkinButton
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents tscbxCameras As CCWin.SkinControl.SkinComboBox
    Private WithEvents txtFrameRate As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents btnPreview As CCWin.SkinControl.SkinButton
    Private WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents timeClose As System.Windows.Forms.Timer
End Class
