' Part of a goods-issue form that fills its entry fields from two pop-up lookup grids, dgvName for
' the receiving unit and dgvYP for goods. Clicking a cell calls LoadSelectedRow, which copies the
' current row of whichever grid is visible into the text boxes and then hides that grid. Leaving
' either grid also hides it, so a selection is read only while the grid is still shown.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Utils
Imports gregn6Lib

''' <summary>
''' 物资出库
''' </summary>
''' <remarks></remarks>
Partial Public Class FrmWZCK
    Dim db As Database           '定义操作数据库变量
    Dim dvView As DataView            '查看记录信息视图
    Dim dvQuery As DataView         '查询信息视图
    Dim conn As SqlConnection    '数据库连接
    Dim dtInfo As DataTable         '创建数据表
    Dim rowNo As String      '行号
    Dim inNum As Integer    '入库数量
    Dim sumMoney As Double       '合计金额
    Dim taskNo As String   '任务号
    Dim goodsId As String     '物资id
    Dim goodsName As String     '物资名称
    Dim isDressing As String    '是否敷料
    Dim tempFlag As Boolean     '临时变量
    Dim goodsPY As String      '物资拼音
    '打印报表
    Dim report As GridppReport


    '取消事件
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    '单击控件选中单元格内容
    Private Sub Grid_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' LoadSelectedRow ignores its arguments, so Nothing is passed for both.
        LoadSelectedRow(Nothing, Nothing)
    End Sub

    Private Sub dgvName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvName.Leave
        ' Once hidden, this grid fails the visibility check in LoadSelectedRow and its row is no
        ' longer read.
        dgvName.Visible = False
    End Sub

    Private Sub dgvYP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvYP.Leave
        dgvYP.Visible = False
    End Sub

    '把所点查找表中的行读入：单位表填领用单位，物资表填物资信息
    Private Sub LoadSelectedRow(ByVal sender As Object, ByVal e As EventArgs)
        ' dgvName is checked first, so if both grids are visible only the unit name is filled in.
        ' If neither grid is visible, or the visible one has no current row, nothing changes.
        If dgvName.Visible AndAlso dgvName.CurrentRow IsNot Nothing Then
            txtLYDW.Text = dgvName.CurrentRow.Cells("DWMC").Value.ToString
            dgvName.Visible = False
        ElseIf dgvYP.Visible AndAlso dgvYP.CurrentRow IsNot Nothing Then
            Dim row As DataGridViewRow = dgvYP.CurrentRow
            ' The goods code and name are also kept in form fields, while the other columns go
            ' only into text boxes.
            goodsId = row.Cells("SPDM").Value.ToString
            goodsName = row.Cells("MC").Value.ToString
            txtName.Text = goodsName
            txtGG.Text = row.Cells("GG").Value.ToString
            txtUnit.Text = row.Cells("DW").Value.ToString
            txtKC.Text = row.Cells("SL").Value.ToString
            dgvYP.Visible = False
        End If
    End Sub
End Class
