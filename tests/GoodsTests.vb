Imports System.Reflection

''' <summary>Goods forms (004): issue and receipt queries, entry forms, catalogue.</summary>
Public Class GoodsTests

    ''' <summary>Store kf with two issue vouchers of this period: kf & "A" today, kf & "B" in ten days.</summary>
    Private Shared Sub SeedIssues(ByVal kf As String)
        ' Adds a store plus two vouchers in the current year and month: kf & "A" is dated now,
        ' goes to 小一班 and has two lines; kf & "B" is ten days on, goes to 厨房 and has one line.
        ' Each test passes its own kf so rows don't collide.
        TestDb.Exec($"insert into KFSZ values('{kf}','库{kf}','K{kf}','1');
            insert into SPCKMain(Nian,Yue,KFDM,PZH,RQ,CKDW) values
              (extract(year from now()), extract(month from now()), '{kf}', '{kf}A', now(), '小一班'),
              (extract(year from now()), extract(month from now()), '{kf}', '{kf}B', now() + interval '10 day', '厨房');
            insert into SPCKInfo values ('{kf}A','大米','10kg','袋',2,50), ('{kf}A','面粉','5kg','袋',1,30), ('{kf}B','毛巾','','条',10,5);")
    End Sub

    Private Shared Function OpenIssueQuery(ByVal kf As String) As Goods.FrmSPCKCX
        Dim f = TestDb.Show(New Goods.FrmSPCKCX)
        ' The store is chosen by its code through SelectedValue.
        f.cboKF.SelectedValue = kf
        Return f
    End Function

    Private Shared Function Col(ByVal dgv As DataGridView, ByVal name As String) As String()
        ' Skips the grid's new-row placeholder, whose cells are Nothing. Order is kept, so the
        ' assertions also check row order.
        Return dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(name).Value.ToString).ToArray
    End Function

    Private Shared Sub Raise(ByVal ctl As Control, ByVal evt As String, ByVal args As EventArgs)
        ' Calls the control's protected On<evt> method so an event can be raised without user
        ' input.
        ctl.GetType.GetMethod("On" & evt, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {args})
    End Sub

    <Fact>
    Public Sub IssueQueryByDateRange()
        SeedIssues("Q1")
        Dim f = OpenIssueQuery("Q1")
        f.dtpBegin.Value = Today
        f.dtpEnd.Value = Today
        f.tsbBegin.PerformClick()
        ' Only voucher A is dated today.
        Assert.Equal({"Q1A"}, Col(f.dgvMX, "PZH"))
        ' The detail grid holds the two lines of the current voucher.
        Assert.Equal({"Q1A", "Q1A"}, Col(f.dgvInfo, "PZH"))
        f.Close()
    End Sub

    <Fact>
    Public Sub IssueQueryByVoucherNumber()
        SeedIssues("Q2")
        Dim f = OpenIssueQuery("Q2")
        f.rdbPZH.Checked = True
        ' Searching by voucher number disables the date pickers.
        Assert.False(f.dtpBegin.Enabled)
        f.txtBegin.Text = "Q2B"
        f.tsbBegin.PerformClick()
        Assert.Equal({"Q2B"}, Col(f.dgvMX, "PZH"))
        Assert.Equal({"毛巾"}, Col(f.dgvInfo, "MC"))
        f.Close()
    End Sub

    <Fact>
    Public Sub IssueQueryRefusesBeginAfterEnd()
        SeedIssues("Q3")
        Dim f = OpenIssueQuery("Q3")
        f.dtpBegin.Value = Today.AddDays(1)
        f.dtpEnd.Value = Today
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        f.tsbBegin.PerformClick()
        Assert.Contains("查询的起始日期不能大于终止日期，请重新输入。", boxes.Single)
        ' The refused search leaves the voucher grid unbound.
        Assert.Null(f.dgvMX.DataSource)
        f.Close()
    End Sub

    <Fact>
    Public Sub IssueDetailFollowsSelectedVoucher()
        SeedIssues("Q4")
        Dim f = OpenIssueQuery("Q4")
        f.dtpEnd.Value = Today.AddDays(20)
        f.dtpBegin.Value = Today
        f.tsbBegin.PerformClick()
        Assert.Equal({"Q4A", "Q4B"}, Col(f.dgvMX, "PZH"))
        ' Changing the current voucher row reloads the detail grid.
        f.dgvMX.CurrentCell = f.dgvMX.Rows(1).Cells(0)
        Assert.Equal({"Q4B"}, Col(f.dgvInfo, "PZH"))
        f.dgvMX.CurrentCell = f.dgvMX.Rows(0).Cells(0)
        Assert.Equal({"大米", "面粉"}, Col(f.dgvInfo, "MC"))
        f.Close()
    End Sub

    ''' <summary>Runs act and returns the records of the print preview it opens, which is closed at once.</summary>
    Private Shared Function Preview(ByVal act As Action) As DataTable
        ' The dialog handler is registered before act runs, so the preview that act opens is
        ' captured and closed. The result stays Nothing if no dialog appears.
        Dim shown As DataTable = Nothing
        TestDb.OnDialog(Sub(d)
                     shown = d.Controls.OfType(Of DataGridView).Single.DataSource
                     d.Close()
                 End Sub)
        act()
        Return shown
    End Function

    <Fact>
    Public Sub BillReprintHoldsTwoSelectedVouchers()
        SeedIssues("Q6")
        Dim f = OpenIssueQuery("Q6")
        f.dtpEnd.Value = Today.AddDays(20)
        f.tsbBegin.PerformClick()
        ' A second grid row of voucher Q6A adds no lines.
        Dim mx As DataTable = f.dgvMX.DataSource
        ' Duplicates the first row of the bound table, so voucher Q6A appears twice in the
        ' selection.
        mx.ImportRow(mx.Rows(0))
        f.dgvMX.SelectAll()
        Dim bill = Preview(Sub() f.补打单据ToolStripMenuItem.PerformClick())
        ' Each voucher gives its lines plus one row with null mc: Q6A has 2 + 1 and Q6B has 1 + 1,
        ' which is 5 rows. The duplicated grid row contributes nothing.
        Assert.Equal({"Q6A", "Q6A", "Q6A", "Q6B", "Q6B"}, bill.Rows.Cast(Of DataRow).Select(Function(r) r("pzh").ToString).OrderBy(Function(x) x))
        Assert.Equal(2, bill.Select("mc is null").Length)
        ' SPMC is the store name 库Q6 followed by 领料单.
        Assert.All(bill.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("库Q6领料单", r("SPMC")))
        f.Close()
    End Sub

    <Fact>
    Public Sub ShowDetailPreviewsSelectedVoucher()
        SeedIssues("Q7")
        Dim f = OpenIssueQuery("Q7")
        f.tsbBegin.PerformClick()
        Dim bill = Preview(Sub() f.显示明细ToolStripMenuItem.PerformClick())
        ' With the default dates only Q7A is found; its two lines plus one null-mc row give three
        ' rows.
        Assert.Equal({"Q7A", "Q7A", "Q7A"}, bill.Rows.Cast(Of DataRow).Select(Function(r) r("pzh").ToString))
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintTakesTheSelectedStoresLines()
        SeedIssues("Q8")
        Dim f = OpenIssueQuery("Q8")
        ' Printing without any search still takes all three lines of the chosen store.
        Dim bill = Preview(Sub() f.tsbPrint.PerformClick())
        Assert.Equal({"大米", "面粉", "毛巾"}, bill.Rows.Cast(Of DataRow).Select(Function(r) r("mc").ToString))
        f.Close()
    End Sub

    <Fact>
    Public Sub ExportWritesTheVouchersToExcel()
        SeedIssues("Q9")
        Dim f = OpenIssueQuery("Q9")
        f.tsbBegin.PerformClick()
        ' Going back one second singles out the file written by this run among older matching
        ' exports in My Documents.
        Dim since = Now.AddSeconds(-1)
        TestDb.AnswerBoxes(DialogResult.OK)
        f.tsbOut.PerformClick()
        f.Close()
        Dim file = New IO.DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)).GetFiles("商品出库查询*.xls").Single(Function(x) x.LastWriteTime >= since)
        Dim html = IO.File.ReadAllText(file.FullName)
        file.Delete()
        Assert.Contains("<td>Q9A</td><td>小一班</td>", html)
    End Sub

    <Fact>
    Public Sub IssueUnitChangedThroughUnitDialog()
        SeedIssues("Q5")
        ' on conflict do nothing lets repeated runs insert the unit without failing.
        TestDb.Exec("insert into CKDW values ('大二班') on conflict do nothing")
        Dim f = OpenIssueQuery("Q5")
        f.tsbBegin.PerformClick()
        f.dgvMX.CurrentCell = f.dgvMX.Rows(0).Cells(0)
        TestDb.OnDialog(Sub(d)
                     Dim dw = DirectCast(d, Goods.FrmCXDW)
                     ' Inside the unit dialog, the 大二班 row is made current and clicked, then OK is
                     ' pressed.
                     dw.dgvName.CurrentCell = dw.dgvName.Rows(Col(dw.dgvName, "DWMC").ToList.IndexOf("大二班")).Cells(0)
                     Raise(dw.dgvName, "CellClick", New DataGridViewCellEventArgs(0, dw.dgvName.CurrentRow.Index))
                     dw.btnOK.PerformClick()
                 End Sub)
        f.修改出库单位ToolStripMenuItem.PerformClick()
        ' With the default dates only Q5A is listed, and its unit becomes 大二班.
        Assert.Equal({"大二班"}, Col(f.dgvMX, "CKDW"))
        ' The query form is enabled again after the dialog closes.
        Assert.True(f.Enabled)
        f.tsbClose.PerformClick()
        Assert.True(f.IsDisposed)
        ' Opened on its own, the unit form keeps the choice in the shared strQYDW and closes on
        ' OK.
        Dim menuForm = TestDb.Show(New Goods.FrmCXDW)
        Raise(menuForm.dgvName, "CellClick", New DataGridViewCellEventArgs(0, Col(menuForm.dgvName, "DWMC").ToList.IndexOf("大二班")))
        menuForm.btnOK.PerformClick()
        Assert.True(menuForm.IsDisposed)
        Assert.Equal("大二班", Goods.FrmCXDW.strQYDW)
    End Sub

    <Fact>
    Public Sub OutboundQueryFinds()
        SeedIssues("C1")
        Dim f = TestDb.Show(New Goods.FrmCKCX)
        f.cboKF.SelectedValue = "C1"
        f.dtpEnd.Value = Today.AddDays(20)
        f.tsbFind.PerformClick()
        Assert.Equal({"C1A", "C1B"}, Col(f.dgvMX, "PZH"))
        ' dgvInfo is expected to hold three rows.
        Assert.Equal(3, f.dgvInfo.Rows.Count)
        f.Close()
    End Sub

    Private Shared Sub SeedReceipt(ByVal kf As String)
        ' The totals asserted below imply the last three numbers of each line are quantity,
        ' purchase price and retail price.
        TestDb.Exec($"insert into KFSZ values('{kf}','库{kf}','K{kf}','1');
            insert into SPRKMain(KFDM,PZH,RQ,GHDW) values ('{kf}','{kf}A',now(),'粮油公司'), ('{kf}','{kf}B',now(),'文具店');
            insert into SPRKInfo values ('{kf}A','大米','10kg','袋','P1',2,10,12), ('{kf}B','铅笔','','支','P2',10,1,1.5);")
    End Sub

    <Fact>
    Public Sub InboundQueryTotals()
        SeedReceipt("R1")
        Dim f = TestDb.Show(New Goods.FrmRKCX)
        f.cboKF.SelectedValue = "R1"
        f.tsbFind.PerformClick()
        Assert.Equal({"R1A", "R1B"}, Col(f.dgvMX, "PZH"))
        ' Purchase total 2×10 + 10×1 = 30. Retail total 2×12 + 10×1.5 = 39. The difference is 39 −
        ' 30 = 9.
        Assert.Equal("进价金额：30.00", f.tslJJ.Text)
        Assert.Equal("零售金额：39.00", f.tslLS.Text)
        Assert.Equal("进销差价：9.00", f.tslJX.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GoodsReceiptQueryByVoucher()
        SeedReceipt("R2")
        Dim f = TestDb.Show(New Goods.FrmSPRKCX)
        f.cboKF.SelectedValue = "R2"
        f.rdbPZH.Checked = True
        f.txtBegin.Text = "R2A"
        f.tsbFind.PerformClick()
        Assert.Equal({"R2A"}, Col(f.dgvMX, "PZH"))
        ' Voucher R2A alone: 2×10 = 20.
        Assert.Equal("总金额：20.00", f.tslZJE.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SupplierEditLoadsSelectedRow()
        TestDb.Exec("insert into GHDW values ('G01','粮油公司','LYGS','送货上门'), ('G02','文具店','WJD','')")
        Dim f = TestDb.Show(New Goods.FrmGHDW)
        f.dgvInfo.CurrentCell = f.dgvInfo.Rows(Col(f.dgvInfo, "DWDM").ToList.IndexOf("G01")).Cells(0)
        f.tsbEdit.PerformClick()
        Assert.Equal({"G01", "粮油公司", "LYGS", "送货上门"}, {f.txtID.Text, f.txtName.Text, f.txtPY.Text, f.txtBZ.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub StoreEditLoadsSelectedRow()
        TestDb.Exec("insert into KFSZ values ('S9','后勤库','HQK','2')")
        Dim f = TestDb.Show(New Goods.FrmKFSZ)
        f.dgvInfo.CurrentCell = f.dgvInfo.Rows(Col(f.dgvInfo, "KFDM").ToList.IndexOf("S9")).Cells(0)
        ' Double-clicking a row loads it into the edit fields.
        Raise(f.dgvInfo, "CellDoubleClick", New DataGridViewCellEventArgs(0, f.dgvInfo.CurrentRow.Index))
        Assert.Equal({"S9", "后勤库", "HQK"}, {f.txtID.Text, f.txtName.Text, f.txtPY.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub ReceiptEntryNewClears()
        Dim f = TestDb.Show(New Goods.FrmSPRK)
        f.txtName.Text = "旧"
        f.txtGHDW.Text = "旧单位"
        f.tsbAdd.PerformClick()
        ' Adding clears the text fields and resets the date to today.
        Assert.Equal("", f.txtName.Text & f.txtGHDW.Text)
        Assert.Equal(Today, f.dtpDate.Value)
        f.Close()
    End Sub

    Private Shared Function OpenCatalogue() As Goods.FrmWZML
        ' The rows are shared by the catalogue tests; on conflict keeps a second insert from
        ' failing.
        TestDb.Exec("insert into WZML values ('71001','铅笔','HB','支','文具'), ('71002','橡皮','','块','文具'), ('72001','胶水','','瓶','文具') on conflict do nothing")
        Return TestDb.Show(New Goods.FrmWZML)
    End Function

    <Fact>
    Public Sub CatalogueFindsByName()
        Dim f = OpenCatalogue()
        f.tstName.Text = "胶"
        f.tsbFind.PerformClick()
        Assert.Equal({"72001"}, Col(f.dgvInfo, "BM"))
        f.Close()
    End Sub

    <Fact>
    Public Sub CatalogueSelectsAllRows()
        Dim f = OpenCatalogue()
        f.tsmAll.PerformClick()
        ' Every real row is selected; the new-row placeholder is not counted.
        Assert.Equal(Col(f.dgvInfo, "BM").Length, f.dgvInfo.SelectedRows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub CataloguePastesCopiesUnderNewCodesDeletesAndSaves()
        Dim f = OpenCatalogue()
        f.dgvInfo.ClearSelection()
        For Each r As DataGridViewRow In f.dgvInfo.Rows
            ' IsNewRow is tested first because the placeholder's BM value is Nothing.
            r.Selected = Not r.IsNewRow AndAlso r.Cells("BM").Value.ToString Like "71*"
        Next
        f.tsmCopy.PerformClick()
        ' The pasted copies of 71001 and 71002 get the new codes 71003 and 71004.
        f.tsmZT.PerformClick()
        f.dgvInfo.Rows(Col(f.dgvInfo, "BM").ToList.IndexOf("71001")).Cells("MC").Value = "红铅笔"
        f.dgvInfo.ClearSelection()
        f.dgvInfo.Rows(Col(f.dgvInfo, "BM").ToList.IndexOf("72001")).Selected = True
        f.tsmDel.PerformClick()
        f.tsmSave.PerformClick()
        f.Close()
        Assert.Empty(New Database().GetDataTable("select BM from WZML where BM = '72001'").Rows)
        Dim saved = New Database().GetDataTable("select BM, MC from WZML where BM like '71%' order by BM")
        Assert.Equal({"71001", "71002", "71003", "71004"}, saved.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray)
        ' Names are sorted because the assertion does not fix which copy gets which new code.
        Assert.Equal({"橡皮", "橡皮", "红铅笔", "铅笔"}, saved.Rows.Cast(Of DataRow).Select(Function(r) r(1).ToString).OrderBy(Function(x) x).ToArray)
    End Sub
End Class
