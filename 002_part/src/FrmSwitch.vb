Imports System.Management

''' <summary>
''' 切换小区
''' </summary>
Public Class FrmSwitch

#Region "参数和属性的定义"
    ''' <summary>
    ''' 公共视图
    ''' </summary>
    Private dvPublic As DataView
#End Region

#Region "时间事件...."

    ''' <summary>
    ''' 点击退出按钮（当前窗体关闭）
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        ' Close raises FormClosing first, so a handler there can keep the window open.
        Me.Close()
    End Sub

#End Region

    Dim blnFlag As Boolean
End Class
