Imports PublicDll

''' <summary>
''' 收支查询窗体
''' </summary>
Public Class FrmSZCX

#Region "属性和参数定义"
    ''' <summary>
    ''' 收支主表
    ''' </summary>
    Private dtMain As DataTable
    ''' <summary>
    ''' 收支明细表
    ''' </summary>
    Private dtDetail As DataTable
    ''' <summary>
    ''' 借贷
    ''' </summary>
    Public Shared strLY As String = "借贷"

#End Region

#Region "窗体事件......................................................................................................................................"
    ''' <summary>
    ''' 退出
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' Close raises FormClosing first; a handler can cancel it and keep the results on screen.
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Starts as Nothing, not an empty string.
    ''' </summary>
    Dim strTemp As String
End Class
