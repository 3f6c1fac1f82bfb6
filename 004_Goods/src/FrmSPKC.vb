' Declares fields for database access, query text, data and a report, and closes the form from a
' toolbar button.
Imports Utils
Imports gregn6Lib

Public Partial Class FrmSPKC

    Private dbHelper As Database
    Private dtInfo As DataTable
    Private dvInfo As DataView
    Private strSql As String
    Private strWhere As String
    Private Report As GridppReport

#Region "Windown Event"
    ''' <summary>
    ''' The Handles clause wires this to the button's Click event.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click
        Close()
    End Sub

#End Region
End Class
