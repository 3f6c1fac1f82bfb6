' Form holding four DataTable fields that are not filled here; its one handler closes the form.
Imports System.Data.SqlClient

Public Class FrmJFMX

    Dim dtFK As DataTable     'DgvFK
    Dim dtMS As DataTable   'DgvMS
    Dim dtDX As DataTable    'DgvDX
    Dim dtQT As DataTable     'DgvQT

    '退出
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Close disposes a form shown modelessly, but only hides one opened with ShowDialog.
        Me.Close()
    End Sub

End Class
