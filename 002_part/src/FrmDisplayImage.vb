Imports System.Data.OleDb
Imports CCWin

Partial Public Class FrmDisplayImage

    Public Shared strUUID As String = ""
    Public dt As DataTable

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub tsmDisplayFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Passes Nothing as sender and args, so the toolbar handler must not read them.
        tsbDisplayFile_Click(Nothing, Nothing)
    End Sub

    ' Shows the image file of the selected row (its first column holds the file) in picImage.
    Private Sub tsbDisplayFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDisplayFile.Click
        If dgvFile.CurrentRow Is Nothing Then Return
        picImage.Image = Image.FromFile(dgvFile.CurrentRow.Cells(0).Value.ToString())
    End Sub

End Class
