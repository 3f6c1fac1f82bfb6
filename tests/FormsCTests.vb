Imports System.Reflection
Imports 幼儿园管理系统

''' <summary>The pupil, fee and class forms of 002 (FrmSFCX … FrmYETJ) against the test database.</summary>
Public Class FormsCTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor resets the tables before
    ''' every test. S5 is deleted, S3's ClassYear is 12/20, S4 belongs to 北园 (branch B2, owner O2),
    ''' and S2 has no birth date.
    ''' </summary>
    Public Sub New()
        UseProgramCulture()
        TestDb.Exec("delete from T_Student; delete from T_Branch_Area; delete from T_Finance; delete from T_Std_Check;" &
            "insert into T_Branch_Area values ('B1','东园'),('B1','西园'),('B2','北园');" &
            "insert into T_Student (PersonID,area,OwnerID,Std_IsDel,ClassYear,Std_Name,Std_Sex,Std_Birth,Std_Grade,Std_Class,Std_State," &
            "Std_FatherTel,Std_MotherTel,Std_FeeItemTotal,Std_FeeItemTotalYJ) values " &
            "('S1','东园','O1',0,'2024-05-09','张小明','男','2019-03-05','大班','大一班','在园','13900000001','13800000001',12000,8500)," &
            "('S2','西园','O1',0,'2024-10-01','李小红','女',null,'中班','中一班','离园','13900000002','13800000002',9000,9000)," &
            "('S3','东园','O1',0,'2024-12-20','王小刚','男','2020-01-01','小班','小一班','在园','13900000003','13800000003',5000,0)," &
            "('S4','北园','O2',0,'2024-06-01','赵小兰','女','2019-07-07','大班','大二班','在园','13900000004','13800000004',3000,1000)," &
            "('S5','东园','O1',1,'2024-06-01','钱小多','男','2019-01-01','大班','大一班','在园','13900000005','13800000005',7000,7000);" &
            "insert into T_Finance values ('S1','2024-05-10','学费',8500);")
    End Sub

    ''' <summary>
    ''' Returns column i of every row as text, sorted, so assertions do not depend on grid order. A
    ''' null cell value would throw here.
    ''' </summary>
    Private Shared Function Col(ByVal dgv As DataGridView, ByVal i As Integer) As String()
        Return dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(i).Value.ToString).OrderBy(Function(s) s).ToArray
    End Function

    ''' <summary>
    ''' Invokes a non-public instance method by name, for set-up routines that the form would
    ''' otherwise run itself. A missing name gives Nothing, and the call then fails.
    ''' </summary>
    Private Shared Function Run(ByVal frm As Form, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return frm.GetType.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, args)
    End Function

    <Fact>
    Public Sub XMCXListsPupilsOfParkAndDatesWithDetails()
        ' Branch B1 owns 东园 and 西园, so the park list is 全部 followed by those two.
        Utility.BranchID = "B1"
        Dim frm = TestDb.Show(New FrmXMCX)
        Assert.Equal({"全部", "东园", "西园"}, frm.cboPark.Items.Cast(Of String))
        frm.dtpBegin.Value = #5/1/2024#
        frm.dtpEnd.Value = #11/30/2024#
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        frm.btnFind.PerformClick()
        ' Searching first asks for confirmation, which the registered OK answers.
        Assert.Contains("你确定要查询吗?", boxes.Single)
        ' From 5/1 to 11/30 the pupils found are S1 (5/9) and S2 (10/1). S3 (12/20) is out of
        ' range, S5 is deleted, and S4 is in another branch.
        Assert.Equal({"S1", "S2"}, Col(frm.dgvInfo, 0))
        frm.dgvInfo.CurrentCell = frm.dgvInfo.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "S2").Cells(0)
        ' Moving the current row refills the detail boxes; S2's null birth date shows as empty.
        Assert.Equal({"李小红", "女", ""}, {frm.txtName.Text, frm.txtSex.Text, frm.txtCSRQ.Text})
        frm.cboPark.Text = "东园"
        frm.btnFind.PerformClick()
        Assert.Equal({"S1"}, Col(frm.dgvInfo, 0))
        ' Birth dates are shown as yyyy年MM月dd日.
        Assert.Equal({"张小明", "2019年03月05日", "13800000001"}, {frm.txtName.Text, frm.txtCSRQ.Text, frm.txtMQDH.Text})
        frm.btnCXMX.PerformClick()
        ' The account detail for S1 lists its seeded 学费 payment.
        Assert.Equal("学费", frm.dgvYE.Rows(0).Cells("fin_item").Value)
        frm.Close()
    End Sub

    <Fact>
    Public Sub XMCXSaysSoWhenThereIsNoPupilForTheAccounts()
        Dim frm = TestDb.Show(New FrmXMCX)
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        frm.btnCXMX.PerformClick()
        Assert.Contains("没有数据,无法查询每个人的账务明细！", boxes.Single)
        frm.Close()
    End Sub

    <Theory>
    <InlineData("园长", "", "东园|12000|8500|3500;西园|9000|9000|0")>
    <InlineData("", "B2", "北园|3000|1000|2000")>
    Public Sub XMHZTotalsPerArea(ByVal userType As String, ByVal branch As String, ByVal expected As String)
        ' In the first case a 园长 with no branch sees owner O1's areas. 东园 has only S1 (12000
        ' total, 8500 paid, 12000 − 8500 = 3500 unpaid), since S3 is out of range and S5 is
        ' deleted. In the second case branch B2 yields 北园 alone: 3000 − 1000 = 2000.
        Utility.UserType = userType
        Utility.OwnerID = "O1"
        Utility.BranchID = branch
        Dim frm = TestDb.Show(New FrmXMHZ)
        frm.dtpBegin.Value = #5/1/2024#
        frm.dtpEnd.Value = #11/30/2024#
        ' A single registered answer covers the confirmation of both searches below.
        TestDb.AnswerBoxes(DialogResult.OK)
        frm.btnFind.PerformClick()
        ' 区域名称, 总金额, 已缴金额, 未缴金额 (amounts as currency text)
        Dim want = expected.Split(";"c).Select(Function(s) s.Split("|"c)).
            Select(Function(a) a(0) & "|" & String.Join("|", a.Skip(1).Select(Function(m) FormatCurrency(CDec(m), 2))))
        ' Each grid row is joined with "|" and the rows are sorted, giving the same shape as the
        ' expected list.
        Dim got = frm.dgvInfo.Rows.Cast(Of DataGridViewRow).
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).OrderBy(Function(s) s)
        Assert.Equal(want, got)
        ' A search that finds no area empties the grid.
        frm.dtpEnd.Value = #5/2/2024#
        ' With the end date at 5/2, every live pupil's ClassYear is later (the earliest is S1's
        ' 5/9), so no area is found.
        frm.btnFind.PerformClick()
        Assert.Equal(0, frm.dgvInfo.Rows.Count)
        frm.Close()
        ' Utility's values are shared by all tests, so the user type is put back. The branch and
        ' owner are set again by any test that needs them.
        Utility.UserType = ""
    End Sub

    Private Shared Function OpenYEGL() As FrmYEGL
        Dim frm = TestDb.Show(New FrmYEGL)
        ' tsbSX is clicked so the grid is filled before the tests read or select rows.
        frm.tsbSX.PerformClick()
        Return frm
    End Function

    Private Shared Sub SelectRow(ByVal dgv As DataGridView, ByVal id As String)
        ' Makes the row whose first cell equals id current. First throws if no row has that id.
        dgv.CurrentCell = dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = id).Cells(0)
    End Sub

    <Fact>
    Public Sub YEGLSavesANewPupil()
        Dim frm = OpenYEGL()
        ' An apostrophe in the name checks quoting on insert.
        frm.txtXH.Text = "S9" : frm.txtXM.Text = "O'Neil" : frm.cboXB.Text = "女" : frm.dtpCSRQ.Value = #4/2/2020#
        frm.dtpRYRQ.Value = #9/1/2024# : frm.cboPark.Text = "东园" : frm.cboBJ_add.Text = "小一班" : frm.cboZT.Text = "在园"
        frm.btnSave.PerformClick()
        Dim dr = New Database().GetDataTable("select * from T_Student where PersonID='S9'").Rows(0)
        ' A new pupil is stored with Std_IsDel 0.
        Assert.Equal({"O'Neil", "女", "东园", "小一班", "0"}, {dr("Std_Name"), dr("Std_Sex"), dr("area"), dr("Std_Class"), dr("Std_IsDel").ToString})
        Assert.Equal({#4/2/2020#, #9/1/2024#}, {dr("Std_Birth"), dr("ClassYear")})
        Assert.Contains("S9", Col(frm.dgvInfo, 0))
        frm.Close()
    End Sub

    <Fact>
    Public Sub YEGLEditsThePupilOfTheCurrentRow()
        Dim frm = OpenYEGL()
        SelectRow(frm.dgvInfo, "S3")
        frm.tsbEdit.PerformClick()
        Assert.Equal({"S3", "王小刚", "小一班"}, {frm.txtXH.Text, frm.txtXM.Text, frm.cboBJ_add.Text})
        Assert.Equal(#1/1/2020#, frm.dtpCSRQ.Value.Date)
        frm.txtXM.Text = "王刚"
        frm.tsbSave.PerformClick()
        ' string_agg joins every S3 name, so a duplicate row left behind by the save would show up
        ' in the result.
        Assert.Equal("王刚", New Database().ExecuteScalar("select string_agg(Std_Name,',') from T_Student where PersonID='S3'"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub YEGLDeletesThePupilOfTheCurrentRow()
        Dim frm = OpenYEGL()
        ' Deleted S5 is not listed.
        Assert.Equal({"S1", "S2", "S3", "S4"}, Col(frm.dgvInfo, 0))
        SelectRow(frm.dgvInfo, "S2")
        frm.tsbDel.PerformClick()
        ' Deleting only sets Std_IsDel to 1; the row stays in the table.
        Assert.Equal(1, New Database().ExecuteScalar("select Std_IsDel from T_Student where PersonID='S2'"))
        Assert.Equal({"S1", "S3", "S4"}, Col(frm.dgvInfo, 0))
        frm.Close()
    End Sub

    <Theory>
    <InlineData("rdbNJ", "cboNJ", "大班", "S1,S4")>
    <InlineData("rdbBJ", "cboBJ", "中一班", "S2")>
    <InlineData("rdbZT", "cboZT", "离园", "S2")>
    <InlineData("rdbXM", "txtXM", "小刚", "S3")>
    <InlineData("rdbMQDH", "txtMQDH", "13800000004", "S4")>
    <InlineData("rdbFQDH", "txtFQDH", "0001", "S1")>
    Public Sub YECXQueriesByTheCheckedCriterion(ByVal rdb As String, ByVal box As String, ByVal value As String, ByVal ids As String)
        Dim frm = TestDb.Show(New FrmYECX)
        ' The value is typed before the radio is checked, and no find button is pressed, so the
        ' grid must already match right after the check. Controls.Find searches nested containers.
        frm.Controls.Find(box, True)(0).Text = value
        CType(frm.Controls.Find(rdb, True)(0), RadioButton).Checked = True
        ' For example, 大班 gives S1 and S4 but not the deleted S5. "0001" occurs only in S1's
        ' father number 13900000001.
        Assert.Equal(ids.Split(","c), Col(frm.dgvInfo, 0))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TJJLFindsChecksByNameOrClassInTheDateRange()
        ' S1's 2023 check falls outside the 2024 range set below.
        TestDb.Exec("insert into T_Std_Check values ('S1','2024-09-01',110,19,'健康'),('S2','2024-09-02',105,17,'健康'),('S1','2023-09-01',100,16,'健康')")
        Dim frm = TestDb.Show(New FrmTJJL)
        frm.dtpBegin.Value = #8/1/2024#
        frm.dtpEnd.Value = #12/31/2024#
        frm.txtXM.Text = "小明"
        ' Only S1's 2024 check remains.
        Assert.Equal({"S1"}, Col(frm.dgvInfo, 0))
        Assert.Equal(#9/1/2024#, frm.dgvInfo.Rows(0).Cells("体检日期").Value)
        frm.rdbBJ.Checked = True
        frm.cboBJ.Text = "中一班"
        frm.btnFind.PerformClick()
        Assert.Equal({"S2"}, Col(frm.dgvInfo, 0))
        frm.Close()
    End Sub

    Private Shared Function NewXQKQ() As FrmXQKQ
        TestDb.Exec("delete from TD_XSBJ; delete from TD_RXNJ; delete from TD_RXNF;" &
            "insert into TD_RXNF values ('F1','2023'),('F2','2024');" &
            "insert into TD_RXNJ values ('NJ1','2023级','F1'),('NJ2','2024级大班','F2'),('NJ3','2024级小班','F2');" &
            "insert into TD_XSBJ (BJID,BJMC,NJID,BJJS,TSZY) values ('BJ1','大一班','NJ2','0','101000000001'),('BJ2','大二班','NJ2','0',null)," &
            "('BJ3','大三班','NJ2','1','1'),('BJ4','小一班','NJ3','0','1')")
        ' Not shown: showing it opens the authorisation prompt.
        Return New FrmXQKQ
    End Function

    <Fact>
    Public Sub XQKQTreeListsTheGrades()
        Dim frm = NewXQKQ()
        Run(frm, "PrintTree")
        Dim root = frm.trvInfo.Nodes(0)
        Assert.Equal("年级", root.Text)
        ' Grade nodes are keyed by NJID and expected in the order NJ3, NJ2, NJ1.
        Assert.Equal({"NJ3:2024级小班", "NJ2:2024级大班", "NJ1:2023级"}, root.Nodes.Cast(Of TreeNode).Select(Function(n) n.Name & ":" & n.Text))
        ' 查询 with typed text and no grade picked matches the text.
        Dim dv = New Database().GetDataTable("select BJID, NJID from TD_XSBJ").DefaultView
        ' The form is never shown, so its dvInfo view is injected by reflection for the search to
        ' filter.
        frm.GetType.GetField("dvInfo", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(frm, dv)
        frm.tstName.Text = "NJ3"
        frm.tsbFind.PerformClick()
        ' Text "NJ3" with no grade picked leaves only BJ4, whose NJID is NJ3.
        Assert.Equal({"BJ4"}, dv.Cast(Of DataRowView).Select(Function(r) r("BJID")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub XQKQListsTheClassesOfAGradeAndTheirSpecialties()
        Dim frm = NewXQKQ()
        ' DGVInit1 fills the grade and class combos, which Load would normally do.
        Run(frm, "DGVInit1")
        frm.cboNJ.SelectedValue = "NJ2"
        ' BJ3 (BJJS '1') is left out of NJ2's classes.
        Assert.Equal({"大一班", "大二班"}, frm.cboBJ.Items.Cast(Of DataRowView).Select(Function(r) r("BJMC")))
        frm.cboBJ.SelectedValue = "BJ1"
        ' The query is lazy and is evaluated again at each assert. Character n of TSZY ticks
        ' chkMn, so '101000000001' gives months 1, 3 and 12.
        Dim boxes = Enumerable.Range(1, 12).Select(Function(i) CType(frm.grbKQ.Controls("chkM" & i), CheckBox).Checked)
        Assert.Equal({True, False, True, False, False, False, False, False, False, False, False, True}, boxes)
        frm.cboBJ.SelectedValue = "BJ2"
        ' BJ2's null TSZY leaves every month box unchecked.
        Assert.DoesNotContain(True, boxes)
        frm.Dispose()
    End Sub
End Class
