Public Class FrmXGMM

    Dim DB As Database

    ''' <summary>
    ''' Bound to btnClose through Handles, so this runs despite its name.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
