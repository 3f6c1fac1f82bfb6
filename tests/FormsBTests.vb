Imports 幼儿园管理系统

''' <summary>Forms J-R: staff, attendance, overtime, settlements, income/expense items, diaries, parks.</summary>
Public Class FormsBTests

    ''' <summary>
    ''' Shared flag that makes Seed insert its rows once per test run, even though several tests
    ''' call it. A second insert would duplicate the pupils and records, and break counts such as
    ''' the two rows expected for the name search.
    ''' </summary>
    Private Shared seeded As Boolean

    ''' <summary>Two pupils in two classes and grades, with attendance, overtime and fees in May 2024; a deleted one with fees.</summary>
    Private Shared Sub Seed()
        If seeded Then Return
        ' Pupil 903 is marked deleted (Std_IsDel 1), so the tests expect it never to be listed,
        ' though it has a fee. 902's June attendance lies outside May. 901's fees add up to 800 +
        ' 300 = 1100.
        TestDb.Exec("insert into T_Student(PersonID,Std_Name,Std_Pinyin,Std_IDCard,Std_Grade,Std_Class,Std_IsDel) values('901','张小明','zxm','110101','小班','小一班',0)," &
            "('902','李小红','lxh','110102','中班','中一班',0),('903','赵小雪','zxx','110103','小班','小一班',1);" &
            "insert into T_Std_Attendance(PersonID,Att_Date,Att_Type) values('901','2024-05-06','出勤'),('902','2024-05-06','缺勤'),('902','2024-06-03','出勤');" &
            "insert into T_JB(PersonID,RQ,XS) values('901','2024-05-07',2),('902','2024-05-08',1.5);" &
            "insert into T_Finance(PersonID,Fin_Date,Fin_Item,Fin_Money) values('901','2024-05-01','保育费',800),('901','2024-05-02','伙食费',300),('902','2024-05-01','保育费',800),('903','2024-05-01','保育费',800)")
        seeded = True
    End Sub

    ''' <summary>
    ''' Sets a begin/end picker pair to the whole of May 2024, which leaves out 902's 2024-06-03
    ''' record.
    ''' </summary>
    Private Shared Sub May(ByVal b As DateTimePicker, ByVal e As DateTimePicker)
        b.Value = #5/1/2024#
        e.Value = #5/31/2024#
    End Sub

    <Fact>
    Public Sub AttendanceByClassGradeAndName()
        Seed()
        Dim frm = TestDb.Show(New FrmKQJL)
        May(frm.dtpBegin, frm.dtpEnd)
        ' Checking the class radio switches the inputs: the class combo is enabled and the name
        ' box is disabled.
        frm.rdbBJ.Checked = True
        Assert.True(frm.cboBJ.Enabled)
        Assert.False(frm.txtXM.Enabled)
        frm.cboBJ.SelectedItem = "中一班"
        ' In 中一班 during May only 902's 05-06 absence remains, because its 06-03 record is out of
        ' range.
        Assert.Equal(1, frm.dgvInfo.Rows.Count)
        Assert.Equal("缺勤", frm.dgvInfo.Rows(0).Cells("考勤").Value)
        frm.rdbNJ.Checked = True
        frm.cboNJ.SelectedItem = "小班"
        ' 小班 holds 901 and the deleted 903, so 张小明 alone is expected.
        Assert.Equal("张小明", frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("姓名").Value)
        frm.rdbXM.Checked = True
        frm.txtXM.Text = "小"
        ' "小" occurs in both live pupils' names, and each has one May record, so there are two
        ' rows.
        Assert.Equal(2, frm.dgvInfo.Rows.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AttendanceExportsToExcel()
        Seed()
        Dim frm = TestDb.Show(New FrmKQJL)
        May(frm.dtpBegin, frm.dtpEnd)
        frm.txtXM.Text = "李"
        ' The export ends in a message box saying where the file is.
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        frm.btnCopy.PerformClick()
        frm.Close()
        ' The file path is the part of the box text after the full-width colon, up to "|". The
        ' file is read and then deleted, so no file is left behind.
        Dim file = boxes.Single().Split("："c)(1).Split("|"c)(0)
        Dim html = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        ' The export is an HTML table: a header row, then only 李小红's row, because of the "李" name
        ' filter.
        Assert.Contains("<td>姓名</td><td>年级</td><td>班级</td><td>日期</td><td>考勤</td></tr><tr><td>李小红</td><td>中班</td><td>中一班</td>", html)
        Assert.Contains("<td>缺勤</td></tr></table>", html)
    End Sub

    <Fact>
    Public Sub StaffAddEditSaveDelete()
        ' Empties the staff table so the single-row and zero-count checks hold on every run.
        TestDb.Exec("delete from T_Staff")
        Dim frm = TestDb.Show(New FrmJGDA)
        frm.tsbAdd.PerformClick()
        frm.txtBM.Text = "T01"
        ' A name with an apostrophe checks that saving and searching quote text correctly.
        frm.txtXM.Text = "O'Neil"
        frm.cboZT.Text = "在职"
        frm.tsbSave.PerformClick()
        ' After saving, the detail panel is locked again.
        Assert.False(frm.pnlInfo.Enabled)
        Assert.Equal("O'Neil", frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("姓名").Value)
        frm.tsbEdit.PerformClick()
        Assert.Equal("T01", frm.txtBM.Text)
        frm.txtZW.Text = "园长"
        frm.tsbSave.PerformClick()
        ' Editing keeps code T01, so the save must update the existing row rather than insert a
        ' second one.
        Assert.Equal("园长", New Database().ExecuteScalar("select ZW from T_Staff where BM='T01'"))
        frm.txtCXXM.Text = "无此人"
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        ' "O'N" leaves just the one staff row. Deleting it empties both the grid and the table.
        frm.txtCXXM.Text = "O'N"
        frm.tsbDel.PerformClick()
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        Assert.Equal(0L, New Database().ExecuteScalar("select count(*) from T_Staff"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub OvertimeAndSettlementFilters()
        Seed()
        TestDb.Exec("insert into T_JZ(LSH,PersonID,RQ,JE,ZFFS) values('S0901','901','2024-05-10',1100,'现金'),('S0902','902','2024-05-11',800,'微信')")
        Dim jb = TestDb.Show(New FrmJBCX)
        May(jb.dtpBegin, jb.dtpEnd)
        ' Here the class is picked before its radio is checked, and the grid still has to reflect
        ' 中一班.
        jb.cboBJ.SelectedItem = "中一班"
        jb.rdbBJ.Checked = True
        Assert.False(jb.txtXM.Enabled)
        ' 902's only overtime is 1.5 hours on 05-08.
        Assert.Equal(1.5D, CDec(jb.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("时数").Value))
        jb.rdbXM.Checked = True
        jb.txtXM.Text = "张"
        Assert.Equal("张小明", jb.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("姓名").Value)
        jb.Close()
        Dim jz = TestDb.Show(New FrmJZCX)
        May(jz.dtpBegin, jz.dtpEnd)
        jz.rdbNJ.Checked = True
        ' 小班 contains only 901 among the live pupils, so settlement S0901 is expected.
        jz.cboNJ.SelectedItem = "小班"
        jz.btnFind.PerformClick()
        Assert.Equal("S0901", jz.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("流水号").Value)
        ' With the end date moved to 5/10, S0901 (dated 5/10) is still found, while S0902 (5/11)
        ' is not. So the end day counts as inside the range.
        jz.dtpEnd.Value = #5/10/2024#
        jz.rdbXM.Checked = True
        Assert.Equal("S0901", jz.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("流水号").Value)
        jz.Close()
    End Sub

    <Fact>
    Public Sub IncomeAndExpenseItems()
        TestDb.Exec("insert into T_SZXM(MC,LB) values('捐赠','收入'),('租金','收入'),('水电','支出')")
        Dim frm = TestDb.Show(New FrmQTSZ)
        ' Income items are listed at first; checking the expense radio swaps the list to expense
        ' items.
        Assert.Equal({"捐赠", "租金"}, frm.cboSZ.Items.Cast(Of String)())
        frm.rdbZC.Checked = True
        Assert.Equal({"水电"}, frm.cboSZ.Items.Cast(Of String)())
        frm.Close()
    End Sub

    <Fact>
    Public Sub FindByPinyinAndSettle()
        Seed()
        Dim frm = TestDb.Show(New FrmQZSH)
        May(frm.dtpBegin, frm.dtpEnd)
        ' Upper-case "ZX" is expected to match the lower-case pinyin prefix of zxm and zxx.
        frm.txtPY.Text = "ZX"
        ' 赵小雪 (zxx) is deleted, so only 张小明 is found.
        Assert.Equal(1100D, CDec(frm.dgvInfo.Rows.Cast(Of DataGridViewRow).Single().Cells("未结金额").Value))
        ' The unsettled amount 1100 is 901's 800 保育费 plus 300 伙食费.
        frm.cboZFFS.Text = "微信"
        frm.btnJZ.PerformClick()
        ' Once settled, the pupil no longer appears among unsettled pupils.
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        ' Reads today's settlement for 901 and counts the finance rows stamped with its LSH.
        Dim jz = New Database().GetDataTable("select j.JE, j.ZFFS, (select count(*) from T_Finance f where f.Fin_SettleNo=j.LSH) n from T_JZ j where j.PersonID='901' and j.RQ=current_date").Rows(0)
        Assert.Equal(1100D, CDec(jz("JE")))
        Assert.Equal("微信", jz("ZFFS"))
        ' Both of 901's fee rows must be linked to the one settlement.
        Assert.Equal(2L, jz("n"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub DiaryShowsTheClickedRow()
        TestDb.Exec("insert into T_RJ(Park,LB,RQ,BT,ZW,SXR) values('东园','校园日记','2024-05-02','春游','去公园','王老师'),('东园','校园日记','2024-05-01','开学','第一天','李老师'),('西园','校园日记','2024-05-03','运动会','跑步','赵老师')")
        Dim frm = TestDb.Show(New FrmRJGL)
        frm.cboPark.SelectedItem = "东园"
        Assert.Equal(2, frm.dgvInfo.Rows.Count)
        ' The current cell is set first. The protected OnCellClick is then invoked through
        ' reflection, standing in for a real mouse click.
        frm.dgvInfo.CurrentCell = frm.dgvInfo.Rows(1).Cells(0)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(frm.dgvInfo, {New DataGridViewCellEventArgs(0, 1)})
        ' Row 1 of 东园's two diaries is the 5/1 entry 开学.
        Assert.Equal("开学", frm.txtBT.Text)
        Assert.Equal("第一天", frm.txtZW.Text)
        Assert.Equal("李老师", frm.cboSXR.Text)
        Assert.Equal(#5/1/2024#, frm.dtpDate.Value)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ParkEnterMovesToTheNextField()
        Dim frm = TestDb.Show(New FrmPark)
        ' Focuses a control, raises KeyPress with character 13 (Enter), then runs DoEvents so the
        ' resulting focus change is processed before ActiveControl is checked.
        Dim enter = Sub(c As Control)
                        c.Focus()
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                            Invoke(c, {New KeyPressEventArgs(ChrW(13))})
                        Application.DoEvents()
                    End Sub
        enter(frm.cboXZ)
        Assert.Same(frm.cboLJ, frm.ActiveControl)
        enter(frm.txtTel)
        Assert.Same(frm.txtAddress, frm.ActiveControl)
        enter(frm.cboStatus)
        ' Enter on the last field, cboStatus, moves focus back to the first, txtMC.
        Assert.Same(frm.txtMC, frm.ActiveControl)
        frm.Close()
    End Sub
End Class
