' Lists rows of the BJ table for the selected center and park, joined to park and NJ for display
' names. Loading sets up both grids, then InitCbo fills the center, park and NJ combo boxes from
' the shared g_CenterId and g_ParkId, runs BJInit to query and shape dgvInfo, and replays the
' center change so the park and NJ lists follow cboCenter. Selection changes write back into those
' shared globals before dependent lists reload, so later queries read the new values. A new row
' takes its NJ and next J from dtNj, which InitCbo must fill first.
Imports PublicDll.PublicClass.DBHelper
Imports PublicDll.MsgBox.MsgBox
Imports PublicDll.PublicClass.DataGridViewHelperClass
Imports PublicDll.PublicClass.MyPyChar

Public Class FrmBJSZ

    Dim dv As DataView
    ''' <summary>
    ''' Grid source returned by pdg_Init in BJInit; new rows are added through its DefaultView.
    ''' </summary>
    Dim dt As DataTable
    Dim dtNj As DataTable '表示所有的年级,不是数据源
    Dim dtBJ As DataTable
    Dim strTable As String

    Dim bEdit As Boolean '在编辑状态下，job从0--1


    '浏览窗体中任意位置，按回车跳转到下一输入焦点
    Private Sub FrmBJSZ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Only a carriage return becomes a Tab keystroke; every other key passes through
        ' unchanged.
        If e.KeyChar = vbCr Then
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub FrmBJSZ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitGrid(dgvTemp)
        InitGrid(dgvInfo)
        InitCbo()

    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub cboPark_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, cboNJ, Nothing)
    End Sub

    Private Sub txtBM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, txtMC, Nothing)
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        BJInit()
    End Sub

    Private Sub cboPark_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The park is stored before the queries run, because the two parameters are filled from
        ' g_CenterId and g_ParkId.
        g_ParkId = cboPark.SelectedValue
        cmdText = "select * from nj where centerid=@p1 and SchoolId=@p2"
        updateCBO(cmdText, cboNJ, "gradename", g_CenterId, g_ParkId)
        updateCBO(cmdText, cboNJ_C, "gradename", g_CenterId, g_ParkId)
        BJInit()
    End Sub

#Region "初始化信息"

    Private Sub InitCbo()
        '第一ComboBox要用DataSource
        '如果用Item.add可能挂着,和Item.clear也可能挂着?
        pov_cboInit(2, cboCenter, 1, " and center_id='" & g_CenterId & "'")

        dtNj = New DataTable
        ' This center-wide result is replaced below by the park-restricted query, so only that one
        ' reaches strwhere.
        dtNj = CreateDataTable("select * from NJ where centerid='" & g_CenterId & "'")

        pov_cboInit(3, cboPark, 1, " and School_Id='" & g_ParkId & "'")

        dtNj = New DataTable
        dtNj = CreateDataTable("select * from NJ where centerid='" & g_CenterId & "' and SchoolId= '" & g_ParkId & "'")

        Dim row As DataRow
        Dim strwhere As String = ""
        If dtNj.Rows.Count > 0 Then
            ' Builds a comma list of ids: ids 3, 5, 8 give "3,5,8," and the trailing comma is then
            ' cut to "3,5,8".
            For Each row In dtNj.Rows
                strwhere = strwhere & row("id") & ","
            Next
            strwhere = Strings.Left(strwhere, strwhere.Length - 1)
        Else
            ' No grades: "id in(null)" lists none.
            strwhere = "null"
        End If

        ' Cleared first so the items cannot mix with what pov_cboInit loads.
        cboNJ.Items.Clear()
        Call pov_cboInit(4, cboNJ, 1, 1, " and centerid='" & g_CenterId & "' and SchoolId='" & g_ParkId & "' and id in(" & strwhere & ")")

        pov_cboInit(4, cboNJ_C, 1, 1, " and centerid='" & g_CenterId & "' and SchoolId='" & g_ParkId & "' and id in(" & strwhere & ")")

        ' Runs after the combo boxes are filled, so the grid uses the current g_ParkId.
        BJInit()

        dgvInfo.AllowUserToAddRows = False
        ' Called directly with no sender to reset g_CenterId and g_ParkId from the combo boxes and
        ' reload the park and NJ lists.
        ComboBoxCenter_SelectedIndexChanged(Nothing, Nothing)

    End Sub
    Private Sub BJInit()
        strTable = "BJ"
        ' Column order is fixed by this select: id, school_Id, school, NJ, J, NJ_C, Name, Tel,
        ' Name_py, address, flag. The index-based header setup below depends on it, and flag 1
        ' shows as 是, anything else as 否.
        cmdText = "select a.id, a.school_Id,b.name as school, a.NJ,a.J,n.name as NJ_C, a.Name, a.Tel, a.Name_py,a.address,case a.flag when 1 then '是' else '否' end flag" &
                " from " & strTable & " as a " & _
                "join park as b on a.School_Id = b.Id " & _
                "join nj as n on a.NJ=n.id where a.centerid='" & g_CenterId & "'"

        ' g_ParkId is appended unquoted; rows are ordered by park, then NJ number, then J.
        cmdText += " and b.id=" & g_ParkId
        cmdText += " order by b.id,n.number,a.J"
        g_cmdText = cmdText

        dt = New DataTable
        dt = pdg_Init(dgvInfo, cmdText)

        BtnStatus("load")

        ' Hides id, school_Id, school and NJ; Name_py is hidden too, and flag keeps its query name
        ' as header.
        dgvInfo.Columns(0).Visible = False
        dgvInfo.Columns(1).Visible = False
        dgvInfo.Columns(2).Visible = False
        dgvInfo.Columns(3).Visible = False
        dgvInfo.Columns(4).HeaderText = "班级"

        dgvInfo.Columns(6).HeaderText = "班级名称"
        dgvInfo.Columns(5).HeaderText = "年级"
        dgvInfo.Columns(8).Visible = False
        dgvInfo.Columns(7).HeaderText = "通知电话"
        dgvInfo.Columns(9).HeaderText = "通知地址"

        '没用grdes，默认有靠左排序
        For Each dc As DataGridViewColumn In dgvInfo.Columns
            ' Sorting is turned off so rows keep the query's park, NJ number, J order.
            dc.SortMode = DataGridViewColumnSortMode.NotSortable
        Next


    End Sub
#End Region

#Region "保存 删除"
    Private Sub BtnStatus(ByVal li_power As String)
        ' "load" applies g_hgt_power alone; any other value also passes strPower split on "|".
        If li_power = "load" Then
            Tool_Power(Me, Tools, g_hgt_power)
        Else
            Tool_Power(Me, Tools, g_hgt_power, li_power, Split(strPower, "|"))
        End If

    End Sub

#End Region


    Private Sub txtBJ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus_AllowNum(e, sender)
    End Sub

    Private Sub cboNJ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboNJ.KeyPress, cboNJ_C.KeyPress

    End Sub


#Region "Combobox"
    Private Sub ComboBoxCenter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCenter.SelectedIndexChanged
        g_CenterId = cboCenter.SelectedValue
        cmdText = "select * from park where centerid='" & g_CenterId & "'"
        updateCBO(cmdText, cboPark, "school")

        g_ParkId = cboPark.SelectedValue
        cmdText = "select * from nj where centerid='" & g_CenterId & "' and SchoolId= '" & g_ParkId & "'"
        updateCBO(cmdText, cboNJ, "gradename")
        updateCBO(cmdText, cboNJ_C, "gradename")

    End Sub

#End Region

    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' With tsbNew in its active image this acts as a new-row command; otherwise focus moves on
        ' through senddowm.
        If tsbNew.Image Is My.Resources._new_over Then '第一个按钮为new激活状态  

            tsbNew_Click(sender, e)
            dgvInfo.ClearSelection()

        Else

            senddowm()

        End If
    End Sub

    ''' <summary>New class: a row with the next class number of the first grade.</summary>
    Private Sub tsbNew_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        InitDataTable()
    End Sub

    '-----------------------------------------------init data------------------
    Private Sub InitDataTable()
        '为了新增时，将班级默认为1
        Dim nGerade As Integer
        Dim sClassName As String
        Dim nclass As Integer
        ' With no NJ rows nGerade stays 0, so the max query runs with NJ=0.
        If dtNj.Rows.Count > 0 Then
            nGerade = dtNj.Rows(0)("id")
        End If

        Dim sSql As String = "select max(j) as maxJ from BJ where centerid='" & g_CenterId & "' and School_id='" & g_ParkId & "' and NJ=" & nGerade
        Dim dtMaxJ As DataTable = CreateDataTable(sSql)

        ' max(j) is null when no BJ row matches, giving J 1 and name "1班"; a max of 4 gives J 5
        ' and "5班".
        If dtMaxJ.Rows(0)("maxJ") Is DBNull.Value Then
            nclass = 1
            sClassName = "1班"
        Else
            nclass = dtMaxJ.Rows(0)("maxJ") + 1
            sClassName = nclass & "班"
        End If

        ' The filter is cleared once the new row's values are set, so the view shows every row
        ' again.
        dt.DefaultView.RowFilter = "id=''"
        Dim row As DataRowView = dt.DefaultView.AddNew
        row("NJ") = nGerade
        row("J") = nclass
        row("name") = sClassName
        ' name_py is derived from the generated class name by getPY_header.
        row("name_py") = getPY_header(sClassName)
        dt.DefaultView.RowFilter = ""
    End Sub

End Class
