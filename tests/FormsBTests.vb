Imports 幼儿园管理系统

''' <summary>Forms J-R: staff, attendance, overtime, settlements, income/expense items, diaries, parks.</summary>
Public Class FormsBTests

    Private Shared seeded As Boolean

    ''' <summary>Two pupils in two classes and grades, with attendance, overtime and fees in May 2024.</summary>
    Private Shared Sub Seed()
        If seeded Then Return
        TestDb.Exec("insert into T_YE(ID,XM,PY,SFZH,NJ,BJ) values(901,'张小明','zxm','110101','小班','小一班'),(902,'李小红','lxh','110102','中班','中一班');" &
            "insert into T_KQ(YEID,RQ,ZT) values(901,'2024-05-06','出勤'),(902,'2024-05-06','缺勤'),(902,'2024-06-03','出勤');" &
            "insert into T_JB(YEID,RQ,XS) values(901,'2024-05-07',2),(902,'2024-05-08',1.5);" &
            "insert into T_FY(YEID,RQ,XM,JE) values(901,'2024-05-01','保育费',800),(901,'2024-05-02','伙食费',300),(902,'2024-05-01','保育费',800)")
        seeded = True
    End Sub

    Private Shared Sub May(ByVal b As DateTimePicker, ByVal e As DateTimePicker)
        b.Value = #5/1/2024#
        e.Value = #5/31/2024#
    End Sub

    <Fact>
    Public Sub AttendanceByClassGradeAndName()
        Seed()
        Dim frm = TestDb.Show(New FrmKQJL)
        May(frm.dtpBegin, frm.dtpEnd)
        frm.rdbBJ.Checked = True
        Assert.True(frm.cboBJ.Enabled)
        Assert.False(frm.txtXM.Enabled)
        frm.cboBJ.SelectedItem = "中一班"
        Assert.Equal(1, frm.dgvInfo.Rows.Count)
        Assert.Equal("缺勤", frm.dgvInfo.Rows(0).Cells("考勤").Value)
        frm.rdbNJ.Checked = True
        frm.cboNJ.SelectedItem = "小班"
        Assert.Equal("张小明", frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("姓名").Value)
        frm.rdbXM.Checked = True
        frm.txtXM.Text = "小"
        Assert.Equal(2, frm.dgvInfo.Rows.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub StaffAddEditSaveDelete()
        TestDb.Exec("delete from T_Staff")
        Dim frm = TestDb.Show(New FrmJGDA)
        frm.tsbAdd.PerformClick()
        frm.txtBM.Text = "T01"
        frm.txtXM.Text = "王老师"
        frm.cboZT.Text = "在职"
        frm.tsbSave.PerformClick()
        Assert.False(frm.pnlInfo.Enabled)
        Assert.Equal("王老师", frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("姓名").Value)
        frm.tsbEdit.PerformClick()
        Assert.Equal("T01", frm.txtBM.Text)
        frm.txtZW.Text = "园长"
        frm.tsbSave.PerformClick()
        Assert.Equal("园长", New Database().ExecuteScalar("select ZW from T_Staff where BM='T01'"))
        frm.txtCXXM.Text = "无此人"
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        frm.txtCXXM.Text = "王"
        frm.tsbDel.PerformClick()
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        Assert.Equal(0L, New Database().ExecuteScalar("select count(*) from T_Staff"))
        frm.Close()
    End Sub
End Class
