Imports Utils
Imports PublicClass
Imports CCWin
Public Class FrmQZSH

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Runs the same search as typing in txtPY; sender and e arrive as Nothing, so that handler
        ' must not use them.
        txtPY_TextChanged(Nothing, Nothing)
    End Sub
    Private dtFound As DataTable
    Private dtMX As DataTable
    Private strPYSFZH As String
    Private drSelected As DataRow
    Private strSelectedLSH As String

    Private Sub btnET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnET.Click
        FillGrid(1)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnJZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJZ.Click
        ' Shares the menu's settle path, also passing Nothing for sender and e.
        tsmJZ_Click(Nothing, Nothing)
    End Sub

    Private Sub dgvET_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        dgvET.Visible = False
    End Sub

    ''' <summary>
    ''' Condition on the fees f within the dates that are not settled yet.
    ''' </summary>
    Private Function strOpen() As String
        Return " f.Fin_SettleNo is null and f.Fin_Date between @p1 and @p2"
    End Function

    ''' <summary>
    ''' Finds the pupils whose pinyin or ID card number starts with the text, with the sum of their
    ''' fees still to settle.
    ''' </summary>
    Private Sub txtPY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPY.TextChanged
        strPYSFZH = txtPY.Text.Trim
        dtFound = DB.GetDataTable("select y.PersonID as ID, y.Std_Name as 姓名, y.Std_Pinyin as 拼音, y.Std_Class as 班级, sum(f.Fin_Money) as 未结金额 from T_Student y join T_Finance f on f.PersonID=y.PersonID and" & strOpen() &
            " where y.Std_IsDel=0 and (y.Std_Pinyin ilike @p3 or y.Std_IDCard like @p3) group by y.PersonID, y.Std_Name, y.Std_Pinyin, y.Std_Class order by y.Std_Pinyin",
            dtpBegin.Value.Date, dtpEnd.Value.Date, strPYSFZH & "%")
        dtFound.Columns("ID").ColumnMapping = MappingType.Hidden
        dgvInfo.DataSource = dtFound
    End Sub

    ''' <summary>
    ''' Shows the pupil list over the grid: mode 1 every pupil, otherwise the pupils found.
    ''' </summary>
    Private Sub FillGrid(ByVal intMode As Integer)
        dgvET.DataSource = If(intMode = 1, DB.GetDataTable("select Std_Name as 姓名, Std_Pinyin as 拼音, Std_Grade as 年级, Std_Class as 班级 from T_Student where Std_IsDel=0 order by Std_Pinyin"), dtFound)
        dgvET.Visible = True
        dgvET.BringToFront()
    End Sub

    ''' <summary>
    ''' Settles the selected pupil's open fees under a new serial number, paid as cboZFFS says.
    ''' </summary>
    Private Sub tsmJZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmJZ.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        drSelected = CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Row
        strSelectedLSH = "JZ" & Now.ToString("yyyyMMddHHmmssfff")
        Dim strWhere As String = " where f.PersonID=@p3 and" & strOpen()
        DB.ExecuteNonQuery("insert into T_JZ(LSH,PersonID,RQ,JE,ZFFS) select @p4, f.PersonID, current_date, sum(f.Fin_Money), @p5" &
            " from T_Finance f" & strWhere & " group by f.PersonID; update T_Finance f set Fin_SettleNo=@p4" & strWhere,
            dtpBegin.Value.Date, dtpEnd.Value.Date, drSelected("ID"), strSelectedLSH, cboZFFS.Text)
        tslZT.Text = "已结账, 流水号 " & strSelectedLSH
        txtPY_TextChanged(Nothing, Nothing)
    End Sub
End Class
