Imports System.Reflection
Imports PublicDll

''' <summary>PublicDll's forms: operation log, users, rights and data dictionary.</summary>
Public Class PublicDllTests

    Private Shared Function OpenLog(ByVal first As Date, ByVal last As Date) As FrmCZRZ
        ' Three log rows in two modules; the search is narrowed to 用户管理.
        TestDb.Exec("delete from T_Log; insert into T_Log(MK, CZNR, CZSJ) values ('用户管理', '新增用户', '2024-03-05 10:00'), " &
                    "('用户管理', '删除用户', '2024-04-01 09:00'), ('权限分配', '分配权限', '2024-03-06 11:00')")
        Dim frm = TestDb.Show(New FrmCZRZ)
        frm.cboMK.SelectedItem = "用户管理"
        frm.dtpBegin.Value = first
        frm.dtpEnd.Value = last
        frm.btnFind.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub LogQueryByModuleAndDates()
        Dim frm = OpenLog(#3/1/2024#, #3/31/2024#)
        ' The module list holds the two distinct modules.
        Assert.Equal(2, frm.cboMK.Items.Count)
        ' In March only 新增用户 matches.
        Assert.Equal(1, frm.dgvInfo.Rows.Count)
        Assert.Equal("新增用户", frm.dgvInfo.Rows(0).Cells("操作内容").Value)
        frm.Close()
    End Sub

    <Fact>
    Public Sub LogDeleteSelectedRows()
        Dim frm = OpenLog(#3/1/2024#, #4/30/2024#)
        Assert.Equal(2, frm.dgvInfo.Rows.Count)
        frm.dgvInfo.ClearSelection()
        ' Row 1 is 删除用户, since 新增用户 is the row left afterwards.
        frm.dgvInfo.Rows(1).Selected = True
        frm.btnDel.PerformClick()
        Assert.Equal(1, frm.dgvInfo.Rows.Count)
        Assert.Equal("新增用户", frm.dgvInfo.Rows(0).Cells("操作内容").Value)
        ' Deleting also removes the row from T_Log.
        Assert.Equal(0L, New Database().ExecuteScalar("select count(*) from T_Log where CZNR = '删除用户'"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub LogCopyPutsSelectedRowsOnClipboard()
        Dim frm = OpenLog(#3/1/2024#, #3/31/2024#)
        frm.dgvInfo.SelectAll()
        frm.btnCopy.PerformClick()
        Assert.Contains("新增用户", Clipboard.GetText())
        frm.Close()
    End Sub

    <Fact>
    Public Sub LogClearEmptiesTheLog()
        Dim frm = OpenLog(#3/1/2024#, #4/30/2024#)
        ' Clearing removes every log row, including the 权限分配 row not shown in the grid.
        frm.btnClear.PerformClick()
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        Assert.Equal(0L, New Database().ExecuteScalar("select count(*) from T_Log"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub UserDoubleClickFillsFields()
        TestDb.Exec("delete from T_User; insert into T_User values ('001', '张三', 'ZS', '总园', '大一班', '教师', '在职', '13800000001', 'zs01'), " &
                    "('002', '李四', 'LS', '分园', '小二班', '保育员', '离职', '13800000002', 'ls02')")
        Dim frm = TestDb.Show(New FrmUser)
        frm.dgvInfo.CurrentCell = frm.dgvInfo.Rows(1).Cells(0)
        ' The double click is raised through reflection and must fill all nine fields from row 1.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(frm.dgvInfo, {New DataGridViewCellEventArgs(0, 1)})
        Assert.Equal({"002", "李四", "LS", "分园", "小二班", "保育员", "离职", "13800000002", "ls02"},
                     {frm.txtID.Text, frm.txtName.Text, frm.txtPY.Text, frm.cboPark.Text, frm.cboClass.Text,
                      frm.cboPost.Text, frm.cboStatus.Text, frm.txtPhone.Text, frm.txtWechat.Text})
        frm.Close()
    End Sub

    <Fact>
    Public Sub PasswordFormClosesByItsButton()
        Dim frm = TestDb.Show(New FrmXGMM)
        frm.btnClose.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoginAndRegistrationCloseEndTheProgram()
        Dim other = TestDb.Show(New Form)
        ' Closing the login form is expected to dispose another open form, that is, to end the
        ' whole program.
        TestDb.Show(New FrmLogin).btnClose.PerformClick()
        Assert.True(other.IsDisposed)
        other = TestDb.Show(New Form)
        TestDb.Show(New FrmReg).btnClose.PerformClick()
        Assert.True(other.IsDisposed)
    End Sub

    <Fact>
    Public Sub RightsSelectAllTicksEveryItem()
        Dim frm = TestDb.Show(New FrmQXFP)
        Assert.Equal(3, frm.List.Items.Count)
        frm.btnAllYZ.PerformClick()
        Assert.Equal(3, frm.List.CheckedItems.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub DictionaryAddSaveDelete()
        TestDb.Exec("delete from T_SJZD; insert into T_SJZD(ZDMC) values ('民族')")
        Dim frm = TestDb.Show(New FrmSJZD)
        Dim names = Function() String.Join(",", New Database().GetDataTable("select ZDMC from T_SJZD order by ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        frm.tsbAdd.PerformClick()
        ' Names with apostrophes check quoting when saving.
        frm.dgvInfo.CurrentCell.Value = "O'Neil"
        frm.tsbSave.PerformClick()
        Assert.Equal("民族,O'Neil", names())
        ' Editing row 1 and saving updates that row instead of inserting a new one.
        frm.dgvInfo.CurrentCell = frm.dgvInfo.Rows(1).Cells(1)
        frm.dgvInfo.CurrentCell.Value = "O'Brien"
        frm.tsbSave.PerformClick()
        Assert.Equal("民族,O'Brien", names())
        frm.dgvInfo.CurrentCell = frm.dgvInfo.Rows(0).Cells(1)
        frm.tsbDel.PerformClick()
        ' Deleting row 0 removes 民族 from both the table and the grid.
        Assert.Equal("O'Brien", names())
        Assert.Equal({"O'Brien"}, frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString))
        frm.Close()
    End Sub
End Class
