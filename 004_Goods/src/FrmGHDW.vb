Imports System.Windows.Forms

Public Class FrmGHDW
    Dim DB As Database '定义一个数据库连接类
    Dim DV As DataView
    Dim isOk As Boolean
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
End Class
