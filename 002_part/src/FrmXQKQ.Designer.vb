<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXQKQ
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSFMS As System.Windows.Forms.Label
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents chkZY As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents grbKQ As System.Windows.Forms.GroupBox
    Friend WithEvents chkM12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM1 As System.Windows.Forms.CheckBox
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboYear As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboNJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboKC As CCWin.SkinControl.SkinComboBox
End Class
