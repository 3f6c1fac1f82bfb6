' Lists records of one diary category from table T_RJ in a grid, optionally filtered by park, and
' shows the selected record in a locked detail group. On load the park combo is filled first and
' then the grid is queried, so the filter starts empty and every park is listed. Clicking a row
' copies its title, body, writer and date into the controls and disables the group.
' Double-clicking or the edit button re-enables the group. Both grids share these handlers, but
' the handlers read only dgvInfo.
Imports System.Data.SqlClient
Imports PublicDll
Imports PublicDll.PublicFun
Imports System.Xml 'xml命名空间
Imports AxgarvoZo


Public Class FrmRJGL

    Dim drv As DataView
    Dim dtInfo As DataTable
    Dim dtName As DataTable
    Dim dtClass As DataTable
    Dim dtFile As DataTable

    Public Shared strLB As String = "校园日记"
    Private strAllAdd As String
    Private bAdd As Boolean
    Private intCurrentRow As Integer
    Private strNewID As String
    Private intCurrentRowFile As Integer
    Private drNewRow As DataRow

    Private Sub dgvInfo_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFile.CellClick, dgvInfo.CellClick

        ' dgvInfo_Click ignores its arguments, so passing Nothing is enough.
        dgvInfo_Click(Nothing, Nothing)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    Private Sub timeInfo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.timeInfo.Enabled = False

    End Sub 'timeInfo_Tick

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RefreshDgv()
    End Sub

    Private Sub cboPark_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call RefreshDgv()

    End Sub


    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFile.CellDoubleClick, dgvInfo.CellDoubleClick

        ' CellClick fires before the double-click, so the fields already hold this row when
        ' editing is unlocked.
        tsbEdit_Click(Nothing, Nothing)

    End Sub

    Private Sub FrmRJGL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Only distinct, non-null park names are offered, in sorted order.
        For Each dr As DataRow In DB.GetDataTable("select distinct Park from T_RJ where Park is not null order by Park").Rows
            cboPark.Items.Add(dr(0))
        Next
        RefreshDgv()
    End Sub

    ''' <summary>
    ''' Lists the diaries of this kind (strLB) of the chosen park, or of every park.
    ''' </summary>
    Private Sub RefreshDgv()
        ' The @p2 clause is added only when the park text is non-empty; with an empty combo only
        ' LB=@p1 applies and every park is listed. Rows are sorted newest date first, with higher
        ' ID first on equal dates.
        dtInfo = DB.GetDataTable("select ID, RQ as 日期, BT as 标题, SXR as 书写人, Park as 园区, ZW from T_RJ where LB=@p1" &
            If(cboPark.Text = "", "", " and Park=@p2") & " order by RQ desc, ID desc", strLB, cboPark.Text)
        ' ID and ZW stay in the table so dgvInfo_Click can read the body from the bound row.
        dtInfo.Columns("ID").ColumnMapping = MappingType.Hidden
        dtInfo.Columns("ZW").ColumnMapping = MappingType.Hidden
        dgvInfo.DataSource = dtInfo
    End Sub

    ''' <summary>
    ''' Shows the diary of the selected row.
    ''' </summary>
    Private Sub dgvInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Returns with the controls unchanged when no row is current, such as on an empty grid.
        If dgvInfo.CurrentRow Is Nothing Then Return
        Dim drv As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        intCurrentRow = dgvInfo.CurrentRow.Index
        txtBT.Text = drv("标题").ToString
        txtZW.Text = drv("ZW").ToString
        cboSXR.Text = drv("书写人").ToString
        dtpDate.Value = drv("日期")
        ' Disabled so the record shown stays read-only until tsbEdit_Click re-enables it.
        grbInfo.Enabled = False
    End Sub

    ''' <summary>
    ''' Unlocks the diary shown for editing.
    ''' </summary>
    Private Sub tsbEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        grbInfo.Enabled = True
        txtBT.Focus()
    End Sub
End Class
