' Form with two button handlers: closing button closes the form, and the export handler only hides
' the dgvXM grid without writing anything.
Imports Goods.CommClass
Imports System.Data.SqlClient
Imports CCWin
Imports PublicDll.User_Log

Public Class FrmSFCX
    Dim dt1 As DataTable

    Dim dt2 As DataTable

    Dim str1 As String
    Dim str2 As String

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

   
    Private Sub btnExcel_Click(sender As Object, e As EventArgs)
        dgvXM.Visible = False
    End Sub

End Class
