' Declares a Windows form with view, table, connection and counter fields, and closes the form
' when its close button is clicked.
Imports System.Data.SqlClient
Imports PublicDll.Public_Class
Imports PublicDll.Public_Class.ExcelTools
Imports PublicDll.Public_Class.SystemDialog
Imports PublicDll.Public_Class.MySystem
Public Class FrmAttInput
    Dim dvSchool As DataView
    Dim intMark As Integer = 0
    Dim Conn As SqlConnection
    Dim dtPost As DataTable

    '关闭
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises the form's closing events, and disposes the form when it was shown
        ' modelessly.
        Me.Close()
    End Sub
End Class
