''' <summary>
''' Form whose only shown behaviour is closing itself when btnClose is clicked.
''' </summary>
Public Class FrmJSRYJ
    Dim Dt As DataTable

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
