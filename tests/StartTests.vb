''' <summary>The two programs start: their main windows open as My.Application makes them.</summary>
Public Class StartTests

    <Fact>
    Public Sub MainMenuOpensAForm()
        Dim main = TestDb.Show(New 幼儿园管理系统.FrmMain)
        ' Finds the 数据备份 item under the 系统 menu by their texts; First throws if either is missing.
        Dim item = main.mnuMain.Items.OfType(Of ToolStripMenuItem).First(Function(m) m.Text = "系统").
            DropDownItems.OfType(Of ToolStripMenuItem).First(Function(m) m.Text = "数据备份")
        item.PerformClick()
        ' Single fails unless exactly one FrmBakUp is open.
        Dim opened = Application.OpenForms.OfType(Of PublicDll.FrmBakUp).Single()
        Assert.Equal("数据备份", opened.Text)
        opened.btnClose.PerformClick()
        Assert.True(opened.IsDisposed)
        main.Close()
    End Sub

    <Fact>
    Public Sub RestoreToolListsDatabases()
        Dim main = TestDb.Show(New 数据库还原工具.FrmMain)
        ' The tool must preselect taldatro and list more than one database name.
        Assert.Equal("taldatro", main.cboDbName.Text)
        Assert.True(main.cboDbName.Items.Count > 1)
        main.Dispose()
    End Sub
End Class
