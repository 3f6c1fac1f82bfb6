''' <summary>
''' Form calling ZalneVio.Startup once before first use; its click handler closes it.
''' </summary>
Public Class FrmOption
    Private dtData As DataTable

    Shared Sub New()
        ZalneVio.Startup()
    End Sub

    Private Sub btnClose1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

End Class
