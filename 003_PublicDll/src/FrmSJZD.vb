Imports System.Data
Imports System.Windows.Forms

Imports CSkin

Partial Public Class FrmSJZD
    Private db As Database '数据操作变量
    Private dvInfo As DataView '数据操作关系变量
    Private dvLB As DataView '数据操作关系变量
    ''' <summary>
    ''' dtInfo is bound to dgvInfo and uses the Chinese column aliases from the load query, which
    ''' DeleteRow and SaveRows look up by name.
    ''' </summary>
    Private dtInfo As DataTable, dtLB As DataTable

    Private Sub CloseForm(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' These handlers pass Nothing as sender and e, so the routines they call must not read either
    ''' argument.
    ''' </summary>
    Private Sub AddRecord(ByVal sender As Object, ByVal e As EventArgs)
        AddRow(Nothing, Nothing)
    End Sub

    Private Sub DeleteRecord(ByVal sender As Object, ByVal e As EventArgs)
        DeleteRow(Nothing, Nothing)
    End Sub

    Private Sub SaveRecord(ByVal sender As Object, ByVal e As EventArgs)
        SaveRows(Nothing, Nothing)
    End Sub

    '数据字典
    Private Sub HideGZB(ByVal sender As Object, ByVal e As EventArgs)
        ' Only hides the combo box; its selected value and items stay as they were.
        cboGZB.Visible = False
    End Sub

    Private Sub HideRYLB(ByVal sender As Object, ByVal e As EventArgs)
        cboRYLB.Visible = False
    End Sub

    Private Sub FrmSJZD_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        db = New Database
        ' 编号 is ID and 字典名称 is ZDMC; SaveRows calls this load again, which brings in database IDs
        ' for newly inserted rows.
        dtInfo = db.GetDataTable("select ID as 编号, ZDMC as 字典名称 from T_SJZD order by ID")
        dgvInfo.DataSource = dtInfo
        dgvInfo.Columns(0).ReadOnly = True
    End Sub

    '添加
    Private Sub AddRow(ByVal sender As Object, ByVal e As EventArgs)
        dtInfo.Rows.Add()
        ' Puts the current cell on the name column of the last grid row, so typing starts in the
        ' name field.
        dgvInfo.CurrentCell = dgvInfo.Rows(dgvInfo.Rows.Count - 1).Cells(1)
    End Sub

    '删除
    Private Sub DeleteRow(ByVal sender As Object, ByVal e As EventArgs)
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        Dim dr As DataRow = CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Row
        ' A row with a DBNull ID was never saved, so it is only removed locally; saved rows are
        ' deleted from the database at once, without waiting for Save.
        If Not IsDBNull(dr("编号")) Then db.ExecuteNonQuery("delete from T_SJZD where ID = @p1", dr("编号"))
        ' Remove, unlike Delete, drops the row entirely, so SaveRows never sees it.
        dtInfo.Rows.Remove(dr)
    End Sub

    '保存
    Private Sub SaveRows(ByVal sender As Object, ByVal e As EventArgs)
        dgvInfo.EndEdit()
        ' Both commits are needed so typed values reach the rows and their RowState before the
        ' loop reads it.
        Me.BindingContext(dtInfo).EndCurrentEdit()
        For Each dr As DataRow In dtInfo.Rows
            If dr.RowState = DataRowState.Added Then
                db.ExecuteNonQuery("insert into T_SJZD(ZDMC) values(@p1)", dr("字典名称").ToString)
            ElseIf dr.RowState = DataRowState.Modified Then
                db.ExecuteNonQuery("update T_SJZD set ZDMC = @p1 where ID = @p2", dr("字典名称").ToString, dr("编号"))
            End If
        Next
        ' No AcceptChanges is called, so this reload resets the row states; otherwise the same
        ' rows would be written again on the next save.
        FrmSJZD_Load(Nothing, Nothing)
    End Sub
End Class
