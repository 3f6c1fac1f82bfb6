' Partial form class holding a data view, two data tables and a string field, and closing itself
' when its close handler runs.
Partial Public Class FrmKCSZ
    Private dgvInfos As DataView
    Private dtGoods As DataTable
    Private dtBaby As DataTable
    Private bm As String


    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
