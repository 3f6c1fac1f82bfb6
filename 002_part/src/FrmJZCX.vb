Public Class FrmJZCX
    Dim Dt As DataTable
    Dim FlagStr As String

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is unchecked, so switching choice can refresh twice.
    ''' </summary>
    Private Sub rdbBJ_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbBJ.CheckedChanged
        RefreshList()
    End Sub

    Private Sub rdbNJ_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbNJ.CheckedChanged
        RefreshList()
    End Sub

    Private Sub rdbXM_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbXM.CheckedChanged
        RefreshList()
    End Sub

    ''' <summary>
    ''' Fires on every keystroke, refreshing the list per character typed.
    ''' </summary>
    Private Sub txtXM_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtXM.TextChanged
        RefreshList()
    End Sub

    Private Sub btnFind_Click(sender As System.Object, e As System.EventArgs) Handles btnFind.Click
        RefreshList()
    End Sub
End Class
