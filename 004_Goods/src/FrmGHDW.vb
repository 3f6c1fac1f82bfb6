Imports System.Windows.Forms

Public Class FrmGHDW
    Dim DB As Database '定义一个数据库连接类
    Dim DV As DataView
    Dim isOk As Boolean
    ''' <summary>
    ''' dtAll holds the full supplier table loaded once at form load; DV is its default view, so
    ''' sorting or filtering through DV changes the grid without a new query.
    ''' </summary>
    Dim dtAll As DataTable
    Dim PName As String

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub dgvInfo_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Reuses the edit handler with Nothing arguments, so tsbEdit_Click must not read sender or
        ' e.
        Call tsbEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmGHDW_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DB = New Database
        ' Rows come ordered by DWDM, and the four columns selected here are the ones tsbEdit_Click
        ' reads by name, so dropping one makes that handler throw.
        dtAll = DB.GetDataTable("select DWDM, DWMC, PY, BZ from GHDW order by DWDM")
        DV = dtAll.DefaultView
        dgvInfo.DataSource = DV
    End Sub

    ''' <summary>
    ''' 修改：把所选供货单位读入编辑框
    ''' </summary>
    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        ' With no current row, for example an empty table, it returns and leaves the edit boxes as
        ' they were.
        If dgvInfo.CurrentRow Is Nothing Then Return
        ' DataBoundItem is a DataRowView because the grid is bound to DV.
        Dim dr As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        ' ToString turns a DBNull field into an empty box.
        txtID.Text = dr("DWDM").ToString
        txtName.Text = dr("DWMC").ToString
        txtPY.Text = dr("PY").ToString
        txtBZ.Text = dr("BZ").ToString
    End Sub
End Class
