<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "FrmMain"
        Me.Text = "幼儿园管理系统"
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    End Sub

    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
End Class
