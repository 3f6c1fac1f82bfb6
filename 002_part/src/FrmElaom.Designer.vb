<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmElaom
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(300, 220)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 28)
        Me.btnClose.Text = "关闭"
        '
        'FrmElaom
        '
        Me.ClientSize = New System.Drawing.Size(390, 260)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "FrmElaom"
        Me.Text = "高拍仪"
        AddHandler Me.btnClose.Click, AddressOf Me.OnClose
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents cboMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCapture As System.Windows.Forms.Button
    Friend WithEvents btnUpDown As System.Windows.Forms.Button
    Friend WithEvents BtnLeftRigth As System.Windows.Forms.Button
    Friend WithEvents btnRigth As System.Windows.Forms.Button
    Friend WithEvents btnLeft As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents cboResolution As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_dev As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AxTalletraThumbnail As AxgarvoZo.AxTalletraThumbnail
    Friend WithEvents AxTalletraView As AxgarvoZo.AxTalletraView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
End Class
