''' <summary>
''' Queries settlement records joined to student rows and shows them in a grid. On load, the grade
''' and class combo boxes are filled, and every change to the radio filters, the name text or the
''' find button re-runs RefreshList. RefreshList adds a WHERE clause from QueryWhere and passes the
''' values it fills.
''' </summary>
Public Class FrmJZCX
    Dim Dt As DataTable
    Dim FlagStr As String

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub rdbBJ_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbBJ.CheckedChanged
        ' CheckedChanged fires for the radio being cleared and the one being set, so switching
        ' filters refreshes twice.
        RefreshList()
    End Sub

    Private Sub rdbNJ_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbNJ.CheckedChanged
        RefreshList()
    End Sub

    Private Sub rdbXM_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbXM.CheckedChanged
        RefreshList()
    End Sub

    ''' <summary>
    ''' Each keystroke runs a fresh database query.
    ''' </summary>
    Private Sub txtXM_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtXM.TextChanged
        RefreshList()
    End Sub

    Private Sub btnFind_Click(sender As System.Object, e As System.EventArgs) Handles btnFind.Click
        RefreshList()
    End Sub

    Private Sub FrmJZCX_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        FillNJBJ(cboNJ, cboBJ)
    End Sub

    ''' <summary>
    ''' Lists the settlements of the pupils that the chosen filter picks within the dates.
    ''' </summary>
    Private Sub RefreshList()
        ' The SQL argument, and so QueryWhere, is evaluated before values is read for the second
        ' argument, so whatever QueryWhere stores there reaches GetDataTable.
        Dim values() As Object = Nothing
        ' The aliases become the table's column names; rows are sorted by date, then by serial
        ' number.
        Dt = DB.GetDataTable("select j.LSH as 流水号, y.Std_Name as 姓名, y.Std_Grade as 年级, y.Std_Class as 班级, j.RQ as 结账日期, j.JE as 金额, j.ZFFS as 支付方式 from T_JZ j join T_Student y on y.PersonID=j.PersonID" &
            QueryWhere("j.RQ", dtpBegin, dtpEnd, rdbNJ, cboNJ, rdbBJ, cboBJ, txtXM, values) & " order by j.RQ, j.LSH", values)
        dgvInfo.DataSource = Dt
    End Sub
End Class
