' Shows attendance records joined with student name, grade and class, filtered by a date range and
' by grade, class or name. The three radio handlers decide which filter input is enabled, and
' changes to the combos, the name box or either date picker re-run QueryInfo. QueryInfo rebuilds
' dtZqInfo and rebinds the grid to it. On load the grade and class lists are filled before the
' first query runs. The copy handler writes the grid's visible columns into an HTML table string
' and passes it to Excel.
Imports System.Web.HttpUtility
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Partial Public Class FrmKQJL
    Dim dtZqInfo As DataTable       '保存查询到的全部记录

    Dim strField As String       '当前查询的字段


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Acts only when this button becomes checked and leaves exactly one filter input enabled. It
    ''' does not re-query on its own.
    ''' </summary>
    Private Sub rdbBJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rdbBJ.Checked Then
            cboBJ.Enabled = True
            cboNJ.Enabled = False

            txtXM.Enabled = False
        End If
    End Sub

    Private Sub rdbNJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rdbNJ.Checked Then
            cboBJ.Enabled = False
            cboNJ.Enabled = True

            txtXM.Enabled = False
        End If
    End Sub

    Private Sub rdbXM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If rdbXM.Checked Then
            cboBJ.Enabled = False
            cboNJ.Enabled = False

            txtXM.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Every selection change, keystroke or date pick re-runs the whole query.
    ''' </summary>
    Private Sub cboBJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QueryInfo()
    End Sub

    Private Sub cboNJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QueryInfo()
    End Sub

    Private Sub txtXM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QueryInfo()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With no rows, no table is built at all.
        If dgvInfo.Rows.Count() = 0 Then
            Return
        End If

        Dim stb As StringBuilder = New StringBuilder()
        stb.Append("<table border=1 cellspacing=0 bordercolorlight=black bordercolordark=black>")

        stb.Append("<tr style=""background-color:#999999;color:#FFFFFF;font-weight:bold;"">")
        ' The header and body loops use the same visibility test, so each cell sits under its own
        ' header.
        For i As Integer = 0 To dgvInfo.ColumnCount - 1
            If dgvInfo.Columns(i).Visible = True Then
                stb.Append("<td>" & Encode(dgvInfo.Columns(i).HeaderText) & "</td>")
            End If
        Next
        stb.Append("</tr>")

        For j As Integer = 0 To dgvInfo.RowCount - 1
            stb.Append("<tr>")

            For k As Integer = 0 To dgvInfo.ColumnCount - 1
                If dgvInfo.Columns(k).Visible = True Then
                    stb.Append("<td>" & Encode(dgvInfo.Item(k, j).Value) & "</td>")
                End If
            Next

            stb.Append("</tr>")
        Next

        stb.Append("</table>")

        Excel(stb.ToString())
    End Sub

    Private Sub dtpBegin_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QueryInfo()
    End Sub

    Private Sub dtpEnd_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QueryInfo()
    End Sub

    Private Sub FrmKQJL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The combos are filled first so that the first QueryInfo sees populated selections.
        FillNJBJ(cboNJ, cboBJ)
        QueryInfo()
    End Sub

    ''' <summary>
    ''' Attendance of the chosen class, grade or name within the dates.
    ''' </summary>
    Private Sub QueryInfo()
        ' values starts as Nothing and is passed after the SQL string is built. QueryWhere
        ' therefore runs first, and any values it sets are seen by GetDataTable.
        Dim values() As Object = Nothing
        dtZqInfo = DB.GetDataTable("select y.Std_Name as 姓名, y.Std_Grade as 年级, y.Std_Class as 班级, k.Att_Date as 日期, k.Att_Type as 考勤 from T_Std_Attendance k join T_Student y on y.PersonID=k.PersonID" &
            QueryWhere("k.Att_Date", dtpBegin, dtpEnd, rdbNJ, cboNJ, rdbBJ, cboBJ, txtXM, values) & " order by k.Att_Date, y.Std_Name", values)
        ' Each query swaps in a new table rather than updating the old one.
        dgvInfo.DataSource = dtZqInfo
    End Sub
End Class
