' Declares a Windows form with a handler that closes it, an empty grid cell handler, and private
' table, view and string fields kept as form state.
Imports PublicDLL
Imports System.Data.SqlClient

Public Class FrmSFXM


    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub dgvInfo_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
#Region "参数"
    Private DV As DataView
    Private DT As DataTable
    Private DTBJ, dt_Park As DataTable
    Private DT1 As DataTable
    Private LBID, FLID As String
#End Region
End Class
