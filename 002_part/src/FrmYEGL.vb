' Lists the pupils in T_Student that are not marked deleted, filtered by a fragment of name or
' number, and edits them two ways: through an input area or directly in the grid. Toolbar and menu
' handlers only forward to private routines, and most routines end by calling QueryInfo, which
' rebuilds dtInfo and the grid's view from the database. EditInfo, CopyInfo and SaveInfo share
' editId: it holds the number of the pupil loaded into the input area and is empty when that area
' describes a new pupil. Inputs() and FIELDS are paired by position, so both must change together.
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
    ''' Opening the list on any click lets one click show the choices instead of needing the arrow.
    ''' </summary>
    Private Sub cboZT_C_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboZT_C.MouseClick
        '解决下拉菜单冒泡问题
        cboZT_C.DroppedDown = True
    End Sub

    ''' <summary>
    ''' These in-grid pickers hide themselves as soon as a value is chosen.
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

    Private Sub dtpRYRQ_C_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRYRQ_C.CloseUp
        dtpRYRQ_C.Visible = False
    End Sub

    Private Sub cboRYXS_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRYXS_C.SelectedIndexChanged
        cboRYXS_C.Visible = False
    End Sub

    ''' <summary>
    ''' The toolbar and the form button both save the input area.
    ''' </summary>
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
    ''' Unlike tsbSave, the menu item saves rows changed in the grid, not the input area.
    ''' </summary>
    Private Sub tsmSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSave.Click
        '保存
        SaveRecord(Nothing, Nothing)
    End Sub

    Private Sub HideLY(ByVal sender As System.Object, ByVal e As System.EventArgs)
        grbLY.Visible = False
    End Sub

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
        frm.ShowDialog()
    End Sub

    '下卡指纹考勤
    Private Sub tsbDownCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDownCard.Click
        Dim frm As New FrmDownCardInfo()
        frm.ShowDialog()
    End Sub

    Private Sub TempCellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        SelectTemp(Nothing, Nothing)
    End Sub

#Region "幼儿信息"

    '列表的列(字段 AS 标题); the first is the pupil's number
    Const LIST As String = "PersonID AS 学号,Std_Name AS 姓名,Std_Sex AS 性别,Std_Nation AS 民族,Std_Grade AS 年级,Std_Class AS 班级,Std_State AS 状态"
    '编辑区的字段, in the order of Inputs()
    Const FIELDS As String = "PersonID,Std_Name,Std_Sex,Std_Birth,Std_Nation,Std_NativePlace,Std_HomeAddress,Std_FatherName,Std_FatherTel," & _
        "Std_MotherName,Std_MotherTel,ClassYear,area,Std_Grade,Std_Class,Std_State"

    ''' <summary>
    ''' Position matters: the i-th control pairs with the i-th name in FIELDS (16 each) when values
    ''' are shown and when they are saved.
    ''' </summary>
    Private Function Inputs() As Control()
        Return New Control() {txtXH, txtXM, cboXB, dtpCSRQ, cboMZ, cboJG, txtDZ, txtFQXM, txtFQDH, txtMQXM, txtMQDH, dtpRYRQ, cboPark, cboNJ, cboBJ_add, cboZT}
    End Function

    '按姓名或学号查询
    Private Sub QueryInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The text is wrapped in % and passed as @p1, used for both columns, so "12" matches any
        ' number or name containing 12; an empty box gives "%%", which matches every pupil.
        dtInfo = CreateDataTable("select " & LIST & " from T_Student where Std_IsDel=0 and (Std_Name like @p1" & _
            " or PersonID like @p1) order by PersonID", "%" & tstName.Text & "%")
        dvInfo = dtInfo.DefaultView
        dgvInfo.DataSource = dvInfo
    End Sub

    '刷新: all pupils
    Private Sub RefreshInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tstName.Text = ""
        QueryInfo(sender, e)
    End Sub

    '把当前行的幼儿载入编辑区
    Private Sub EditInfo()
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        ' Column 0 is PersonID, as the first entry of LIST.
        editId = dgvInfo.CurrentRow.Cells(0).Value.ToString
        ' Rows(0) takes the single row stored under that number, with its values in FIELDS order.
        drCurrent = CreateDataTable("select " & FIELDS & " from T_Student where PersonID=@p1", editId).Rows(0)
        ShowValues(Inputs(), drCurrent.ItemArray)
    End Sub

    '快速复制: the current pupil's details as a new pupil
    Private Sub CopyInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EditInfo()
        ' Clearing editId and the number makes the next save a new pupil that keeps the copied
        ' details.
        editId = ""
        txtXH.Text = ""
    End Sub

    '保存编辑区: a new pupil, or the one being edited
    Private Sub SaveInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' editId starts as Nothing, which VB treats as equal to "", so a save before any edit or
        ' after a copy passes Nothing as the key.
        SaveRow("T_Student", FIELDS.Split(","c), InputValues(Inputs()), "PersonID", If(editId = "", Nothing, editId))
        ' After saving, the number in the box becomes the key, so a second save goes to the same
        ' pupil instead of adding another.
        editId = txtXH.Text
        QueryInfo(sender, e)
    End Sub

    '保存列表里改过的行
    Private Sub SaveRecord(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Keeps the field before " AS " in each LIST entry, e.g. "Std_Name AS 姓名" gives
        ' "Std_Name", matching dtInfo's column order.
        Dim cols() As String = LIST.Split(","c).Select(Function(f) f.Split(" "c)(0)).ToArray
        ' Commits the cell still being typed in, so its row counts as Modified.
        dgvInfo.EndEdit()
        For Each dr As DataRow In dtInfo.Rows
            ' The original PersonID is the key, so a row whose number was changed in the grid
            ' still finds its stored record.
            If dr.RowState = DataRowState.Modified Then SaveRow("T_Student", cols, dr.ItemArray, "PersonID", dr(0, DataRowVersion.Original))
        Next
        ' Marks the rows unchanged so the next call does not save them again.
        dtInfo.AcceptChanges()
    End Sub

    '删除当前行的幼儿(标为已删除)
    Private Sub DeleteInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        ' Only the flag is set; QueryInfo leaves the pupil out because it reads Std_IsDel=0.
        DB.ExecuteNonQuery("update T_Student set Std_IsDel=1 where PersonID=@p1", dgvInfo.CurrentRow.Cells(0).Value)
        QueryInfo(sender, e)
    End Sub

    '把 dgvTemp 选中的值填入列表的当前单元格
    Private Sub SelectTemp(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both a chosen value and a target cell are needed.
        If dgvTemp.CurrentRow Is Nothing OrElse dgvInfo.CurrentCell Is Nothing Then Exit Sub
        dgvInfo.CurrentCell.Value = dgvTemp.CurrentRow.Cells(0).Value
        dgvTemp.Visible = False
    End Sub

    Private Sub DoClose(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

#End Region

End Class
