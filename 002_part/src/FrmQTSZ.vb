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
        frm.Dispose()
    End Sub

    Private Sub dgvFile_CellContentClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Switching fires CheckedChanged on both radio buttons, so FillSZXM runs twice for each switch.
    ''' </summary>
    Private Sub rdbSR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSR.CheckedChanged
        FillSZXM()
    End Sub

    Private Sub rdbZC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbZC.CheckedChanged
        FillSZXM()
    End Sub

    ''' <summary>
    ''' Lists the income items (收入) or the expense items (支出), as the chosen kind says.
    ''' </summary>
    Private Sub FillSZXM()
        infoKind = DB.GetDataTable("select MC from T_SZXM where LB=@p1 order by ID", If(rdbSR.Checked, "收入", "支出"))
        cboSZ.Items.Clear()
        For Each dr As DataRow In infoKind.Rows
            cboSZ.Items.Add(dr("MC"))
        Next
    End Sub
End Class
