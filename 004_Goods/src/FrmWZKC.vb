''' <summary>
''' Windows form that keeps database, table, view, title and report fields; tsbClose_Click closes
''' it.
''' </summary>
Public Class FrmWZKC
    Dim DB As Database
    Dim DT As DataTable
    Dim DV As DataView
    Dim MsgTitle As String
    Dim Gr As gregn6Lib.GridppReport

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
