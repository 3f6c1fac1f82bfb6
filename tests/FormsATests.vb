Imports 幼儿园管理系统

''' <summary>Forms A-G of 幼儿园管理系统: classes, scores and the module switches.</summary>
Public Class FormsATests

    ''' <summary>Centre C1 with parks 1 and 2, centre C2 with park 3; chosen: C1, park 1.</summary>
    Private Function OpenBJSZ() As FrmBJSZ
        ' The fifth nj column holds the park. Park 1 of C1 has grades 11 and 12, with classes 中一班
        ' and 小二班. 西小一班 is in park 2, and 大一班 is under C2.
        TestDb.Exec("delete from center; delete from park; delete from nj; delete from bj;
            insert into center values ('C1','一中心'), ('C2','二中心');
            insert into park values (1,'东园','C1'), (2,'西园','C1'), (3,'南园','C2');
            insert into nj values (11,'中班',2,'C1',1), (12,'小班',1,'C1',1), (13,'大班',1,'C2',3), (14,'小班',1,'C1',2);
            insert into bj (centerid,school_id,nj,j,name,tel,name_py,address,flag) values
              ('C1',1,11,1,'中一班','5551','ZYB','二楼',1), ('C1',1,12,2,'小二班','5552','XEB','一楼',0),
              ('C1',2,14,1,'西小一班','5553','XXYB','',1), ('C2',3,13,1,'大一班','5554','DYB','',1)")
        ' The form reads the chosen centre and park from these globals when it opens.
        g_CenterId = "C1" : g_ParkId = 1
        Return TestDb.Show(New FrmBJSZ)
    End Function

    Private Function Texts(ByVal cbo As ComboBox) As String()
        ' GetItemText gives the shown text even for data-bound rows.
        Return cbo.Items.Cast(Of Object).Select(Function(i) cbo.GetItemText(i)).ToArray()
    End Function

    <Fact>
    Public Sub ClassGridOfChosenCentreAndPark()
        Dim frm = OpenBJSZ()
        Dim g = frm.dgvInfo
        ' Cell 6 is the class name. Only the two classes of C1 park 1 appear, and the order is
        ' part of the check.
        Assert.Equal({"小二班", "中一班"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(6).Value)))
        Assert.Equal({"班级", "年级", "班级名称", "通知电话", "通知地址", "flag"},
                     g.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText))
        ' Cell 7 is the phone number, 5552 for 小二班 in row 0.
        Assert.Equal("5552", g.Rows(0).Cells(7).Value)
        Assert.Equal({"一中心"}, Texts(frm.cboCenter))
        frm.Close()
        ' A park with no grades opens with empty grade lists.
        TestDb.Exec("delete from nj where schoolid=1")
        ' The globals still hold C1 and park 1, so the reopened form looks at the park whose
        ' grades were just deleted.
        frm = TestDb.Show(New FrmBJSZ)
        Assert.Empty(Texts(frm.cboNJ))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ParkChoiceListsItsClassesAndGrades()
        Dim frm = OpenBJSZ()
        ' Index 1 is 西园 (park 2), whose only class is 西小一班, in grade 14, 小班.
        frm.cboPark.SelectedIndex = 1
        Assert.Equal({"西小一班"}, frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(6).Value)))
        Assert.Equal({"小班"}, Texts(frm.cboNJ))
        Assert.Equal({"小班"}, Texts(frm.cboNJ_C))
        frm.Close()
    End Sub

    <Fact>
    Public Sub CentreChangeRefillsParksAndGrades()
        Dim frm = OpenBJSZ()
        Assert.Equal({"东园", "西园"}, Texts(frm.cboPark))
        ' Grade 14 is also 小班 but belongs to park 2, so only grades 11 and 12 are listed.
        Assert.Equal({"中班", "小班"}, Texts(frm.cboNJ))
        ' The centre list holds the current centre; another centre is picked as if listed.
        CType(frm.cboCenter.DataSource, DataTable).Rows.Add("C2", "二中心")
        frm.cboCenter.SelectedIndex = 1
        ' Picking C2 must set both globals: the centre, and 3, the only park of C2.
        Assert.Equal("C2", g_CenterId)
        Assert.Equal(3, g_ParkId)
        Assert.Equal({"南园"}, Texts(frm.cboPark))
        Assert.Equal({"大班"}, Texts(frm.cboNJ))
        Assert.Equal({"大班"}, Texts(frm.cboNJ_C))
        frm.Close()
    End Sub
    <Fact>
    Public Sub ScoreTreeListsAClassesStudents()
        TestDb.Exec("delete from ks; delete from bjxx; delete from xsxx;
            insert into ks values ('K1','大班部'), ('K2','小班部');
            insert into bjxx values ('B1','大一班','000000000000','K1'), ('B2','大二班','000000000000','K1'),
              ('B3','小一班','000000000000','K2'), ('B4','小二班','000000000000','K2');
            insert into xsxx values ('S1','张三','B1'), ('S2','李四','B1'), ('S3','王五','B4')")
        Dim frm = TestDb.Show(New FrmCJCX)
        Dim root = frm.trvInfo.Nodes(0)
        Assert.Equal({"大班部:大一班,大二班", "小班部:小一班,小二班"},
                     root.Nodes.Cast(Of TreeNode).Select(Function(k) k.Text & ":" & String.Join(",", k.Nodes.Cast(Of TreeNode).Select(Function(b) b.Text))))
        ' Selecting a department's first class arms the lookup, 查询 then lists its students.
        Dim cls = root.Nodes(0).Nodes(0)
        frm.trvInfo.SelectedNode = cls
        frm.tsbFind.PerformClick()
        ' Each student node carries its id in Tag. Sorting makes the check independent of node
        ' order.
        Assert.Equal({"S1:张三", "S2:李四"}, cls.Nodes.Cast(Of TreeNode).Select(Function(n) n.Tag & ":" & n.Text).OrderBy(Function(t) t))
        ' A name that matches nobody lists no one.
        frm.tstName.Text = "赵"
        ' This is 小二班, whose one student 王五 does not match 赵, so the empty list shows the name
        ' filter was applied.
        cls = root.Nodes(1).Nodes(1)
        frm.trvInfo.SelectedNode = cls
        frm.tsbFind.PerformClick()
        Assert.Empty(cls.Nodes)
        frm.Close()
    End Sub
    <Fact>
    Public Sub ModuleSwitchedOffHidesItsMenuAfterRestart()
        Dim frm = TestDb.Show(New FrmGNMK)
        Try
            ' Unchecking alone must turn the module off, since no save button is clicked. The
            ' assertion after the Finally checks that checking it again turns the module back on.
            frm.chkJG.Checked = False
            ' The restart (btnSave) starts a new main window.
            Dim main = TestDb.Show(New FrmMain)
            Dim menu = Function(t As String) main.mnuMain.Items.OfType(Of ToolStripMenuItem).Single(Function(m) m.Text = t)
            ' The switched-off module's menu must be hidden while the others stay available.
            Assert.False(menu("教工").Available)
            Assert.True(menu("视频").Available)
            main.Close()
        Finally
            ' The switch is turned back on even when an assertion fails, so later tests see the
            ' module enabled.
            frm.chkJG.Checked = True
            frm.Close()
        End Try
        Assert.True(ModuleOn("JG"))
    End Sub
End Class
