' Holds registration form data fields; its close button ends the whole application, not only this
' form.
Imports System
Imports System.Data

Public Class FrmReg
    Dim DB As Database
    Dim DV As DataView
    Dim DT As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        System.Windows.Forms.Application.Exit()
    End Sub

End Class
