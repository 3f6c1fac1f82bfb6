' A form whose shown code only closes itself when the tsbClose button is clicked; it keeps a
' DataView, two DataTables and a title string as fields.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Win32

Public Class FrmSZSZ
    Private Sub Sys_Exit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Dim myDataView As DataView, dtSource As DataTable, dtSource2 As DataTable
    Dim strTitle As String
End Class
