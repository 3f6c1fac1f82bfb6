' Declares a form holding device, viewer and shared path, table and id state, and closes the form
' from an event handler.
#Region "imports"
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports garvoZo
#End Region

Public Class FrmElaom
    Private WithEvents talletraGlobalEvent As garvoZo.TalletraGlobal
    Private talletraGlobal As garvoZo.TalletraGlobal
    Private talletraDev() As garvoZo.TalletraDevice
    Private talletraDevSel As garvoZo.TalletraDevice
    Private talletraViewer As garvoZo.TalletraVideo
    Public Shared ImgPath As String
    ''' <summary>
    ''' Shared fields hold one value across every instance of this form.
    ''' </summary>
    Public Shared dtFile As DataTable
    Public Shared strUUID As String
    Private mCode As String

    ''' <summary>
    ''' Matches the EventHandler signature but has no Handles clause, so it runs only once attached
    ''' to an event.
    ''' </summary>
    Private Sub OnClose(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
