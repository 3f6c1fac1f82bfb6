' On load, binds dgvInfo to an empty seven-column table for campus, class, name, student number,
' test item, test time and result.
Imports System.Management
Imports CCWin
Imports PublicClass

Public Class FrmWJXMCX
    Dim dt As DataTable

    Shared Sub New()
        ZalneVio.Startup()
    End Sub

    Sub InitView()
        Dim sql As String
        ' The 1=2 condition matches no row, so the query yields only the column layout.
        sql = "SELECT '' AS 校区,'' AS 班级,'' AS 姓名,'' AS 学号,'' AS 测试项目,'' AS 测试时间,'' AS 测试结果 from 学生表 where 1=2 "
        dt = OperateSql.GetDataTable(sql)
        dgvInfo.DataSource = dt
    End Sub

    Private Sub FrmWJXMCX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitView()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
