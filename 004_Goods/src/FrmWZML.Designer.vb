<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWZML
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvTemp As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboLB_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents dgvInfo As CCWin.SkinControl.SkinDataGridView
    Friend WithEvents cboDW_C As CCWin.SkinControl.SkinComboBox
    Friend WithEvents cboTY_C As CCWin.SkinControl.SkinComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tools = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton()
        Me.tslName = New System.Windows.Forms.ToolStripLabel()
        Me.tstName = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbFind = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmZT = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgvInfo = New CCWin.SkinControl.SkinDataGridView()
        Me.dgvTemp = New CCWin.SkinControl.SkinDataGridView()
        Me.cboLB_C = New CCWin.SkinControl.SkinComboBox()
        Me.tools.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbCopy, Me.tsbPaste, Me.tslName, Me.tstName, Me.tsbFind, Me.tsbClose})
        Me.tools.Name = "tools"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'tsbPaste
        '
        Me.tsbPaste.Name = "tsbPaste"
        Me.tsbPaste.Text = "粘贴"
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "名称"
        '
        'tstName
        '
        Me.tstName.Name = "tstName"
        Me.tstName.Size = New System.Drawing.Size(120, 25)
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查找"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAll, Me.tsmCopy, Me.tsmZT, Me.tsmSave, Me.tsmDel})
        Me.cmsInfo.Name = "cmsInfo"
        Me.cmsInfo.Size = New System.Drawing.Size(101, 114)
        '
        'tsmAll
        '
        Me.tsmAll.Name = "tsmAll"
        Me.tsmAll.Text = "全选"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Text = "复制"
        '
        'tsmZT
        '
        Me.tsmZT.Name = "tsmZT"
        Me.tsmZT.Text = "粘贴"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.Text = "保存"
        '
        'tsmDel
        '
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Text = "删除"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'dgvTemp
        '
        Me.dgvTemp.Location = New System.Drawing.Point(0, 0)
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.Size = New System.Drawing.Size(10, 10)
        Me.dgvTemp.Visible = False
        '
        'cboLB_C
        '
        Me.cboLB_C.Location = New System.Drawing.Point(0, 0)
        Me.cboLB_C.Name = "cboLB_C"
        Me.cboLB_C.Size = New System.Drawing.Size(100, 20)
        Me.cboLB_C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLB_C.Visible = False
        '
        'FrmWZML
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.cboLB_C)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmWZML"
        Me.Text = "物资目录"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
