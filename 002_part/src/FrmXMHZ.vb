' Summarizes student fees per area for an enrollment window. btnFind_Click first fetches the
' distinct areas of non-deleted students in the date range, either every area in the user's scope
' or only the chosen park. It then builds sumTable with one row per area and fills the total, paid
' and unpaid amounts using two sum queries per area. The result is bound to dgvInfo for printing
' or Excel export.
Imports System.Data.SqlClient
Imports Utils

Public Class FrmXMHZ

    Private dt As DataTable
    Private sumTable As DataTable
    Private myExcel As New Utils.DgvToExcel
    Dim classid As String

    Private Sub FrmXMHZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults the search window to the 30 days ending today.
        dtpBegin.Value = Date.Today.AddDays(-30).ToString("yyyy-MM-dd")
        dtpEnd.Value = Date.Today.ToString("yyyy-MM-dd")
        Call Utility.fill_Park(cboPark, Utility.Ds)
    End Sub


    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        myExcel.DgvToExcel(dgvInfo)
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click

        Dim Sql, strSum, strYJ As String
        Dim dirName As String
        Dim dirValue As String
        Dim drv, dr, drMx As DataRow


        ' dirName holds a SQL condition and dirValue its @p1 value: a "园长" user is filtered by
        ' OwnerID directly, while other users see the areas mapped to their branch.
        If Utility.GetUserType = "园长" Then
            dirName = "OwnerID =@p1"
            dirValue = Utility.OwnerID
        Else
            dirName = "area in(select area from T_Branch_Area where BranchID=@p1)"
            dirValue = Utility.BranchID
        End If
        If cboPark.Text = "全部" Then
            Sql = "select distinct area from T_Student where Std_IsDel=0" & _
                " and T_Student.ClassYear between '" & dtpBegin.Value.ToLongDateString & "' and '" & _
                dtpEnd.Value.ToLongDateString & "' and " & dirName
        Else
            ' With a specific park chosen, that area condition alone filters the rows.
            Sql = "select distinct area from T_Student where Std_IsDel=0" & _
                " and T_Student.ClassYear between '" & dtpBegin.Value.ToLongDateString & "' and '" & _
                dtpEnd.Value.ToLongDateString & "' and area ='" & Replace(cboPark.Text, "'", "''") & "'"

        End If
        Utility.sStr = "你确定要查询吗?"
        If MessageBox.Show(Utility.sStr, Utility.caption, MessageBoxButtons.OKCancel) = DialogResult.Cancel Then
            Exit Sub
        Else
            ' dirValue is passed as the parameter value for the query.
            dt = [Select](Sql, dirValue)

            ' All four columns are strings because the amounts are stored already formatted as
            ' currency text.
            sumTable = New DataTable
            With sumTable

                .Columns.Add(New DataColumn("区域名称", GetType(String)))
                .Columns.Add(New DataColumn("总金额", GetType(String)))
                .Columns.Add(New DataColumn("已缴金额", GetType(String)))
                .Columns.Add(New DataColumn("未缴金额", GetType(String)))

            End With

        End If

        ' If no area matches, the grid shows the empty table.
        If dt.Rows.Count > 0 Then
            ' Each area starts with zero amounts, and its sums are filled in by the next loop.
            For Each drv In dt.Rows

                dirName = drv("area").ToString
                dr = sumTable.NewRow
                dr(0) = dirName
                dr(1) = 0
                dr(2) = 0
                dr(3) = 0

                sumTable.Rows.Add(dr)


            Next

            For j = 0 To sumTable.Rows.Count - 1

                dirName = sumTable.Rows(j)(0)

                Sql = "select sum(Std_FeeItemTotal) from T_Student where Std_IsDel=0 and area ='" & Replace(dirName, "'", "''") & _
                                "' and T_Student.ClassYear between '" & dtpBegin.Value.ToLongDateString & "' and '" & _
                                dtpEnd.Value.ToLongDateString & "'"

                ' SUM yields NULL when no student matches, which ToString turns into "", hence the
                ' "0" substitution before formatting.
                strSum = [Select](Sql).Rows(0)(0).ToString

                Sql = "select sum(Std_FeeItemTotalYJ) from T_Student where Std_IsDel=0 and area ='" & Replace(dirName, "'", "''") & _
                                "' and T_Student.ClassYear between '" & dtpBegin.Value.ToLongDateString & "' and '" & _
                                dtpEnd.Value.ToLongDateString & "'"

                strYJ = [Select](Sql).Rows(0)(0).ToString

                If strSum = "" Then strSum = "0"
                sumTable.Rows(j)(1) = FormatCurrency(strSum, 2)
                If strYJ = "" Then strYJ = "0"
                sumTable.Rows(j)(2) = FormatCurrency(strYJ, 2)

                ' Unpaid is the total minus the paid amount, e.g. 1200 and 800 give 400, formatted
                ' with two decimals in the current culture's currency style.
                sumTable.Rows(j)(3) = FormatCurrency(CDec(strSum) - CDec(strYJ), 2)
            Next

        End If
        ' A new sumTable is built on each confirmed search, so the grid never mixes results from
        ' different searches.
        dgvInfo.DataSource = sumTable


    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The print title is the park text followed by "园区学费", e.g. "全部园区学费".
        PrintDataGridView(dgvInfo, cboPark.Text & "园区学费")
    End Sub

    ''' <summary>Runs the query; a form member, as Control.Select hides a module function of that name.</summary>
    Private Overloads Function [Select](ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' The values are forwarded to CreateDataTable together with the SQL; calls that pass only
        ' the SQL forward an empty array.
        Return CreateDataTable(sql, values)
    End Function

End Class
