''' <summary>
''' Health check record list; the search button and the name box share FindData.
''' </summary>
Public Class FrmTJJL
    '声明全局变量
    Private Jldt As DataTable
    ''' <summary>
    ''' Rebuilt from scratch on every FindData call, so filters from an earlier query never carry
    ''' over.
    ''' </summary>
    Private strSQL As String

    '处理关闭窗体事件
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    '处理查询事件
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Call FindData()
    End Sub

    Private Sub txtXM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXM.TextChanged
        ' Fires on every keystroke, including when the box is cleared, so each character typed
        ' reruns FindData.
        Call FindData()
    End Sub

    ''' <summary>
    ''' Reruns FindData so the grid follows the current filter controls.
    ''' </summary>
    Private Sub cboBJ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call FindData()
    End Sub

    Private Sub cboNJ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call FindData()
    End Sub

    Private Sub dtpBegin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call FindData()
    End Sub

    '按选中的条件(姓名/年级/班级)和体检日期查询体检记录
    Private Sub FindData()
        strSQL = "select a.PersonID AS 学号,b.Std_Name AS 姓名,b.Std_Grade AS 年级,b.Std_Class AS 班级,a.Chk_Date AS 体检日期," & _
            "a.Chk_Height AS 身高,a.Chk_Weight AS 体重,a.Chk_Result AS 体检结果 from T_Std_Check a join T_Student b on a.PersonID=b.PersonID" & _
            " where a.Chk_Date between @p1 and @p2"
        ' Stays empty when no radio button is checked; the SQL then has no @p3, and only the date
        ' range filters.
        Dim sValue As String = ""
        If rdbXM.Checked Then
            strSQL = strSQL & " and b.Std_Name like @p3"
            ' Wrapping in % gives a substring match: "Li" becomes "%Li%"; an empty box gives "%%",
            ' which matches every name.
            sValue = "%" & txtXM.Text & "%"
        ElseIf rdbNJ.Checked Then
            strSQL = strSQL & " and b.Std_Grade=@p3"
            sValue = cboNJ.Text
        ElseIf rdbBJ.Checked Then
            strSQL = strSQL & " and b.Std_Class=@p3"
            sValue = cboBJ.Text
        End If
        ' .Date drops the time of day; the values follow the @p1, @p2, @p3 order, and rows sort by
        ' check date, then student number.
        Jldt = CreateDataTable(strSQL & " order by a.Chk_Date,a.PersonID", dtpBegin.Value.Date, dtpEnd.Value.Date, sValue)
        ' The grid's DataSource is replaced with the new table each time.
        dgvInfo.DataSource = Jldt
    End Sub
End Class
