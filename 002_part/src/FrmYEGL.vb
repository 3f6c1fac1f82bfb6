Imports gregn6Lib

Public Class FrmYEGL

#Region "变量"

    Private dvInfo As DataView
    Private dtInfo, dtList1, dtList2, dtList3, dtList4 As DataTable

    Dim printIndex As Integer
    '定义报表组件
    Dim report As GridppReport

    Dim dtTemp, dtCopy As DataTable
    Dim strTemp As String
    Dim drCurrent As DataRow
    Dim blnFlag As Boolean

    '修改
    Dim editId As String            '编辑记录编号
    Dim oldId As String         '原编号
    Dim childId As String         '婴儿编号
    Dim familyId As String         '家庭编号
    Dim parkId As String      '分园编号
    Dim editIndex As Integer             '被修改记录索引
    Dim oldPhoto As String         '原头像

#End Region

    Private Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Opening the list on any click, so a click on the text part of the combo opens it too.
    ''' </summary>
    Private Sub cboZT_C_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboZT_C.MouseClick
        '解决下拉菜单冒泡问题
        cboZT_C.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Hides this in-place editor once a value is chosen; a value set from code also raises this
    ''' event, so set it before showing the control.
    ''' </summary>
    Private Sub cboSex_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSex_C.SelectedIndexChanged
        cboSex_C.Visible = False
    End Sub

    Private Sub cboMZ_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMZ_C.SelectedIndexChanged
        cboMZ_C.Visible = False
    End Sub

    Private Sub cboBJ_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBJ_C.SelectedIndexChanged
        cboBJ_C.Visible = False
    End Sub

    ''' <summary>
    ''' CloseUp fires only when the calendar drop-down closes, so a date typed by keyboard leaves
    ''' the picker visible.
    ''' </summary>
    Private Sub dtpRYRQ_C_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRYRQ_C.CloseUp
        dtpRYRQ_C.Visible = False
    End Sub

    Private Sub cboRYXS_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRYXS_C.SelectedIndexChanged
        cboRYXS_C.Visible = False
    End Sub

    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click, btnSave.Click
        '执行修改信息操作
        SaveInfo(Nothing, Nothing)
    End Sub

    Private Sub tsbCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click, tsbCopy.Click
        '执行快速复制操作
        CopyInfo(Nothing, Nothing)
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        '关闭
        DoClose(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The context menu Save calls SaveRecord, while the toolbar and button Save call SaveInfo.
    ''' </summary>
    Private Sub tsmSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSave.Click
        '保存
        SaveRecord(Nothing, Nothing)
    End Sub

    Private Sub HideLY(ByVal sender As System.Object, ByVal e As System.EventArgs)
        grbLY.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on every key event it is attached to, with no check of which key was pressed.
    ''' </summary>
    Private Sub QueryByKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        '查询
        QueryInfo(Nothing, Nothing)
    End Sub

    Private Sub tsbSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSX.Click
        '刷新
        RefreshInfo(Nothing, Nothing)
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        EditInfo()
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDel.Click, tsbDel.Click
        '删除
        DeleteInfo(Nothing, Nothing)
    End Sub

    Private Sub tsbPLGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPLGL.Click
        '批量管理
        Dim frm As New FrmPLGL
        ' Modal, so this form waits until batch management closes.
        frm.ShowDialog()
    End Sub

    '下卡指纹考勤
    Private Sub tsbDownCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDownCard.Click
        Dim frm As New FrmDownCardInfo()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Ignores which cell was clicked, so a header double-click also calls SelectTemp.
    ''' </summary>
    Private Sub TempCellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        SelectTemp(Nothing, Nothing)
    End Sub

End Class
