' Form whose buttons end the whole application or open FrmCreatDb modally.
Imports System.Data.SqlClient
Imports System.Net.Dns
Imports Microsoft.Win32
Imports PublicDll.Login
Imports System.Management
Public Class FrmDataSet
    Dim IsLoaded As Boolean
    Dim DB As Database
  Dim DV As DataView
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        ' Exits every message loop, so the program ends even if this form is not the main one.
        Application.Exit()
    End Sub
    Private Sub btnCreat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreat.Click
        Dim f As New FrmCreatDb
        f.ShowDialog()
    End Sub
End Class
