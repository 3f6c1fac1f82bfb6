' Form holding one DataTable field; its only handler closes the form.
Imports System.Data.SqlClient

Public Class FrmJFTJ

    Dim dtInfo As DataTable

    '退出
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

End Class
