''' <summary>
''' Windows form with a close handler plus private table and path fields.
''' </summary>
Public Class FrmSFXMCX
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
#Region "参数"
    Private dt As DataTable
    Private tempPath As String
#End Region
End Class
