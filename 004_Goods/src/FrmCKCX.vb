Imports Utils.Utility

Partial Public Class FrmCKCX

    Dim db As Database
    Dim dvInfo As DataView
    Dim dtDW As DataTable
    Dim dtLB As DataTable
    Dim rep As gregn6Lib.GridppReport

    Dim dtPrint As DataTable
    Dim strSQLKC As String
    Dim strKCTJ As String

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reruns the toolbar search. It passes Nothing for both arguments, so tsbFind_Click must not
    ''' read sender or e.
    ''' </summary>
    Private Sub RunFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tsbFind_Click(Nothing, Nothing)
    End Sub
End Class
