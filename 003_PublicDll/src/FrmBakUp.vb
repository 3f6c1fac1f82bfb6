' Dialog whose only shown action is closing itself from its close button.
Imports PublicDll.DllDataUse
Public Class FrmBakUp
    Dim db As Database
    Dim dt As DataTable
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub
End Class
