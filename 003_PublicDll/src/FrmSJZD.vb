Imports System.Data
Imports System.Windows.Forms

Imports CSkin

Partial Public Class FrmSJZD
    Private db As Database '数据操作变量
    Private dvInfo As DataView '数据操作关系变量
    Private dvLB As DataView '数据操作关系变量
    Private dtInfo As DataTable, dtLB As DataTable

    Private Sub CloseForm(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' These handlers pass Nothing as sender and e, so the routines they call must not read either
    ''' argument.
    ''' </summary>
    Private Sub AddRecord(ByVal sender As Object, ByVal e As EventArgs)
        Ol00Olll10lO(Nothing, Nothing)
    End Sub

    Private Sub DeleteRecord(ByVal sender As Object, ByVal e As EventArgs)
        O0lO0l0l1000(Nothing, Nothing)
    End Sub

    Private Sub SaveRecord(ByVal sender As Object, ByVal e As EventArgs)
        OO0OlOO100lOO(Nothing, Nothing)
    End Sub

    '数据字典
    Private Sub HideGZB(ByVal sender As Object, ByVal e As EventArgs)
        ' Only hides the combo box; its selected value and items stay as they were.
        cboGZB.Visible = False
    End Sub

    Private Sub HideRYLB(ByVal sender As Object, ByVal e As EventArgs)
        cboRYLB.Visible = False
    End Sub
End Class
