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
End Class
