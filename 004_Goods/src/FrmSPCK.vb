' Part of a form for entering goods lines. A double-click on the detail grid copies the selected
' row's MC, GG, DW, SL and DJ cells into the entry boxes and switches the form to edit mode.
' Clicks elsewhere hide the popup selection grids.
Imports System.Data.SqlClient
Imports gregn6Lib

Partial Public Class FrmSPCK
    Dim db As Database
    Dim dvInfo As DataView
    Dim dvGoods As DataView
    Private conn As SqlConnection
    Private dtData As DataTable
    Dim strSql As String, intRow As Integer, dblSum As Double, strText1, strText2, strText3 As String, strText4 As String
    Dim blnEdit As Boolean
    Dim strValue1 As String, strValue2 As String
    Dim report As GridppReport
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' EditRow ignores its arguments, so Nothing is passed for both.
        EditRow(Nothing, Nothing)
    End Sub
    Private Sub FrmSPCK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dgvName.Visible = False
    End Sub
    Private Sub HideDgvYP(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dgvYP.Visible = False
    End Sub

    ''' <summary>
    ''' 双击明细行：读入编辑框，改为修改该行
    ''' </summary>
    Private Sub EditRow(ByVal sender As Object, ByVal e As EventArgs)
        ' With no current row it returns without changing intRow or blnEdit.
        If dgvInfo.CurrentRow Is Nothing Then Return
        Dim row As DataGridViewRow = dgvInfo.CurrentRow
        ' Stores the grid index, which together with blnEdit marks which row is being edited.
        intRow = row.Index
        txtName.Text = row.Cells("MC").Value.ToString
        txtGG.Text = row.Cells("GG").Value.ToString
        txtUnit.Text = row.Cells("DW").Value.ToString
        txtNum.Text = row.Cells("SL").Value.ToString
        txtSJ.Text = row.Cells("DJ").Value.ToString
        blnEdit = True
    End Sub
End Class
