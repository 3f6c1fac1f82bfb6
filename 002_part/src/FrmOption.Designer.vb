<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOption
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose1 = New CCWin.SkinControl.SkinButton()
        Me.SuspendLayout()
        '
        'btnClose1
        '
        Me.btnClose1.Location = New System.Drawing.Point(12, 12)
        Me.btnClose1.Name = "btnClose1"
        Me.btnClose1.Size = New System.Drawing.Size(75, 25)
        Me.btnClose1.Text = "关闭"
        '
        'FrmOption
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.btnClose1)
        Me.Name = "FrmOption"
        Me.Text = "选项"
        Me.ResumeLayout(False)
        AddHandler Me.btnClose1.Click, AddressOf Me.btnClose1_Click
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents TabSF As System.Windows.Forms.TabPage
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabCG As System.Windows.Forms.TabPage
    Friend WithEvents chkAutoBak As System.Windows.Forms.CheckBox
    Friend WithEvents txtJW As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkDYBY As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grb1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbBTF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbQQ As System.Windows.Forms.RadioButton
    Friend WithEvents grb2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJTS As System.Windows.Forms.RadioButton
    Friend WithEvents nudBYTS As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDJ As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDYBY As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabDSF As System.Windows.Forms.TabPage
    Friend WithEvents chkDSF As System.Windows.Forms.CheckBox
    Friend WithEvents grbMsg As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwd_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUser_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkFYLR As System.Windows.Forms.CheckBox
    Friend WithEvents txtQM_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkAge As System.Windows.Forms.CheckBox
    Friend WithEvents nudAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nudNextMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkWKQ As System.Windows.Forms.CheckBox
    Friend WithEvents TabOther As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkSwitchPark As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabShuttle As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkJSGL As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose1 As CCWin.SkinControl.SkinButton
    Friend WithEvents btnSave1 As CCWin.SkinControl.SkinButton
    Friend WithEvents btnVideo As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboKQ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboLSH As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboSFMS As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBaudrate As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboPort As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnPartition As CCWin.SkinControl.SkinButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword_ftp As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtUser_ftp As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents btnFtpTest As CCWin.SkinControl.SkinButton
    Friend WithEvents txtServer_ftp As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents chkArrearageChild As System.Windows.Forms.CheckBox
End Class
