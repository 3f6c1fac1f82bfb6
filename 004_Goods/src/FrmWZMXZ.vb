''' <summary>
''' Form whose shown handlers hide the dgvYP grid or close the form; the data fields are not used by
''' any shown code.
''' </summary>
Public Class FrmWZMXZ

    Private db As Database

    Private dv1 As DataView
    Private dv2 As DataView
    Private dv3 As DataView
    Private dt1 As DataTable
    Private dt2 As DataTable
    Private dr As DataRow

    Private strValue As String

    ''' <summary>
    ''' Has no Handles clause, so it runs only once attached to an event with AddHandler.
    ''' </summary>
    Private Sub HideYPGrid(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.dgvYP.Visible = False

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub
End Class
