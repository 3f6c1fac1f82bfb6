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

#Region "方法"

    ''' <summary>
    ''' 档案字段: T_Staff 的列, 与 Fields 的控件一一对应
    ''' </summary>
    Private Shared ReadOnly strCols() As String = {"BM", "XM", "XB", "CSRQ", "SFZH", "Dept", "ZW", "RYRQ", "ZT", "SJ", "BZ", "GRJJ", "LW"}

    ''' <summary>
    ''' 正在修改的记录
    ''' </summary>
    Private strID As String

    Private Function Fields() As Control()
        Return New Control() {txtBM, txtXM, cboXB, dtpCSRQ, txtSFZH, cboBM, txtZW, dtpRYRQ, cboZT, txtSJ, txtBZ, rtbGRJJ, rtbLW}
    End Function

    ''' <summary>
    ''' 查询: 按状态、姓名或编号
    ''' </summary>
    Private Sub QueryInfo()
        Dim strWhere As String = ""
        If rdbZT.Checked Then strWhere = " where ZT=@p1"
        If rdbXM.Checked Then strWhere = " where XM like @p1"
        If rdbBM.Checked Then strWhere = " where BM like @p1"
        dtInfo = DB.GetDataTable("select ID, BM as 编号, XM as 姓名, XB as 性别, Dept as 部门, ZW as 职务, ZT as 状态 from T_Staff" & strWhere & " order by BM", If(rdbXM.Checked OrElse rdbBM.Checked, "%" & txtCXXM.Text & "%", cboCXZT.Text))
        dtInfo.Columns("ID").ColumnMapping = MappingType.Hidden
        dgvInfo.DataSource = dtInfo
    End Sub

    ''' <summary>
    ''' 新增: 清空档案, 待保存
    ''' </summary>
    Private Sub AddInfo(ByVal sender As Object, ByVal e As EventArgs)
        blnState = True
        For Each c As Control In Fields()
            If TypeOf c Is DateTimePicker Then CType(c, DateTimePicker).Value = Today Else c.Text = ""
        Next
        pnlInfo.Enabled = True
        txtBM.Focus()
    End Sub

    ''' <summary>
    ''' 修改: 选中记录的档案, 待保存
    ''' </summary>
    Private Sub EditInfo(ByVal sender As Object, ByVal e As EventArgs)
        If dgvInfo.CurrentRow Is Nothing Then Return
        blnState = False
        strID = CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView)("ID").ToString
        ShowValues(Fields(), DB.GetDataTable("select " & String.Join(",", strCols) & " from T_Staff where ID=@p1", CInt(strID)).Rows(0).ItemArray)
        pnlInfo.Enabled = True
    End Sub

    ''' <summary>
    ''' 删除选中记录
    ''' </summary>
    Private Sub DeleteInfo(ByVal sender As Object, ByVal e As EventArgs)
        If dgvInfo.CurrentRow Is Nothing Then Return
        DB.ExecuteNonQuery("delete from T_Staff where ID=@p1", CType(dgvInfo.CurrentRow.DataBoundItem, DataRowView)("ID"))
        QueryInfo()
    End Sub

    ''' <summary>
    ''' 保存: 新增插入, 修改更新
    ''' </summary>
    Private Sub SaveInfo(ByVal sender As Object, ByVal e As EventArgs)
        SaveRow("T_Staff", strCols, InputValues(Fields()), "ID", If(blnState, Nothing, CObj(CInt(strID))))
        pnlInfo.Enabled = False
        QueryInfo()
    End Sub

#End Region
End Class
