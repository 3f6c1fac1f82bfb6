Imports System.Data.SqlClient

Public Class FrmSPCX
    Dim XueQi As DataTable              ''获取当前学期
    Dim tab As DataTable                ''获取幼儿信息
    Dim drow As DataRow                 ''获取单行信息
    Dim begintime As Date
    Dim endtime As Date
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        CX()
        ' Query first; the btnVideo handler then gets Nothing for sender and e and must not read
        ' them.
        btnVideo_Click(Nothing, Nothing)
    End Sub



End Class
