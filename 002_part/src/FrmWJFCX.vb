''' <summary>
''' A form that closes itself when the user clicks its close button; the three fields are only
''' declared here.
''' </summary>
Public Class FrmWJFCX
    '变量
    Private bb As DataTable
    Private strCXTJ As String
    Private strShuJuYuan As String

    '处理关闭按钮事件
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
