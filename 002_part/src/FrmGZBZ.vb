' Declares a data view, two data tables and two strings at form level, and closes the form from a
' close-button click handler.
Partial Public Class FrmGZBZ
    Private dvWav As DataView
    Private dtTemp As DataTable
    Private dtInfo As DataTable

    Private strInfoID As String
    Private strPicPath As String

    Private Sub tsbClose_Click(sender As Object, e As System.EventArgs)
        Close()
    End Sub
End Class
