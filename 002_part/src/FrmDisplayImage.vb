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

End Class
