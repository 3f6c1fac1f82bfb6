' Holds login form state and shuts down the whole application when the close button is clicked.
Imports System
Imports System.Data

Public Class FrmLogin
    Public bResult As Boolean
    Dim PublicKey As String = ""
    Dim DB As Database
    Dim DV As DataView
    Dim DT As DataTable
    Dim CurrentIndex As Integer
    Dim originalColor As String
    Dim DgvOriginalColor As String
    ''' <summary>
    ''' Shared, so every instance of the form reads and writes one value.
    ''' </summary>
    Public Shared RemainDay As Long

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        System.Windows.Forms.Application.Exit()
    End Sub
End Class
