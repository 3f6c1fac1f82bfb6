Imports System.Data
Imports System.Windows.Forms

Public Class FrmCZRZ
    ''' <summary>
    ''' Created in the Load handler; every query and delete goes through it, so the button handlers
    ''' rely on Load having run first.
    ''' </summary>
    Dim DB As Database
    ''' <summary>
    ''' Holds the latest result of ShowMe, which is bound to the grid; each search replaces it.
    ''' </summary>
    Dim DT As DataTable

    ''' <summary>
    ''' Closes only this viewer; the application keeps running.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes Nothing for both arguments, so ShowMe and the other routines called this way must not
    ''' read sender or e.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ShowMe(Nothing, Nothing)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        CopyInfo(Nothing, Nothing)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ClearInfo(Nothing, Nothing)
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        DeleteInfo(Nothing, Nothing)
    End Sub

    Private Sub FrmCZRZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DB = New Database
        For Each dr As DataRow In DB.GetDataTable("select distinct MK from T_Log order by MK").Rows
            cboMK.Items.Add(dr("MK"))
        Next
        ' The first module is selected so a search has a module to filter on; if T_Log has no
        ' rows, the combo stays blank and ShowMe filters on empty text.
        If cboMK.Items.Count > 0 Then cboMK.SelectedIndex = 0
    End Sub

    '按模块和日期查询日志
    Private Sub ShowMe(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The start date is cut to midnight, and the end date plus one day, cut to midnight, gives
        ' an exclusive bound: an end of 3 May 15:20 becomes < 4 May 00:00, which covers the whole
        ' end day.
        DT = DB.GetDataTable("select LogID as 编号, MK as 模块, CZNR as 操作内容, CZSJ as 操作时间 from T_Log where MK = @p1" & _
            " and CZSJ >= @p2 and CZSJ < @p3 order by CZSJ", cboMK.Text, dtpBegin.Value.Date, dtpEnd.Value.AddDays(1).Date)
        dgvInfo.DataSource = DT
    End Sub

    Private Sub CopyInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Returns Nothing when no cells are selected, so nothing is copied.
        Dim d = dgvInfo.GetClipboardContent()
        If d IsNot Nothing Then Clipboard.SetDataObject(d)
    End Sub

    '清空日志
    Private Sub ClearInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Removes rows of every module and date, not just the shown ones; ShowMe then re-queries
        ' so the grid reflects it.
        DB.ExecuteNonQuery("delete from T_Log")
        ShowMe(Nothing, Nothing)
    End Sub

    Private Sub DeleteInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each r As DataGridViewRow In dgvInfo.SelectedRows
            ' Reads the ID through the 编号 alias set in ShowMe, and runs one delete per row in
            ' SelectedRows.
            DB.ExecuteNonQuery("delete from T_Log where LogID = @p1", r.Cells("编号").Value)
        Next
        ShowMe(Nothing, Nothing)
    End Sub
End Class
