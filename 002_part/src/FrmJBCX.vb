Partial Public Class FrmJBCX
    Private dtInfo As DataTable

    Private strSql As String

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' All three radio buttons and the name box call SetQueryMode. CheckedChanged also fires on
    ''' unchecking, so one switch may run it twice.
    ''' </summary>
    Private Sub rdbXM_CheckedChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub rdbNJ_CheckedChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub rdbBJ_CheckedChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    ''' <summary>
    ''' Runs on entry, before any text is typed.
    ''' </summary>
    Private Sub txtXM_Enter(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub txtXM_TextChanged(sender As Object, e As System.EventArgs)
        SetQueryMode()
    End Sub

    Private Sub FrmJBCX_Shown(sender As Object, e As System.EventArgs)

    End Sub

End Class
