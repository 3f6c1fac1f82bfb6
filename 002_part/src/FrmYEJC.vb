''' <summary>
''' Form that closes itself or hides the grbJC group box from its handlers, with private fields for
''' a data view, two tables and selection state.
''' </summary>
Public Class FrmYEJC

#Region "变量定义"
    Private dv As DataView

    Private dtJC As DataTable
    Private dtJCXM As DataTable
    Private blnEdit As Boolean
    Private strChoi As String
    '用来记录当前选项的GUID
    Private strCurGuid As String
    Private strCurBh As String
    Private strCurMC As String
    '用来记录按钮状态
    Private StrBtnText As String
#End Region

    '关闭窗体
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancelling only hides grbJC; nothing in it is cleared or saved here.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        grbJC.Visible = False
    End Sub

End Class
