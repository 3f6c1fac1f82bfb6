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

    Private Sub FrmSPRK_FormClosed(sender As Object, e As FormClosedEventArgs)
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

    Private Sub FrmSPRK_Load(sender As Object, e As EventArgs) Handles Me.Load
        bll = New Database
        InitCombox(cboKF)
        AddHandler FrmMain.UpdateStock, AddressOf UpdateStock
    End Sub

    ''' <summary>
    ''' 新增：清空单据，录入新的入库单
    ''' </summary>
    Private Sub backinfo()
        For Each txt As TextBox In New TextBox() {txtID, txtGHDW, txtTel, txtBM, txtName, txtGG, txtUnit, txtPH, txtNum, txtJJ, txtSJ, txtBZ}
            txt.Text = ""
        Next
        dtpDate.Value = Now.Date
        dgvInfo.DataSource = Nothing
        tslZJE.Text = "0"
        txtGHDW.Focus()
    End Sub

    ''' <summary>
    ''' 库存变动（FrmMain.UpdateStock）时重读本库房的商品库存
    ''' </summary>
    Private Sub UpdateStock()
        dt = bll.GetDataTable("select SPDM, MC, GG, DW, SL from SPKC where KFDM = @p1 order by SPDM", cboKF.SelectedValue)
        dv = dt.DefaultView
        dgvYP.DataSource = dv
    End Sub
End Class
