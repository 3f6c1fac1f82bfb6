''' <summary>
''' Form holding database, table, view and report fields, whose only shown behaviour is closing
''' itself when the close toolbar button is clicked.
''' </summary>
Public Class FrmSYCX
    Private dbAccess As Database
    Private dtInfo, dtDetail As DataTable
    Private dvInfo As DataView
    Private Report As gregn6Lib.GridppReport

    Private dtExtra As DataTable
    Private strQuery As String
    Private strFileName As String

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
