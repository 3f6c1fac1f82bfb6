' Fills a checklist from a shared pipe-separated string when the form loads, and has handlers that
' tick every entry or close the form.
Imports System.Data
Imports System.Windows.Forms
Imports CSkin

Partial Public Class FrmQXFP
    ''' <summary>
    ''' Shared, so a value set before the form loads changes the entries shown.
    ''' </summary>
    Public Shared strQXMC As String = "用户管理|权限分配|操作日志"

    Dim db As Database, dv As DataView, dt As DataTable, intIndex As Integer
    Private strKey, strName As String

    '控件事件
    Private Sub DoSelectAll(ByVal sender As Object, ByVal e As EventArgs)
        SelectAll()
    End Sub

    Private Sub DoClose(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub FrmQXFP_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The default value splits into three entries, added in string order.
        List.Items.AddRange(strQXMC.Split("|"c))
    End Sub

    '全选
    Private Sub SelectAll()
        For i As Integer = 0 To List.Items.Count - 1
            List.SetItemChecked(i, True)
        Next
    End Sub

End Class
