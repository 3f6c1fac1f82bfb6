''' <summary>
''' Shows a pupil's fee entries in a grid, found by part of the name and, when one is chosen, by
''' class. The search fills dtTable1 from the joined fee and pupil tables and binds it to dgvInfo.
''' Clearing empties that same table in memory. Cancel runs the search again, so the shown rows come
''' back from the database.
''' </summary>
Public Class FrmLRFY
    Private dvData As DataView
    Private dtTable1, dtTable2, dtTable3, dtTable4, dtTable5, dtTable6 As DataTable
    Private strValue1 As String
    Private strValue2 As String
    Public Shared strLSH As String
    Private strValue3 As String
    Private strValue4 As String
    Private strValue5 As String
    Private strValue6 As String
    Private strValue7 As String
    Private strValue8 As String
    Private intValue As Integer
    Private strValue9 As String
    Private strValue10 As String
    Private strValue11 As String
    Private strValue12 As String
    Private strValue13 As String
    Private strValue14 As String
    Private strValue15 As String
    Private strValue16 As String
    Private strValue17 As String
    Public Shared blnPLDY As Boolean
    Private blnFlag1 As Boolean
    Private strValue18 As String
    Private strValue19 As String
    Private dteValue As DateTime
    Private blnFlag2 As Boolean
    Private drCurrent As DataRow
    Private strValue20 As String
    Private strValue21 As String
    Private strValue22 As String

    Private Sub timeInfo_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' The timer turns itself off on its first tick, so each enabling gives one tick.
        Me.timeInfo.Enabled = False
    End Sub

    Private Sub tsmClose_jl_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        pnlXM.Visible = False
    End Sub

    Private Sub dgvInfo_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub tsmClose_qf_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub tsbCancel_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Runs the search again with the current criteria, which undoes a Clear; the search
        ' ignores its arguments, so Nothing is passed.
        btnFind_Click(Nothing, Nothing)
    End Sub

    Private Sub tsbClear_Click(ByVal sender As Object, ByVal e As EventArgs)
        tsmClear_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Lists the fee entries of the pupils found by name and, when chosen, class.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind.Click
        ' The class filter is added only when a class is chosen. The name goes in as "%name%", so
        ' "Li" matches any name containing Li and an empty box matches every name. The inner join
        ' leaves out pupils who have no fee entries.
        dtTable1 = DB.GetDataTable("select y.Std_Name as 姓名, y.Std_Class as 班级, f.Fin_Date as 日期, f.Fin_Item as 项目, f.Fin_Money as 金额, f.Fin_SettleNo as 流水号 from T_Finance f join T_Student y on y.PersonID=f.PersonID" &
            " where y.Std_Name like @p1" & If(cboBJ.Text = "", "", " and y.Std_Class=@p2") & " order by y.Std_Name, f.Fin_Date", "%" & txtName.Text & "%", cboBJ.Text)
        dgvInfo.DataSource = dtTable1
    End Sub

    ''' <summary>
    ''' Clears the entries from the list; the database keeps them, and Cancel lists them again.
    ''' </summary>
    Private Sub tsmClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmClear.Click
        ' dtTable1 is Nothing until the first search; the bound grid empties with the table.
        If dtTable1 IsNot Nothing Then dtTable1.Clear()
    End Sub
End Class
