Imports System.Data
Imports System.Windows.Forms
Imports CSkin

Partial Public Class FrmQXFP
    ''' <summary>
    ''' Shared, so every instance and any other code read the same pipe-separated list of item
    ''' names.
    ''' </summary>
    Public Shared strQXMC As String = "用户管理|权限分配|操作日志"

    Dim db As Database, dv As DataView, dt As DataTable, intIndex As Integer
    Private strKey, strName As String

    '控件事件
    Private Sub DoSelectAll(ByVal sender As Object, ByVal e As EventArgs)
        O1lOl0ll()
    End Sub

    Private Sub DoClose(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

End Class
