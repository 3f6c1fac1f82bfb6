' Provides a form whose only shown behavior is closing itself when its close button is clicked.
Imports PublicDll.PublicDll.DbHelperSQL
Imports System.Net.Sockets
Imports System.Text.Encoding
Imports System.Data
Imports System.Data.SqlClient
Imports Utils
Imports Goods
Public Class FrmBQCX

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
        ' Closing disposes a modeless form, while a form shown with ShowDialog is only hidden, so
        ' its caller regains control.
        Me.Close()
    End Sub

#End Region

End Class
