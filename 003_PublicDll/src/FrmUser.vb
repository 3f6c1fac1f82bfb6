Imports System.Data
Imports System.Data.OleDb

Public Class FrmUser
    Dim DB As Database
    Dim m_HasPopulate As Boolean
    ''' <summary>
    ''' Holds the user rows loaded once in Load; the grid is bound to this same table, so the grid
    ''' shows its contents as they are.
    ''' </summary>
    Dim m_tabData As DataTable
    Dim m_strParkID As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reuses the edit handler with Nothing for both arguments, so that handler must not read
    ''' sender or e.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        Call btnEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DB = New Database
        ' The Chinese aliases become the DataTable's column names, and btnEdit_Click reads rows by
        ' exactly these names, so renaming an alias here requires the same change there.
        m_tabData = DB.GetDataTable("select UserID as 编号, UserName as 姓名, PY as 拼音, ParkName as 园区, ClassName as 班级, Post as 岗位, Status as 状态, Phone as 电话, Wechat as 微信 from T_User order by UserID")
        ' Binding to a DataTable makes each grid row's DataBoundItem a DataRowView, which the edit
        ' handler's cast depends on.
        dgvInfo.DataSource = m_tabData
    End Sub

    '当前用户填入编辑栏
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CurrentRow is Nothing when the grid has no rows; the edit fields then keep their
        ' previous text.
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        Dim dr As DataRow = CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView).Row
        ' ToString turns a DBNull column into an empty string, so null values clear the field.
        txtID.Text = dr("编号").ToString
        txtName.Text = dr("姓名").ToString
        txtPY.Text = dr("拼音").ToString
        cboPark.Text = dr("园区").ToString
        cboClass.Text = dr("班级").ToString
        cboPost.Text = dr("岗位").ToString
        cboStatus.Text = dr("状态").ToString
        txtPhone.Text = dr("电话").ToString
        txtWechat.Text = dr("微信").ToString
    End Sub
End Class
