<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSFGL
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlYE As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents timeInfo As System.Windows.Forms.Timer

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlXM = New System.Windows.Forms.Panel()
        Me.btnPLSC = New CCWin.SkinControl.SkinButton()
        Me.btnClose = New CCWin.SkinControl.SkinButton()
        Me.Toolsf = New System.Windows.Forms.ToolStrip()
        Me.tsbSave_P = New System.Windows.Forms.ToolStripButton()
        Me.tsbQuit_sf = New System.Windows.Forms.ToolStripButton()
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.pnlXM.SuspendLayout()
        Me.Toolsf.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlXM
        '
        Me.pnlXM.Controls.Add(Me.btnPLSC)
        Me.pnlXM.Controls.Add(Me.btnClose)
        Me.pnlXM.ContextMenuStrip = Me.cmsInfo
        Me.pnlXM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlXM.Name = "pnlXM"
        '
        'btnPLSC
        '
        Me.btnPLSC.Location = New System.Drawing.Point(12, 12)
        Me.btnPLSC.Name = "btnPLSC"
        Me.btnPLSC.Size = New System.Drawing.Size(90, 28)
        Me.btnPLSC.Text = "批量删除"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(112, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 28)
        Me.btnClose.Text = "关闭"
        '
        'Toolsf
        '
        Me.Toolsf.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave_P, Me.tsbQuit_sf})
        Me.Toolsf.Name = "Toolsf"
        '
        'tsbSave_P
        '
        Me.tsbSave_P.Name = "tsbSave_P"
        Me.tsbSave_P.Text = "保存并打印"
        '
        'tsbQuit_sf
        '
        Me.tsbQuit_sf.Name = "tsbQuit_sf"
        Me.tsbQuit_sf.Text = "退出"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "关闭"
        '
        'timeInfo
        '
        '
        'FrmSFGL
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.pnlXM)
        Me.Controls.Add(Me.Toolsf)
        Me.Name = "FrmSFGL"
        Me.Text = "收费登记"
        AddHandler Me.timeInfo.Tick, AddressOf Me.tmer_ys
        AddHandler Me.tsmClose.Click, AddressOf Me.tsmClose_Click
        Me.pnlXM.ResumeLayout(False)
        Me.pnlXM.PerformLayout()
        Me.Toolsf.ResumeLayout(False)
        Me.Toolsf.PerformLayout()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Toolsf As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave_P As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbQuit_sf As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboSFFS As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents txtBQYE As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtYE As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grbBCJF As System.Windows.Forms.GroupBox
    Friend WithEvents pnlJL As System.Windows.Forms.Panel
    Friend WithEvents grbQF As System.Windows.Forms.GroupBox
    Friend WithEvents grbLCJF As System.Windows.Forms.GroupBox
    Friend WithEvents pnlXM As System.Windows.Forms.Panel
    Friend WithEvents cmsQF As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsJFJL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmBDDJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose_jl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboLB As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pnlSF As System.Windows.Forms.Panel
    Friend WithEvents pnlJFJL As System.Windows.Forms.Panel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtSS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtYS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmBJQF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_qf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents mthSXRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents mthJZRQ As System.Windows.Forms.MonthCalendar
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bs As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmsYE As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_ye As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboBankAccount As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton

    Friend WithEvents btnFind As CCWin.SkinControl.SkinButton
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvYE As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvTemp As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvQF As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvJFJL As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents dgvXM As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents btnVideo As CCWin.SkinControl.SkinButton
    Friend WithEvents cboBJ As CCWin.SkinControl.SkinComboBox
    Friend WithEvents btnClose As CCWin.SkinControl.SkinButton
    Friend WithEvents btnPLSC As CCWin.SkinControl.SkinButton
    Friend WithEvents cboPark As CCWin.SkinControl.SkinComboBox

End Class
