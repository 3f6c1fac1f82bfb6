' Form whose only behavior here is closing itself when its close button is clicked.
Imports System.Data.OleDb
Public Class FrmBankFlow
    Dim dt As DataTable
    Dim ds As DataTable
    Dim theParent As String
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
