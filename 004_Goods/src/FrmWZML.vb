' Keeps the WZML goods catalogue in one in-memory table, which the main grid shows through the
' table's default view. Deleting, pasting and grid edits change only that table until saving
' rewrites the database table from it. A second grid holds copied rows as a clipboard, and pasting
' adds them back under new codes. The context-menu items call the toolbar handlers.
Imports ZalneVio.Utils.Accessors
Imports ZalneVio.Utils.Inside.Settings

Partial Public Class FrmWZML
    Private db As Database '数据操作对象
    ''' <summary>
    ''' Bound to the grid, so the name filter narrows what is shown without changing the table.
    ''' </summary>
    Private dvInfo As DataView
    Private dtInfo As DataTable
    Private dtLB As DataTable
    Private dtDW As DataTable
    Private isLoaded As Boolean     '标识模块是否已加载
    Private currentCode As String       '标识当前物品编号
    Private codePrefix As String    '标识物品编号前两位代码
    Private codeSuffix As String   '标识物品编号后三位编号
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub tsmDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmDel.Click
        cboLB_C.Visible = False
        ' The selected rows leave the table (the current cell is let go first, so that none stays
        ' on a deleted row); 保存 then writes the catalogue without them.
        Dim rows = dgvInfo.SelectedRows.Cast(Of DataGridViewRow).Where(Function(r) r.DataBoundItem IsNot Nothing).Select(Function(r) CType(r.DataBoundItem, DataRowView).Row).ToList
        dgvInfo.CurrentCell = Nothing
        For Each dr In rows
            dr.Delete()
        Next
    End Sub

    Private Sub tsmSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSave.Click
        tsbSave_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCopy.Click
        tsbCopy_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmAll.Click
        SelectAllRows(Nothing, Nothing)
    End Sub

    Private Sub tsmZT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmZT.Click
        tsbPaste_Click(Nothing, Nothing)
    End Sub

    Private Sub tstName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tstName.KeyUp
        ' Every key in the name box, not only Enter, runs the search, once the box holds the key's
        ' character.
        tsbFind_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmWZML_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        db = New Database
        dtInfo = db.GetDataTable("select BM, MC, GG, DW, LB from WZML order by BM")
        dvInfo = dtInfo.DefaultView
        dgvInfo.DataSource = dvInfo
        ' An empty table with the same columns, so pasting before any copy adds nothing.
        dgvTemp.DataSource = dtInfo.Clone
    End Sub

    '保存：以表格内容重写物资目录
    Private Sub tsbSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbSave.Click
        ' Commits an open cell edit so that it reaches the table before the rows are read.
        dgvInfo.EndEdit()
        Dim sql As String = "delete from WZML;"
        Dim values As New List(Of Object)
        ' Deleted rows are left out. Parameter numbers run across the whole batch: with five
        ' columns, row one uses @p1 to @p5 and row two uses @p6 to @p10. The insert names no
        ' columns, so the order BM, MC, GG, DW, LB must match the table's column order.
        For Each dr As DataRow In dtInfo.Select()
            sql &= "insert into WZML values(" & String.Join(",", dr.ItemArray.Select(Function(v, i) "@p" & (values.Count + i + 1))) & ");"
            values.AddRange(Array.ConvertAll(dr.ItemArray, Function(v) v.ToString))
        Next
        db.ExecuteNonQuery(sql, values.ToArray)
        dtInfo.AcceptChanges()
    End Sub

    '复制所选行到暂存表
    Private Sub tsbCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbCopy.Click
        ' Each copy replaces the earlier clipboard rather than adding to it.
        Dim dt As DataTable = dtInfo.Clone
        For Each row As DataGridViewRow In dgvInfo.SelectedRows
            If row.DataBoundItem IsNot Nothing Then dt.ImportRow(CType(row.DataBoundItem, DataRowView).Row)
        Next
        dgvTemp.DataSource = dt
    End Sub

    Private Sub SelectAllRows(ByVal sender As Object, ByVal e As EventArgs)
        dgvInfo.SelectAll()
    End Sub

    '粘贴：暂存的行作为新物资加入，编号为同类前两位加最大序号加一
    Private Sub tsbPaste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbPaste.Click
        For Each dr As DataRow In CType(dgvTemp.DataSource, DataTable).Rows
            ' BM needs at least two characters.
            codePrefix = dr("BM").ToString.Substring(0, 2)
            ' For prefix 01 with maximum 01007, Mid gives 007, plus one is 8, and the format gives
            ' 008. With no match the result is 001.
            codeSuffix = Format(Val(Mid(dtInfo.Compute("max(BM)", "BM like '" & codePrefix & "%'").ToString, 3)) + 1, "000")
            currentCode = codePrefix & codeSuffix
            Dim drNew As DataRow = dtInfo.NewRow
            drNew.ItemArray = dr.ItemArray
            drNew("BM") = currentCode
            ' Later pasted rows with the same prefix then count from this one, so they get
            ' consecutive numbers.
            dtInfo.Rows.Add(drNew)
        Next
    End Sub

    '按名称查找
    Private Sub tsbFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbFind.Click
        ' Doubled quotes keep an apostrophe in the name from ending the filter string.
        dvInfo.RowFilter = "MC like '%" & tstName.Text.Replace("'", "''") & "%'"
    End Sub
End Class
