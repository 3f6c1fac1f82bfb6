Imports ZalneVio.Utils.Accessors
Imports ZalneVio.Utils.Inside.Settings

Partial Public Class FrmWZML
    Private db As Database '数据操作对象
    Private dvInfo As DataView
    Private dtInfo As DataTable
    Private dtLB As DataTable
    Private dtDW As DataTable
    Private isLoaded As Boolean     '标识模块是否已加载
    Private currentCode As String       '标识当前物品编号
    Private codePrefix As String    '标识物品编号前两位代码
    Private codeSuffix As String   '标识物品编号后三位编号
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub tsmDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmDel.Click
        cboLB_C.Visible = False
    End Sub

    Private Sub tsmSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSave.Click
        ' The menu items reuse the toolbar handlers and pass Nothing for sender and e, so those
        ' handlers must not read either argument.
        tsbSave_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCopy.Click
        tsbCopy_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmAll.Click
        ' SelectAllRows is also called with Nothing for both arguments, so the same rule applies.
        SelectAllRows(Nothing, Nothing)
    End Sub

    Private Sub tsmZT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmZT.Click
        tsbPaste_Click(Nothing, Nothing)
    End Sub

    Private Sub tstName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstName.KeyDown
        ' Every key press in the name box, not only Enter, runs the search.
        tsbFind_Click(Nothing, Nothing)
    End Sub

End Class
