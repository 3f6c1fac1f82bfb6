''' <summary>
''' Form that closes itself when its close button is clicked.
''' </summary>
Public Class FrmQFJL
    '数据表
    Dim infoWNJ As DataTable
    Dim strInfo As String

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()

    End Sub
End Class
