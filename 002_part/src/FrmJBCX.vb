' Lists overtime records joined with each student's name, grade and class, filtered by a date
' range and an optional filter chosen by radio buttons. Load fills the grade and class combo boxes
' before the first query runs. SetQueryMode then builds the SQL and rebinds the grid to a new
' table. The radio-button and name-box handlers call SetQueryMode again, so the list follows the
' selected mode.
Partial Public Class FrmJBCX
    Private dtInfo As DataTable

    Private strSql As String

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs)
        Close()
    End Sub

    Private Sub rdbXM_CheckedChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub rdbNJ_CheckedChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub rdbBJ_CheckedChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub txtXM_Enter(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub txtXM_TextChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub FrmJBCX_Shown(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub FrmJBCX_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The combo boxes are filled first because SetQueryMode passes them to QueryWhere as
        ' filter inputs.
        FillNJBJ(cboNJ, cboBJ)
        SetQueryMode()
    End Sub

    ''' <summary>
    ''' Enables only the input of the chosen filter, then lists the overtime of the pupils it picks.
    ''' </summary>
    Private Sub SetQueryMode()
        cboBJ.Enabled = rdbBJ.Checked
        cboNJ.Enabled = rdbNJ.Checked
        txtXM.Enabled = rdbXM.Checked
        ' The values array starts as Nothing and goes to QueryWhere, and then the same array goes
        ' to GetDataTable with the SQL.
        Dim values() As Object = Nothing
        ' The column aliases become the grid headers. The where text is joined straight after the
        ' join condition, so any text QueryWhere returns must begin with a space.
        strSql = "select y.Std_Name as 姓名, y.Std_Grade as 年级, y.Std_Class as 班级, j.RQ as 日期, j.XS as 时数, j.BZ as 备注 from T_JB j join T_Student y on y.PersonID=j.PersonID" &
            QueryWhere("j.RQ", dtpBegin, dtpEnd, rdbNJ, cboNJ, rdbBJ, cboBJ, txtXM, values) & " order by j.RQ, y.Std_Name"
        dtInfo = DB.GetDataTable(strSql, values)
        dgvInfo.DataSource = dtInfo
    End Sub
End Class
