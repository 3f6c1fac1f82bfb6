''' <summary>
''' Form whose only shown behaviour is closing itself from btnClose.
''' </summary>
Public Class FrmSchool

    Dim dt As DataTable


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click   'btnclose
        Me.Close()

    End Sub

End Class
