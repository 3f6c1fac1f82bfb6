''' <summary>
''' A form with data tables and query strings whose close button shuts it and whose combo click
''' hides a grid.
''' </summary>
Public Class FrmFZTJ

	Private dtInfo As DataTable
	Private dtXM As DataTable
	Private strSql As String
	Private strWhere As String

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Close()
	End Sub

	Private Sub cboCZY_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		' The grid is only hidden here, never shown again.
		dgvXM.Visible = False
	End Sub
End Class
