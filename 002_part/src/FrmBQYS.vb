' Provides a form whose only shown behavior is closing itself from its close button.
Imports PublicDll.PublicDll.DbHelperSQL
Public Class FrmBQYS

#Region "变量"

    Dim dtInfo As DataTable
    Dim strBegin, strEnd As String

#End Region

#Region "窗体事件"

#End Region

#Region "按钮事件"

    ''' <summary>
    ''' 关闭窗口
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' Close raises the FormClosing and FormClosed events before the form goes away.
        Me.Close()
    End Sub

#End Region

End Class
