Imports PublicDll.clsDataSQL
Imports PublicDll.clsPublicModule
Partial Public Class FrmYECX
    Dim dtbANL As DataTable
    Dim sWhere As String
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is cleared as well as when it is checked, so switching
    ''' from one criterion to another runs Query twice: once for each button.
    ''' </summary>
    Private Sub rdbNJ_CheckedChanged(sender As Object, e As EventArgs) Handles rdbNJ.CheckedChanged
        Query()
    End Sub

    Private Sub rdbBJ_CheckedChanged(sender As Object, e As EventArgs) Handles rdbBJ.CheckedChanged
        Query()
    End Sub

    Private Sub rdbZT_CheckedChanged(sender As Object, e As EventArgs) Handles rdbZT.CheckedChanged
        Query()
    End Sub

    Private Sub rdbMQDH_CheckedChanged(sender As Object, e As EventArgs) Handles rdbMQDH.CheckedChanged
        Query()
    End Sub

    Private Sub rdbXM_CheckedChanged(sender As Object, e As EventArgs) Handles rdbXM.CheckedChanged
        Query()
    End Sub

    Private Sub rdbFQDH_CheckedChanged(sender As Object, e As EventArgs) Handles rdbFQDH.CheckedChanged
        Query()
    End Sub
End Class
