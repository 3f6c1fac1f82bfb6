Imports System.Data
Imports System.Windows.Forms

Public Class FrmCZRZ
    Dim DB As Database
    Dim DT As DataTable

    ''' <summary>
    ''' Closes only this viewer; the application keeps running.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes Nothing for both arguments, so ShowMe and the other routines called this way must not
    ''' read sender or e.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ShowMe(Nothing, Nothing)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        CopyInfo(Nothing, Nothing)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ClearInfo(Nothing, Nothing)
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        DeleteInfo(Nothing, Nothing)
    End Sub
End Class
