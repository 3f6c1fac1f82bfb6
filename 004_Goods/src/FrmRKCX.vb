Imports Utils
Imports gregn6Lib


Public Class FrmRKCX
#Region "变量定义"
    ''' <summary>
    ''' Created in the Load handler, so every query runs after the form has loaded.
    ''' </summary>
    Dim db As Database
    Dim dvInfo As DataView
    Dim dtInfo As DataTable
    Dim dtDetail As DataTable
    Dim report As gregn6Lib.GridppReport
    Dim dtPrint As DataTable
    Dim strQuery As String
    Dim strCondition As String


#End Region

    ''' <summary>
    ''' The handler signature lets any Click event share this close action.
    ''' </summary>
    Private Sub CloseForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub FindInfo(ByVal sender As Object, ByVal e As EventArgs)
        ' QueryInfo receives Nothing for both arguments, so it must not read sender or e.
        QueryInfo(Nothing, Nothing)
    End Sub

    Private Sub FrmRKCX_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        db = New Database
        InitCombox(cboKF, cboLB)
    End Sub

    ''' <summary>
    ''' 查询入库凭证及明细，合计进价金额、零售金额和进销差价
    ''' </summary>
    Private Sub QueryInfo(ByVal sender As Object, ByVal e As EventArgs)
        ' Unless the voucher-number option is checked, the typed text is ignored and an empty
        ' value goes to both queries as the filter.
        Dim pzh As String = If(rdbPZH.Checked, txtBegin.Text, "")
        ' Main and detail queries receive the same warehouse, date range and voucher arguments, so
        ' both grids reflect one filter.
        dtInfo = db.ExecuteDataTable("SelectShangPinInMain", cboKF.SelectedValue, dtpBegin.Value, dtpEnd.Value, pzh)
        dtDetail = db.ExecuteDataTable("SelectShangPinInInfo", cboKF.SelectedValue, dtpBegin.Value, dtpEnd.Value, pzh)
        dgvMX.DataSource = dtInfo
        dgvInfo.DataSource = dtDetail
        ' Totals come from the detail table only; an empty table sums to DBNull, which Val turns
        ' into 0.
        Dim jj As Double = Val(dtDetail.Compute("sum(JJJE)", "").ToString)
        Dim ls As Double = Val(dtDetail.Compute("sum(SJJE)", "").ToString)
        tslJJ.Text = "进价金额：" & Format(jj, "0.00")
        tslLS.Text = "零售金额：" & Format(ls, "0.00")
        ' Retail minus purchase total, e.g. 120 and 100 show as 20.00.
        tslJX.Text = "进销差价：" & Format(ls - jj, "0.00")
    End Sub
End Class
