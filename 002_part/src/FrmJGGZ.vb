' Loads the form's lists and grids: it reads active staff once, groups them by department into a
' tree and a department list, fills the wage-standard list, and binds all wage records and the
' active staff to two grids. The staff table is shared between the tree and the second grid. A
' click handler opens FrmGZBZ as a modal dialog.
Imports System.Data
Imports System.Data.SqlClient
Imports 中小学管理系统.PublicDll
Imports PublicDll.DBOpration
Imports System.Security.Cryptography
Imports Goods

Public Class FrmJGGZ

    Private myDV As DataView
    Private tblMain As DataTable
    Private tblTemp As DataTable

    Private tblSource As DataTable

    Private IsInit As Boolean
    Private AccessName As String
    Private ExcelName As String
    Private SheetName As String
    Private InfoFilter() As String
    Private ModelInfo As DataRow
    Private IsAddNew As Boolean

    Private BJMC As String
    Private BM As String
    Private OperationType As String '操作类型


#Region "窗体加载"


    ''' <summary>
    ''' LoadInit does not use its arguments, so Nothing is passed for both.
    ''' </summary>
    Private Sub FrmJGGZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadInit(Nothing, Nothing)
    End Sub

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub txtBJMC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim Ch As Char = e.KeyChar
    End Sub

    Private Sub btnGZBZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New FrmGZBZ
        form.ShowDialog()
    End Sub

    Private Sub cboTeacherID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#End Region

#Region "加载"

    ''' <summary>
    ''' Fills the department and wage-standard lists, the tree of departments and their staff, the
    ''' wage records (dgvInfo) and the staff to be paid (dgvAdd).
    ''' </summary>
    Private Sub LoadInit(ByVal sender As Object, ByVal e As EventArgs)
        ' Only active staff are read, sorted by department and then by number; the tree loop below
        ' depends on that sort.
        tblSource = DB.GetDataTable("select BM as 工号, XM as 姓名, Dept as 部门 from T_Staff where ZT='在职' order by Dept, BM")
        Dim node As TreeNode = Nothing
        For Each dr As DataRow In tblSource.Rows
            ' A new department node starts whenever the department changes. For example, rows A,
            ' A, B give node A with two staff and node B with one; unsorted rows would repeat a
            ' department.
            If node Is Nothing OrElse node.Text <> dr("部门").ToString Then
                node = trvInfo.Nodes.Add(dr("部门").ToString)
                cboBM.Items.Add(node.Text)
            End If
            ' Each child node shows the staff number and name joined by a space.
            node.Nodes.Add(dr("工号").ToString & " " & dr("姓名").ToString)
        Next
        For Each dr As DataRow In DB.GetDataTable("select MC from T_WageStd order by ID").Rows
            cboGZBZ.Items.Add(dr(0))
        Next
        tblMain = DB.GetDataTable("select s.BM as 工号, s.XM as 姓名, s.Dept as 部门, w.RQ as 日期, w.GZBZ as 工资标准, w.JE as 金额, w.BZ as 备注 " &
            "from T_Wage w join T_Staff s on s.ID=w.StaffID order by w.RQ desc, s.BM")
        dgvInfo.DataSource = tblMain
        dgvAdd.DataSource = tblSource
    End Sub
#End Region
End Class
