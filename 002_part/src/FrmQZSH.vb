Imports Utils
Imports PublicClass
Imports CCWin
Public Class FrmQZSH

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Runs the same search as typing in txtPY; sender and e arrive as Nothing, so that handler
        ' must not use them.
        txtPY_TextChanged(Nothing, Nothing)
    End Sub
    Private dtFound As DataTable
    Private dtMX As DataTable
    Private strPYSFZH As String
    Private drSelected As DataRow
    Private strSelectedLSH As String

    Private Sub btnET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnET.Click
        FillGrid(1)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnJZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJZ.Click
        ' Shares the menu's settle path, also passing Nothing for sender and e.
        tsmJZ_Click(Nothing, Nothing)
    End Sub

    Private Sub dgvET_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        dgvET.Visible = False
    End Sub
End Class
