' Holds the form-level fields shared by this part of the FrmJSGL partial class, and closes the
' form when tsbClose is clicked.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports PublicDll.PubClass
Partial Public Class FrmJSGL

    Dim dvInfo As DataView
    Dim dtInfo As DataTable
    Dim dtTemp As DataTable '通用DataTable，用于在模块中初始化、使用完毕后释放

    Dim blnQuerying As Boolean 'True表示正在执行查询过程
    Dim blnFlag As Boolean

    Dim strValue As String
    Dim strValue1 As String
    Dim strValue2 As String
    Dim strValue3 As String
    Dim strValue4 As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        ' Close raises the form's FormClosing event, so a handler for it can still cancel the
        ' close.
        Me.Close()
    End Sub

End Class
