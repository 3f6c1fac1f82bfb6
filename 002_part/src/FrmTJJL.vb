''' <summary>
''' Health check record list; the search button and the name box share FindData.
''' </summary>
Public Class FrmTJJL
    '声明全局变量
    Private Jldt As DataTable
    Private strSQL As String

    '处理关闭窗体事件
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    '处理查询事件
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Call FindData()
    End Sub

    Private Sub txtXM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXM.TextChanged
        ' Fires on every keystroke, including when the box is cleared, so each character typed
        ' reruns FindData.
        Call FindData()
    End Sub

    Private Sub cboBJ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call FindData()
    End Sub

    Private Sub cboNJ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call FindData()
    End Sub

    Private Sub dtpBegin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call FindData()
    End Sub
End Class
