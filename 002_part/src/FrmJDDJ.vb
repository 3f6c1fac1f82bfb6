' Closes this form whenever its close-button click handler runs.
Partial Public Class FrmJDDJ

    Private dtData As DataTable
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub
End Class
