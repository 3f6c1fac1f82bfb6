Imports System.Data
Imports System.Data.OleDb

Public Class FrmUser
    Dim DB As Database
    Dim m_HasPopulate As Boolean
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
End Class
