<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCamera
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
