' Partial form class that holds a result view and tables, add and edit flags and several strings
' including SQL text, and has one handler that closes the form.
Imports PublicDll
Imports System.Data.SqlClient
Imports Goods

Partial Public Class FrmYETJ
    Dim dvResult As DataView
    Dim dtResult As DataTable
    Dim dt As DataTable
    Dim bIsADD As Boolean
    Dim bIsEdit As Boolean
    Dim strBJM As String
    Dim strNJM As String
    Dim strTZM As String
    Dim strYEID As String
    Dim strSQL As String

#Region "控件事件"
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Close()
    End Sub
#End Region

End Class
