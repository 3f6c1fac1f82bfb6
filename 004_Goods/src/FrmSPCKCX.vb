''' <summary>
''' A form for querying goods outbound vouchers that filters by cboKF plus either a voucher number
''' or a date range. It loads a main table and a line table through stored procedures, and shows the
''' lines belonging to the selected main row. Load must run first, because it creates DB, fills the
''' combos and reads _DT, and every query takes Nian, Yue and DW from row 0 of _DT. The print paths
''' build a DataTable from the selected vouchers, add an SPMC caption column to it and send it to
''' the Grid++ report for preview.
''' </summary>
Public Class FrmSPCKCX

    Private DB As Database
    Private dveiw As DataView
    Private dt As DataTable
    Private _dec As DataTable
    ''' <summary>
    ''' Holds the selected value of cboKF. ShowData and cboKF_SelectedIndexChanged write it, and
    ''' every print query passes it.
    ''' </summary>
    Private _KFdm As String
    Private _Report As gregn6Lib.GridppReport
    ''' <summary>
    ''' Filled once at load by getBillInfo. Only row 0 is read, for its year (Nian), month (Yue) and
    ''' DW values.
    ''' </summary>
    Private _DT As DataTable
    Private _PZH As String
    Private _CKDM As String

    Private Sub FrmSPCKCX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Detached before UnInitCombox so that any selection change it causes no longer runs
            ' the DeclarerSelect query. A failure here is ignored so that closing still continues.
            RemoveHandler cboKF.SelectedIndexChanged, AddressOf cboKF_SelectedIndexChanged
        Catch ex As Exception

        End Try
        UnInitCombox(cboKF, cboLB)
    End Sub

    ''' <summary>
    ''' 关闭
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 查询
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsbBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBegin.Click
        ShowData()
    End Sub

    Private _dtmain As DataTable
    ''' <summary>
    ''' Holds the lines of every voucher for the period and cboKF. ShowInfo narrows them locally
    ''' rather than querying again.
    ''' </summary>
    Private _dtinfo As DataTable
    Private _oldMain As String

    ''' <summary>
    ''' 显示数据
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowData()
        ' In voucher mode the dates are not checked but are still passed. In date mode _PZH is
        ' empty and the range must be ordered, so a begin date of the 10th with an end date of the
        ' 5th is rejected.
        If rdbPZH.Checked = True Then
            Me._PZH = txtBegin.Text
        Else
            Me._PZH = ""
            If dtpBegin.Value > dtpEnd.Value Then
                MsgBox("查询的起始日期不能大于终止日期，请重新输入。", MsgBoxStyle.Information, "提示")
                Exit Sub
            End If
        End If

        Me._KFdm = cboKF.SelectedValue.ToString
        Dim CaiLiaoLB As String = Me.cboLB.SelectedValue.ToString
        If CaiLiaoLB = "-1" Then
            CaiLiaoLB = ""
        End If
        _dtmain = DB.ExecuteDataTable("SelectShangPinOutMain", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm, dtpBegin.Value, dtpEnd.Value, _PZH)
        ' This query takes no voucher or date argument, so _dtinfo covers all vouchers of the
        ' period and cboKF.
        _dtinfo = DB.ExecuteDataTable("SelectShangPinOutInfo", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm)

        Me.dgvMX.DataSource = _dtmain
        ' The whole line table is bound first. ShowInfo then replaces it with the rows of the
        ' selected voucher, if a row is selected.
        Me.dgvInfo.DataSource = _dtinfo

        ' The row count is used as a Boolean here, so any nonzero count counts as True.
        If dgvMX.SelectedRows.Count Then
            ShowInfo(dgvMX.SelectedRows(0).Cells("PZH").Value.ToString)
        End If
    End Sub

    ''' <summary>
    ''' 根据主表凭证号显示子表明细
    ''' </summary>
    ''' <param name="pzh"></param>
    ''' <remarks></remarks>
    Private Sub ShowInfo(pzh As String)
        If dgvMX.SelectedRows.Count = 0 Then
            Return
        End If

        If _oldMain = pzh Then
            Return
        End If

        Dim dtShow As DataTable = _dtinfo
        If Not _dtinfo Is Nothing Then
            ' Single quotes are doubled for the filter expression, so voucher O'1 becomes
            ' PZH='O''1'. ToTable copies the filtered rows, so the grid gets its own snapshot,
            ' while the filter stays set on _dtinfo's DefaultView.
            _dtinfo.DefaultView.RowFilter = String.Format("PZH='{0}'", pzh.Replace("'", "''"))
            dtShow = _dtinfo.DefaultView.ToTable
        End If

        Me.dgvInfo.DataSource = dtShow
    End Sub

    ''' <summary>
    ''' 窗体加载事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmSPCKCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DB = New Database
        ' First day of the current month. On the 17th, AddDays(-16) gives the 1st, and .Date drops
        ' the time of day.
        dtpBegin.Value = Now.AddDays(-Now.Day + 1).Date
        dtpEnd.Value = Now.Date

        InitCombox(cboKF, cboLB)
        AddHandler cboKF.SelectedIndexChanged, AddressOf cboKF_SelectedIndexChanged

        initGridPPReport(_Report, IO.Path.Combine(BaseSetting.getApplicationPath, "xml\printKCCX.grf"))
        _DT = getBillInfo()
    End Sub

    ''' <summary>
    ''' 明细
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PrintBills(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Printing(False)
    End Sub

    ''' <summary>
    ''' 打印
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub tsbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrint.Click
        ' Printing stops when OpenTemplate reports failure.
        If OpenTemplate(_Report) = False Then Return

        ' Prints every voucher returned for the period and _KFdm, not only the selected rows.
        Dim PrintData As DataTable = Me.DB.ExecuteDataTable("PrintSelectShangPinOutBill", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm)
        PrintData.Columns.Add("SPMC", GetType(String))
        For i As Integer = 0 To PrintData.Rows.Count - 1
            ' Every row gets the same caption: the displayed cboKF text followed by 领料单.
            PrintData.Rows(i).Item("SPMC") = Me.cboKF.Text & "领料单"
        Next
        ' Passes DW from _DT, where Printing passes "A4" in the same position.
        DBDataToReport(_DT.Rows(0).Item("DW").ToString, PrintData, _Report)
        _Report.PrintPreview(True)
    End Sub

    Private Sub rdbPZH_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbPZH.CheckedChanged
        ' Voucher mode enables the text box and disables both date pickers, and the other mode
        ' does the reverse.
        txtBegin.Enabled = rdbPZH.Checked
        dtpBegin.Enabled = Not rdbPZH.Checked
        dtpEnd.Enabled = Not rdbPZH.Checked
    End Sub

    Private Sub cboKF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me._dec = Me.DB.ExecuteDataTable("DeclarerSelect", cboKF.SelectedValue, 3)
        Me._KFdm = cboKF.SelectedValue.ToString
        ' Removing and then re-adding the handler leaves exactly one subscription however many
        ' times this runs.
        RemoveHandler cboKF.SelectedIndexChanged, AddressOf cboKF_SelectedIndexChanged
        AddHandler cboKF.SelectedIndexChanged, AddressOf cboKF_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' 显示明细
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub tsbOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOut.Click
        PrintExcel(Me.dgvMX, Me.Text)
    End Sub

    ''' <summary>
    ''' 增加行号
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMX_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvMX.RowPostPaint
        Dim grd As DataGridView = CType(sender, DataGridView)
        ' Writes a 1-based row number into the row header, so RowIndex 0 shows "1".
        grd.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    ''' <summary>
    ''' 改变选中的行时在明细中显示明细
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMX_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvMX.SelectionChanged
        If dgvMX.SelectedRows.Count = 0 Then
            Return
        End If

        ShowInfo(dgvMX.SelectedRows(0).Cells("PZH").Value.ToString)
    End Sub

    Private Sub 修改出库单位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修改出库单位ToolStripMenuItem.Click
        ' Column 0 of the first selected main row is taken as the voucher ID that UPdateHead
        ' converts with CInt.
        Dim str As String = UPdateHead(Me.dgvMX.SelectedRows(0).Cells(0).Value.ToString)
        ' An empty result means either success or that no unit was chosen, and either way the grid
        ' is reloaded.
        If str = "" Then
            Call ShowData()
        Else
            MsgBox(str, MsgBoxStyle.Information, "修改出库单位时发生错误")
        End If
    End Sub

    Private Sub 显示明细ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 显示明细ToolStripMenuItem.Click
        ' ShowDetail ignores its arguments, so Nothing is passed.
        ShowDetail(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 显示明细：预览所选凭证的明细单
    ''' </summary>
    Private Sub ShowDetail(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Detail mode prints only the first selected voucher.
        Printing(True)
    End Sub

    ''' <summary>
    ''' 修改出库单位：在 FrmCXDW 中选定单位后写入该凭证；返回空串表示完成，否则为错误信息
    ''' </summary>
    ''' <param name="id">凭证 ID（主表第一列）</param>
    Private Function UPdateHead(ByVal id As String) As String
        Dim frm As New FrmCXDW
        frm.ShowDialog(Me)
        frm.Dispose()
        ' strQYDW is read from FrmCXDW as a shared member after the dialog closes. An empty value
        ' leaves the record unchanged and still reports success.
        If FrmCXDW.strQYDW = "" Then Return ""
        Try
            ' The values go in as parameters. Because CInt sits inside the Try, a non-numeric id
            ' comes back as an error message rather than being thrown.
            DB.ExecuteNonQuery("update SPCKMain set CKDW = @p1 where ID = @p2", FrmCXDW.strQYDW, CInt(id))
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' 明细打印
    ''' </summary>
    ''' <param name="isDetail">是否是明细</param>
    ''' <remarks></remarks>
    Private Sub Printing(ByVal isDetail As Boolean)
        If OpenTemplate(_Report) = False Then Return

        Dim printDt As DataTable = GetPrintDataTable(Me.dgvMX, isDetail)
        DBDataToReport("A4", printDt, _Report)
        ' Adds a page with left margin 0.8 and top margin 2, with the right and bottom margins at
        ' zero, before the preview.
        Dim p As gregn6Lib.Page = _Report.AddPage()

        p.LeftMargin = 0.8
        p.TopMargin = 2
        p.RightMargin = 0
        p.BottomMargin = 0
        _Report.PrintPreview(True)
    End Sub

    Private Function GetPrintDataTable(dgv As DataGridView, isDetail As Boolean) As DataTable
        Dim printDt As DataTable
        If Not isDetail Then
            Dim dt As DataTable = CType(dgv.DataSource, DataTable)

            Dim lst As New List(Of String)

            ' Column 2 holds the voucher number. Duplicates are skipped and the order of selection
            ' is kept.
            For Each dr As DataGridViewRow In dgv.SelectedRows
                Dim str As String = dr.Cells(2).Value.ToString
                If lst.Contains(str) Then Continue For

                lst.Add(str)
            Next

            Dim strPZH As String = ""
            For Each i As String In lst
                strPZH = strPZH + "'" + i + "'" + ","
            Next

            ' Drops the trailing comma, so vouchers A1 and B2 become 'A1','B2' for the query's
            ' list argument.
            strPZH = BaseSetting.Left(strPZH, Len(strPZH) - 1)

            printDt = DB.ExecuteDataTable("PrintSelectShangPinOutInMainBill", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm, strPZH)
            SetPrintDataColumn(printDt, 10)

            ' Fetches the lines for the same voucher list, to be appended below the header rows.
            Dim dt1 As DataTable = DB.ExecuteDataTable("PrintSelectShangPinOutInMainInfo", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm, strPZH)
            ' Lines are appended grouped by voucher, once for each voucher number in lst. A line
            ' belongs to a voucher when its first column equals that number.
            For i As Integer = 0 To lst.Count - 1
                For Each dr As DataRow In dt1.Rows
                    If dr.Item(0).ToString <> lst(i) Then
                        Continue For
                    End If

                    Dim drNew As DataRow = printDt.NewRow
                    ' Copying ItemArray relies on dt1's columns lining up by position with
                    ' printDt's columns.
                    drNew.ItemArray = dr.ItemArray
                    printDt.Rows.Add(drNew)
                Next
            Next
        Else
            ' Only the voucher number of the first selected row is used, for both the header query
            ' and the line query.
            printDt = DB.ExecuteDataTable("PrintSelectShangPinOutMainBill", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm, dgv.SelectedRows(0).Cells(2).Value.ToString)
            SetPrintDataColumn(printDt)

            Dim dt1 As DataTable = DB.ExecuteDataTable("PrintSelectShangPinOutMainInfo", _DT.Rows(0).Item("Nian").ToString, _DT.Rows(0).Item("Yue").ToString, _KFdm, dgv.SelectedRows(0).Cells(2).Value.ToString)
            ' Merge appends the line rows by column name, and columns that printDt lacks are added
            ' to it.
            printDt.Merge(dt1)
        End If

        ' SPMC is added after the line rows are appended, so header rows and line rows alike carry
        ' the caption.
        printDt.Columns.Add("SPMC", GetType(String))
        For i As Integer = 0 To printDt.Rows.Count - 1
            printDt.Rows(i).Item("SPMC") = Me.cboKF.Text & "领料单"
        Next
        Return printDt
    End Function

    Private Sub 补打单据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 补打单据ToolStripMenuItem.Click
        Call RePrintBill()
    End Sub

    Private Sub RePrintBill()
        ' Builds the same multi-voucher table as Printing(False), but passes DW and skips
        ' OpenTemplate and the page margins, so it uses the template as currently loaded.
        Dim printDt As DataTable = GetPrintDataTable(Me.dgvMX, False)
        DBDataToReport(Me._DT.Rows(0).Item("DW").ToString, printDt, _Report)
        _Report.PrintPreview(True)
    End Sub

End Class
