Imports PublicDll.clsDataSQL
Imports PublicDll.clsPublicModule
Partial Public Class FrmYECX
    ''' <summary>
    ''' Holds the table from the most recent Query, which replaces it on each run and binds it to
    ''' the grid.
    ''' </summary>
    Dim dtbANL As DataTable
    Dim sWhere As String
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is cleared as well as when it is checked, so switching
    ''' from one criterion to another runs Query twice: once for each button.
    ''' </summary>
    Private Sub rdbNJ_CheckedChanged(sender As Object, e As EventArgs) Handles rdbNJ.CheckedChanged
        Query()
    End Sub

    Private Sub rdbBJ_CheckedChanged(sender As Object, e As EventArgs) Handles rdbBJ.CheckedChanged
        Query()
    End Sub

    Private Sub rdbZT_CheckedChanged(sender As Object, e As EventArgs) Handles rdbZT.CheckedChanged
        Query()
    End Sub

    Private Sub rdbMQDH_CheckedChanged(sender As Object, e As EventArgs) Handles rdbMQDH.CheckedChanged
        Query()
    End Sub

    Private Sub rdbXM_CheckedChanged(sender As Object, e As EventArgs) Handles rdbXM.CheckedChanged
        Query()
    End Sub

    Private Sub rdbFQDH_CheckedChanged(sender As Object, e As EventArgs) Handles rdbFQDH.CheckedChanged
        Query()
    End Sub

    '按选中的条件查询幼儿
    Private Sub Query()
        Dim sValue As String
        ' Only the first checked button in this order sets the condition, so exactly one criterion
        ' is applied per query.
        If rdbNJ.Checked Then
            sWhere = "Std_Grade=@p1"
            sValue = cboNJ.Text
        ElseIf rdbBJ.Checked Then
            sWhere = "Std_Class=@p1"
            sValue = cboBJ.Text
        ElseIf rdbZT.Checked Then
            sWhere = "Std_State=@p1"
            sValue = cboZT.Text
        ElseIf rdbXM.Checked Then
            sWhere = "Std_Name like @p1"
            ' Wrapping the text in % gives a contains match, so "李" becomes "%李%"; an empty box
            ' gives "%%", which matches every non-null name.
            sValue = "%" & txtXM.Text & "%"
        ElseIf rdbMQDH.Checked Then
            sWhere = "Std_MotherTel like @p1"
            sValue = "%" & txtMQDH.Text & "%"
        ElseIf rdbFQDH.Checked Then
            sWhere = "Std_FatherTel like @p1"
            sValue = "%" & txtFQDH.Text & "%"
        Else
            ' With no button checked, the grid keeps its previous rows.
            Exit Sub
        End If
        ' Only the fixed condition text is concatenated; the typed value goes to CreateDataTable
        ' as a separate argument. Rows whose Std_IsDel is not 0 are left out.
        dtbANL = CreateDataTable("select PersonID AS 学号,Std_Name AS 姓名,Std_Sex AS 性别,Std_Grade AS 年级,Std_Class AS 班级," & _
            "Std_State AS 状态,Std_FatherTel AS 父亲电话,Std_MotherTel AS 母亲电话 from T_Student where Std_IsDel=0 and " & sWhere & " order by PersonID", sValue)
        dgvInfo.DataSource = dtbANL
    End Sub
End Class
