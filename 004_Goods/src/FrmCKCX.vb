Imports Utils.Utility

Partial Public Class FrmCKCX

    ''' <summary>
    ''' Created in FrmCKCX_Load, so the search handlers can only run after the form has loaded.
    ''' </summary>
    Dim db As Database
    Dim dvInfo As DataView
    Dim dtDW As DataTable
    Dim dtLB As DataTable
    Dim rep As gregn6Lib.GridppReport

    Dim dtPrint As DataTable
    Dim strSQLKC As String
    Dim strKCTJ As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reruns the toolbar search. It passes Nothing for both arguments, so tsbFind_Click must not
    ''' read sender or e.
    ''' </summary>
    Private Sub RunFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tsbFind_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmCKCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New Database
        ' Fills cboKF and cboLB, and tsbFind_Click later reads cboKF.SelectedValue as the
        ' warehouse filter.
        InitCombox(cboKF, cboLB)
    End Sub

    ''' <summary>
    ''' 查询：按日期或凭证号查出库凭证及其明细
    ''' </summary>
    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the first row's Nian and Yue are used, so getBillInfo must return at least one row
        ' or the indexing below throws.
        Dim dt As DataTable = getBillInfo()
        ' The voucher number from tbBegin is sent only when rdbPZH is checked, while the date
        ' range from dtpBegin and dtpEnd is passed either way.
        Dim pzh As String = If(rdbPZH.Checked, tbBegin.Text, "")
        dgvMX.DataSource = db.ExecuteDataTable("SelectShangPinOutMain", dt.Rows(0)("Nian").ToString, dt.Rows(0)("Yue").ToString, cboKF.SelectedValue, dtpBegin.Value, dtpEnd.Value, pzh)
        ' The detail query gets only year, month and warehouse, not the dates or voucher number,
        ' so it can hold rows for vouchers absent from dgvMX.
        dvInfo = db.ExecuteDataTable("SelectShangPinOutInfo", dt.Rows(0)("Nian").ToString, dt.Rows(0)("Yue").ToString, cboKF.SelectedValue).DefaultView
        dgvInfo.DataSource = dvInfo
    End Sub
End Class
