Imports System.Data.SqlClient

Partial Public Class FrmSPRK

    Private bll As Database
    Private dv As DataView
    Private dvGYS As DataView
    Private dt As DataTable

    Private con As SqlConnection
    Private ID As Integer    '记录当前分页起始值
    Private isAdd As String   '记录当前模块的操作：添加或修改
    Private strWhere As String         '实现查询功能全局字符串变量
    Private count As String    '记录总记录数
    Private isTrue As Boolean  '记录是否为增加后的统计
    Private report As gregn6Lib.GridppReport  '声明单据对象
    Private strBatchID As String
    Private strWHID As String

    ''' <summary>
    ''' Runs once per type, before the first FrmSPRK is constructed, not for every form opened.
    ''' </summary>
    Shared Sub New()
        ZalneVio.Startup()
    End Sub

    Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Private Sub tsbClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub FrmBase_FormClosed(sender As Object, e As FormClosedEventArgs)
        ' Detach from FrmMain.UpdateStock so the event no longer calls into, or keeps hold of,
        ' this form after it closes.
        RemoveHandler FrmMain.UpdateStock, AddressOf UpdateStock
    End Sub

    Private Sub dgvName_MouseClick(ByVal Sender As Object, ByVal e As System.EventArgs) Handles dgvName.MouseClick
        Me.dgvName.Visible = False
    End Sub

    Private Sub tsbAdd_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles tsbAdd.Click
        backinfo()
    End Sub

End Class
