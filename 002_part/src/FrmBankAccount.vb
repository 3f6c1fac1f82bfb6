' Declares a Windows form with view, table and string fields, and closes the form when its toolbar
' close button is clicked.
Imports System.Data.SqlClient
Imports PublicDll.Public_Class
Imports PublicDll.Public_Class.ExcelTools
Imports PublicDll.Public_Class.SystemDialog
Imports PublicDll.Public_Class.MySystem
Public Class FrmBankAccount
    Dim dvSchool As DataView
    Dim dtPost As DataTable
    Dim dtAccount As DataTable
    Dim ParkRelationNo As String

    '关闭
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        ' Close raises the form's closing events; a form shown with ShowDialog is hidden rather
        ' than disposed.
        Me.Close()
    End Sub
End Class
