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

    ''' <summary>
    ''' A click in either grid calls dgvInfo_Click with Nothing arguments, so that handler must not
    ''' read sender or e.
    ''' </summary>
    Private Sub dgvLB_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFile.CellClick, dgvInfo.CellClick

        dgvInfo_Click(Nothing, Nothing)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Turning the timer off on its first tick makes it fire once each time it is enabled.
    ''' </summary>
    Private Sub timeInfo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.timeInfo.Enabled = False

    End Sub 'timeInfo_Tick

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RefreshDgv()
    End Sub

    Private Sub cboPark_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call RefreshDgv()

    End Sub


    ''' <summary>
    ''' A double-click in either grid acts like the Edit button, and tsbEdit_Click also gets Nothing
    ''' arguments.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFile.CellDoubleClick, dgvInfo.CellDoubleClick

        tsbEdit_Click(Nothing, Nothing)

    End Sub

End Class
