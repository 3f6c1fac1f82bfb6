''' <summary>
''' A form of six module check boxes, each of which rewrites the module switch file as soon as it
''' changes. The save button then restarts the application.
''' </summary>
Public Class FrmGNMK

	Private db As Database
	Private dvInfo As DataView
	Public strYM As String
	Private strSql As String

	Private Sub chkSP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		UpdateModuleState()
	End Sub

	Private Sub chkJK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		UpdateModuleState()
	End Sub

	Private Sub chkPJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		UpdateModuleState()
	End Sub

	Private Sub chkJG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		UpdateModuleState()
	End Sub

	Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Nothing is written here, because each check box change has already saved the file.
		Application.Restart()
	End Sub

	Private Sub chkKQHS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		UpdateModuleState()
	End Sub

	Private Sub chkWZGL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		UpdateModuleState()
	End Sub

	''' <summary>
	''' Saves the six switches to the config folder (ModuleOn reads them).
	''' </summary>
	Private Sub UpdateModuleState()
		Dim x As New XElement("Module")
		' The order of this array sets the order of the elements in the file.
		For Each chk In {chkSP, chkJK, chkPJ, chkJG, chkKQHS, chkWZGL}
			' Dropping the three-letter prefix names each element by its suffix, so chkKQHS is
			' stored as <KQHS>true</KQHS>.
			x.Add(New XElement(chk.Name.Substring(3), chk.Checked))
		Next
		' This creates the folder if it is missing, so Save does not fail.
		IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(ModulePath))
		x.Save(ModulePath)
	End Sub
End Class
