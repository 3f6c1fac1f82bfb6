''' <summary>
''' Form with two DataTable fields that closes through btnClose and puts keyboard focus on txtPY
''' when it is clicked.
''' </summary>
Public Class FrmSSGX
    Dim tab As DataTable                ''获取幼儿信息
    Dim DT As DataTable                 ''记录应交费用
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtPY_MouseClick(sender As Object, e As EventArgs) Handles txtPY.MouseClick
        txtPY.Focus()
    End Sub

End Class
