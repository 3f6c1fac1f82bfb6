Imports CCWin

Partial Public Class FrmSPRKCX
    Private db As Database                    '数据访问层
    Private dvInfo As DataView
    Private dtInfo, dtDetail As DataTable
    Private fieldName1 As String             '字段名1
    Private report As gregn6Lib.GridppReport  '报表对象
    Private reportData As DataTable                '报表数据源
    Private selectedUnit, selectedStore As String    '所选单位、仓库

    Private Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close() '关闭窗体
    End Sub

    '查询
    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        ' QueryData receives Nothing for both sender and event arguments here, so it cannot tell
        ' which control started the query.
        QueryData(Nothing, Nothing)
    End Sub

    Private Sub FrmSPRKCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The database object is created on load, before any query, because QueryData uses it for
        ' both header and detail lookups.
        db = New Database
        InitCombox(cboKF, cboLB)
    End Sub

    ''' <summary>
    ''' 查询商品入库凭证及明细，合计进价金额
    ''' </summary>
    Private Sub QueryData(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The voucher-number filter is passed only when rdbPZH is checked; otherwise an empty
        ' string goes to both procedures.
        Dim pzh As String = If(rdbPZH.Checked, txtBegin.Text, "")
        dtInfo = db.ExecuteDataTable("SelectShangPinInMain", cboKF.SelectedValue, dtpBegin.Value, dtpEnd.Value, pzh)
        ' The detail query takes the same store, date range and voucher arguments as the header
        ' query, so both grids cover the same vouchers.
        dtDetail = db.ExecuteDataTable("SelectShangPinInInfo", cboKF.SelectedValue, dtpBegin.Value, dtpEnd.Value, pzh)
        ' Header rows go to dgvMX and detail rows to dgvInfo.
        dgvMX.DataSource = dtInfo
        dgvInfo.DataSource = dtDetail
        ' The total sums JJJE over all detail rows because the filter is empty; rows of 12.5 and 7
        ' show "总金额：19.50".
        tslZJE.Text = "总金额：" & Format(Val(dtDetail.Compute("sum(JJJE)", "").ToString), "0.00")
    End Sub
End Class
