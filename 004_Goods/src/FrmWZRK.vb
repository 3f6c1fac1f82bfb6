' Holds the form's shared state (database, data views, connection, report object and string and
' flag fields) and two handlers: a toolbar button closes the form, and the dgvName grid hides
' itself when it loses focus.
Imports System.Data.SqlClient
Imports gregn6Lib
Imports Utils
Imports Utils.ExcelHelper
Imports Utils.FileSystemHelper
Imports Utils.Util
Imports NPOI.HSSF.UserModel
Imports NPOI.HSSF.Util
Imports NPOI.SS.UserModel
Public Class FrmWZRK
    Private db As Database
    Private dvFirst As DataView, dvSecond As DataView, dtData As DataTable
    Dim conn As SqlConnection
    Private billIndex As Integer = -1
    Private strValue1 As String = ""
    Private strValue2 As String = ""
    Private strValue3 As String = ""
    Private isFlag As Boolean
    Private report As GridppReport
    Private strValue4 As String

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Leave only fires after the grid has had focus, so any code that shows the grid should also
    ''' focus it, or the grid stays visible.
    ''' </summary>
    Private Sub dgvName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvName.Leave
        dgvName.Visible = False
    End Sub
End Class
