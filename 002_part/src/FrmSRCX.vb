' Form-level fields hold SQL text, a filter string and begin and end times; btnClose closes the
' form.
Imports System.Data.SqlClient

Public Class FrmSRCX
    Dim dtXQType As DataTable       ''获取收费类型
    Dim strSQL As String
    Dim strWhere As String
    Dim begintime As String
    Dim endtime As String
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
