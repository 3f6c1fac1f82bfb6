Partial Public Class FrmQTSZ
    Dim infoKind As DataTable
    Dim infoDK As DataTable
    Dim infoGroup As DataTable
    Dim FrmType As String
    Dim Frmid As Integer
    Dim drInfo As DataRow
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this form waits until FrmSZSZ closes.
    ''' </summary>
    Private Sub btnSZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSZ.Click
        Dim frm As New FrmSZSZ()
        frm.ShowDialog()
    End Sub

    Private Sub dgvFile_CellContentClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Switching fires CheckedChanged on both radio buttons, so OO01Ol0 runs twice for each switch.
    ''' </summary>
    Private Sub rdbSR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSR.CheckedChanged
        OO01Ol0()
    End Sub

    Private Sub rdbZC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbZC.CheckedChanged
        OO01Ol0()
    End Sub
End Class
