''' <summary>
''' Loads the storeroom rows from KFSZ into a grid through a DataView when the form loads, and the
''' edit button copies the selected row's code, name and PY into the edit boxes. The code and AreaID
''' are also kept in form fields, so they reflect the last row edited.
''' </summary>
Public Class FrmKFSZ
    Dim DB As Database '定义一个数据库连接类
    Dim isOk As Boolean
    Dim DV As DataView
    Dim KFID As String
    Dim AreaID As String

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs only if attached, lacking Handles; btnEdit_Click receives Nothing for sender and e.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        Call btnEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmKFSZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DB = New Database
        DV = DB.GetDataTable("select KFDM, KFMC, PY, AreaID from KFSZ order by KFDM").DefaultView
        dgvInfo.DataSource = DV
    End Sub

    ''' <summary>
    ''' 修改：把所选库房读入编辑框
    ''' </summary>
    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        Dim dr As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        KFID = dr("KFDM").ToString
        ' AreaID gets no edit box; it is held only in this field.
        AreaID = dr("AreaID").ToString
        txtID.Text = KFID
        txtName.Text = dr("KFMC").ToString
        txtPY.Text = dr("PY").ToString
    End Sub
End Class
