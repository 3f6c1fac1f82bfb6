' Form holding a GridppReport field; its close button simply closes it.
Imports gregn6Lib

Public Class FrmDesign
    Dim report As GridppReport

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
