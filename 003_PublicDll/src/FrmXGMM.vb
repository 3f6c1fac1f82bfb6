''' <summary>
''' A form with a Database field that its close button closes; its reset method takes no action.
''' </summary>
Public Class FrmXGMM

    Dim DB As Database

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
