' A form that keeps a data view, table and SQL string, and closes itself from its toolbar button.
Imports CCWin
Public Class FrmFYSZ

	Private dvInfo As DataView
	Private dtInfo As DataTable
	Private strSql As String

	Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
		Me.Close()
	End Sub

End Class
