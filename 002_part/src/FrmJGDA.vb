''' <summary>
''' 机构档案
''' </summary>
Public Class FrmJGDA

#Region "全局对象"

    ''' <summary>
    ''' 全局数据源
    ''' </summary>
    Private dtInfo As DataTable

    ''' <summary>
    ''' 查询结构
    ''' </summary>
    Private dtQuery As DataTable

#End Region

#Region "Form 级对象"

    Private blnState As Boolean

    ''' <summary>
    ''' 图片路径 学员
    ''' </summary>
    Private photoPathStudent As String

    ''' <summary>
    ''' 图片路径 联系人
    ''' </summary>
    Private photoPathContact As String

#End Region

#Region "事件"
    ''' <summary>
    ''' 关闭
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub DoClose(ByVal sender As Object, e As EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' 刷新
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub tsbFind_Click(sender As Object, e As EventArgs) Handles tsbFind.Click
        QueryInfo()
    End Sub

    ''' <summary>
    ''' RadioButton 查询
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub rdbCX_CheckedChanged(sender As Object, e As EventArgs) Handles rdbZT.CheckedChanged, rdbXM.CheckedChanged, rdbBM.CheckedChanged
        ' Each switch between these three radio buttons raises CheckedChanged twice, once for the
        ' one cleared and once for the one set, so the query runs twice.
        QueryInfo()
    End Sub


    ''' <summary>
    ''' 文本框文本改变
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtCXXM_TextChanged(sender As Object, e As EventArgs) Handles txtCXXM.TextChanged
        ' The query reruns on every keystroke, including when the box is cleared.
        QueryInfo()
    End Sub

    ''' <summary>
    ''' 新增
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click, tsmAdd.Click
        ' The toolbar button and the context menu item share this handler. Nothing is passed for
        ' sender and e, so AddInfo must not read them.
        AddInfo(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 编辑
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click, tsmEdit.Click
        ' Nothing is passed as sender and e, so EditInfo must not depend on them.
        EditInfo(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 删除
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub tsbDel_Click(sender As Object, e As EventArgs) Handles tsbDel.Click, tsmDel.Click
        ' Nothing is passed as sender and e, so DeleteInfo must not depend on them.
        DeleteInfo(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 保存
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        SaveInfo(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 关闭
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub


#End Region
End Class
