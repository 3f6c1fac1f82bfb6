Imports Utils
Imports gregn6Lib


Public Class FrmRKCX
#Region "变量定义"
    Dim db As Database
    Dim dvInfo As DataView
    Dim dtInfo As DataTable
    Dim dtDetail As DataTable
    Dim report As gregn6Lib.GridppReport
    Dim dtPrint As DataTable
    Dim strQuery As String
    Dim strCondition As String


#End Region

    ''' <summary>
    ''' The handler signature lets any Click event share this close action.
    ''' </summary>
    Private Sub CloseForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub FindInfo(ByVal sender As Object, ByVal e As EventArgs)
        ' QueryInfo receives Nothing for both arguments, so it must not read sender or e.
        QueryInfo(Nothing, Nothing)
    End Sub
End Class
