Imports System.Data
Imports System.Data.SqlClient
Imports 中小学管理系统.PublicDll
Imports PublicDll.DBOpration
Imports System.Security.Cryptography
Imports Goods

''' <summary>
''' Staff wage window; its controls for department, wage standard, date, staff number, name and the
''' two grids are declared in the designer part.
''' </summary>
Public Class FrmJGGZ

    Private myDV As DataView
    Private tblMain As DataTable
    Private tblTemp As DataTable

    Private tblSource As DataTable

    Private IsInit As Boolean
    Private AccessName As String
    Private ExcelName As String
    Private SheetName As String
    Private InfoFilter() As String
    Private ModelInfo As DataRow
    Private IsAddNew As Boolean

    Private BJMC As String
    Private BM As String
    Private OperationType As String '操作类型


#Region "窗体加载"


    Private Sub FrmJGGZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Sender and event arguments are passed as Nothing, so LoadInit must not depend on either.
        LoadInit(Nothing, Nothing)
    End Sub

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub txtBJMC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim Ch As Char = e.KeyChar
    End Sub

    Private Sub btnGZBZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New FrmGZBZ
        ' ShowDialog is modal, so this window waits until the wage-standard editor closes.
        form.ShowDialog()
    End Sub

    Private Sub cboTeacherID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#End Region

End Class
