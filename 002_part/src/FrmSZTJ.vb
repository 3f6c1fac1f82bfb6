' A form that closes itself when btnClose is clicked and holds three DataTables and a GridppReport
' object as form-level fields.
Imports System.Data.Sql
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports gregn6Lib
Imports System.Data.SqlClient

Public Class FrmSZTJ
    Dim dtSource As DataTable
    Dim dtSource2 As DataTable
    Dim dtTemp As DataTable
    Dim objReport As GridppReport

    Private Sub Sys_Exit(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises the form's closing events before the form goes away.
        Me.Close()
    End Sub
End Class
