''' <summary>
''' Form that holds a GridppReport in a field and closes itself when its close handler runs.
''' </summary>
Public Class FrmDesign
    Dim rep As gregn6Lib.GridppReport
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub


End Class
