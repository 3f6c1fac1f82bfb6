' Declares this form's shared and per-instance state (data tables, string buffers, flags), but the
' shown handlers act only on controls: they close the form, hide the pnlXM panel or stop the
' timeInfo timer, and none of them reads or writes that state.
Imports System.IO.File
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Management
Public Class FrmSFGL

    ''' <summary>
    ''' Because it is Shared, there is one value per process and it outlives each form instance, so
    ''' other code can set it before showing the form.
    ''' </summary>
    Public Shared strLSH As String  '收费登记单的流水号
    ''' <summary>
    ''' Shared like strLSH and starts False, so a batch setting lasts across openings of the form
    ''' until something resets it.
    ''' </summary>
    Public Shared blnPLSF As Boolean = False  '是否批量收费

    Private dv As DataView
    Private sfDt As DataTable


    Private dtMaster As DataTable

    Dim dtBCJL As DataTable  '本次缴费金额记录
    Dim dtQF As DataTable
    Dim dtJFJL As DataTable
    Dim dtXMY As DataTable
    Dim dtXM As DataTable
    Dim dtYE As DataTable

    Dim dt As DataTable

    Dim mstrDH As String               '代号
    Dim mstrMC As String               '名称
    Dim mstrType As String             '类别
    Dim mstrLX As String               '类型 
    Dim mstrSE As String               '税率
    Dim mstrBeizhu As String           '备注
    Dim mstrTY As String               '停用
    Dim mstrGuige As String           '单位   

    Dim Rowintemp As Integer
    Dim intTemp As Integer

    Dim strXMID As String    '项目ID

    Dim strFLmc As String

    Dim sflsh As String 'option('0')= 1 收费流水号
    Dim QF As String  'option(1)
    Dim XMY As String 'option(2)
    Dim strJFJL As String 'option(3)
    Dim YE As String 'option(4)

    Dim Sarybh As String  '收费员编号
    Dim QFbh As String  '欠费编号

    Dim blnPD As Boolean
    Dim strHTH As String  '合同号
    Dim OpenType As String  '打开窗体的方式

    Dim selDate As DateTime  '选择的生效日期
    Dim colorOld As Color

    Dim rows2 As DataRow
    Dim strZSKID As String   '有效知识库
    Dim strYXBQYE As String  '有效本期余额 

    Dim strLB As String


    ''' <summary>
    ''' Has no Handles clause, so it runs only once attached with AddHandler; it stops timeInfo from
    ''' ticking until it is enabled again.
    ''' </summary>
    Private Sub tmer_ys(ByVal sender As System.Object, ByVal e As System.EventArgs)

        timeInfo.Enabled = False

    End Sub

    Private Sub tsbQuit_sf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbQuit_sf.Click

        Me.Close()

    End Sub

    Private Sub tsbSave_P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave_P.Click


    End Sub

    ''' <summary>
    ''' Only hides pnlXM, so its controls keep their values for the next time it is shown.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.pnlXM.Visible = False

    End Sub

    Private Sub btnPLSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPLSC.Click

    End Sub


    ''' <summary>
    ''' Like tmer_ys, it closes the form only when wired up with AddHandler.
    ''' </summary>
    Private Sub tsmClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub


End Class
