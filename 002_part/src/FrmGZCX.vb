' Holds three form-level data tables and a SQL string, and closes the form from its close-button
' click handler.
Partial Public Class FrmGZCX
    Private dtInfo As DataTable
    Private dtAll As DataTable
    Private dvInfo As DataTable

    Private strSql As String

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs)
        Close()
    End Sub
End Class
