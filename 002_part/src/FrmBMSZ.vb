''' <summary>
''' Holds a form whose only handled action closes it when tsbClose is clicked.
''' </summary>
Public Class FrmBMSZ

    Dim dv As DataView
    Dim dt As DataTable
    Dim dtPark As DataTable
    Dim strTable As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub
End Class
