' Keyboard navigation for a points-record form: each KeyPress handler passes its event to setFocus
' along with the next control, giving the chain txtFraction, txtFractionMin, txtFractionMax,
' txtRemark, cboEvent, cboType. Two toolbar buttons close the form or hide pnlXM. The fields hold
' the tables, edit mode, operator flag and row number that the class's methods share.
Imports CCWin
Imports System.Data.OleDb
Imports Public_Module.Module1
Imports Public_Module.DBOperate
Imports System.Drawing.Printing

Partial Public Class FrmJFJL

    Dim dtData As DataTable  '幼儿表
    Dim dtTable As DataTable  '积分信息表
    Dim strMODNAME As String  '操作方式：新增 修改
    Dim blnCzy As Boolean     '操作员标识
    Dim strXH As String = ""     '序号

    ''' <summary>
    ''' The maximum-score box hands off to txtRemark, so the score fields come before the free-text
    ''' remark.
    ''' </summary>
    Private Sub txtFractionMax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFractionMax.KeyPress
        setFocus(e, txtRemark, Nothing)
    End Sub

    Private Sub txtRemark_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRemark.KeyPress
        setFocus(e, cboEvent, Nothing)
    End Sub

    Private Sub cboEvent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboEvent.KeyPress
        setFocus(e, cboType, Nothing)
    End Sub

    Private Sub txtFraction_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFraction.KeyPress
        setFocus(e, txtFractionMin, Nothing)
    End Sub

    ''' <summary>
    ''' Enter in the minimum-score box; it carries the chain
    ''' from minimum to maximum score.
    ''' </summary>
    Private Sub txtFractionMin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFractionMin.KeyPress
        setFocus(e, txtFractionMax, Nothing)
    End Sub

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub FocusName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, txtName, Nothing)
    End Sub

    ''' <summary>
    ''' Only hides pnlXM, so its controls keep their values.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        pnlXM.Visible = False
    End Sub

End Class
