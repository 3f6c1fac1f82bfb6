''' <summary>
''' Lets the user pick a unit name from the CKDW table and hands it back through the shared strQYDW.
''' Clicking a grid row copies its DWMC into txtQYDW. OK stores that text and detaches
''' FrmCXDW_FormClosed, the handler that blanks strQYDW, before the form closes.
''' </summary>
Public Class FrmCXDW
    ''' <summary>
    ''' Shared, so the value outlives the dialog instance. An empty string here means the dialog was
    ''' cancelled.
    ''' </summary>
    Public Shared strQYDW As String
    Public Shared strLY As String
    Dim db As Database
    Dim dvInfo As DataView

    '在窗体关闭时将变量赋值为空，表示取消
    Private Sub FrmCXDW_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strQYDW = ""
    End Sub

    Private Sub FrmCXDW_FormClosing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub FrmCXDW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New Database
        dvInfo = db.GetDataTable("select DWMC from CKDW order by DWMC").DefaultView
        dgvName.DataSource = dvInfo
    End Sub

    Private Sub dgvName_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvName.CellClick
        ' A negative RowIndex means the header row, so that click is ignored.
        If e.RowIndex >= 0 Then txtQYDW.Text = dgvName.Rows(e.RowIndex).Cells("DWMC").Value.ToString
    End Sub

    '确定：记下所选单位，以 OK 结束对话框（从菜单打开时关闭窗体）；此时的关闭不是取消，不清空所选单位
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        strQYDW = txtQYDW.Text
        RemoveHandler Me.FormClosed, AddressOf FrmCXDW_FormClosed
        Me.DialogResult = DialogResult.OK
        ' Setting DialogResult closes a modal dialog by itself, so only a modeless form needs this
        ' explicit Close.
        If Not Me.Modal Then Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
