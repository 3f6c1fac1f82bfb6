' Searches student records by enrollment window and park, then lets the user drill into one
' selected row. btnFind_Click builds the list query and, after an OK/Cancel confirmation, binds
' its PersonID and area columns to dgvInfo. Because column 0 of that grid holds PersonID, the
' selection handler, the finance button and the video button all read that cell to load the
' student's profile, T_Finance rows or linked device channels. Every query goes through the form's
' own Select wrapper over CreateDataTable, and the grid can be exported to Excel.
Imports System.Data.SqlClient
Imports Utils
Imports System.Data.OleDb

Public Class FrmXMCX
    Dim dt As DataTable
    Private Sub FrmXMCX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults the search window to the 30 days ending today, so a first search needs no date
        ' entry.
        dtpBegin.Value = Date.Today.AddDays(-30).ToString("yyyy-MM-dd")
        dtpEnd.Value = Date.Today.ToString("yyyy-MM-dd")
        ' The park combo is filled from the shared data set before any search reads its text.
        Call Utility.fill_Park(cboPark, Utility.Ds)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Dim bc As DataTable
    Dim classid As String
    ''' <summary>
    ''' One exporter instance is kept for the form and reused on every Excel click.
    ''' </summary>
    Dim myExcel As New Utils.DgvToExcel

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        myExcel.DgvToExcel(dgvInfo)
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        Dim Sql As String
        Dim dirName As String
        If Utility.GetUserType = "园长" Then
            dirName = Utility.OwnerID
        Else
            dirName = Utility.BranchID
        End If
        ' "全部" widens the filter to every area that T_Branch_Area links to the current branch; any
        ' other text limits it to that one area.
        If cboPark.Text = "全部" Then
            ' ClassYear is compared inclusively between the two dates rendered as long date
            ' strings, and single quotes in embedded values are doubled so they stay inside the
            ' SQL literal.
            Sql = "select PersonID,area from T_Student where Std_IsDel=0" & _
                " and T_Student.ClassYear between '" & dtpBegin.Value.ToLongDateString & "' and '" & _
                dtpEnd.Value.ToLongDateString & "' and area in(select area from T_Branch_Area where BranchID='" & _
                Replace(Utility.BranchID, "'", "''") & "') limit 50"
        Else
            Sql = "select PersonID,area from T_Student where Std_IsDel=0" & _
                " and T_Student.ClassYear between '" & dtpBegin.Value.ToLongDateString & "' and '" & _
                dtpEnd.Value.ToLongDateString & "' and area ='" & Replace(cboPark.Text, "'", "''") & "' limit 50"
        End If
        Utility.sStr = "你确定要查询吗?"
        ' Cancel leaves the grid untouched; only OK runs the query and rebinds it.
        If MessageBox.Show(Utility.sStr, Utility.caption, MessageBoxButtons.OKCancel) = DialogResult.Cancel Then
            Exit Sub
        Else
            dgvInfo.DataSource = [Select](Sql)
        End If


    End Sub

    Private Sub dgvInfo_SelectionChanged(sender As Object, e As EventArgs) Handles dgvInfo.SelectionChanged
        ' CurrentCell is Nothing while the grid is empty or being rebound, and returning here
        ' avoids reading a row that does not exist.
        If dgvInfo.CurrentCell Is Nothing Then
            Return
        End If
        ' Cell 0 is PersonID because the find query selects it first.
        Dim id As String = dgvInfo.Rows(dgvInfo.CurrentRow.Index).Cells(0).Value.ToString
        Dim sql As String = "select * from T_Student where PersonID='" & Replace(id, "'", "''") & "'"
        dt = [Select](sql)
        ' With no matching student the text boxes keep the previous student's values.
        If dt.Rows.Count > 0 Then
            txtName.Text = dt.Rows(0)("Std_Name").ToString
            txtSex.Text = dt.Rows(0)("Std_Sex").ToString
            ' A null birth date shows blank; otherwise it is reformatted, e.g. 2019-03-05 becomes
            ' "2019年03月05日".
            txtCSRQ.Text = If(IsDBNull(dt.Rows(0)("Std_Birth")), "", CDate(dt.Rows(0)("Std_Birth").ToString).ToString("yyyy年MM月dd日"))
            txtMZ.Text = dt.Rows(0)("Std_Nation").ToString
            txtJG.Text = dt.Rows(0)("Std_NativePlace").ToString
            txtZZ.Text = dt.Rows(0)("Std_HomeAddress").ToString
            txtFQ.Text = dt.Rows(0)("Std_FatherName").ToString
            txtFQDH.Text = dt.Rows(0)("Std_FatherTel").ToString
            txtMQ.Text = dt.Rows(0)("Std_MotherName").ToString
            txtMQDH.Text = dt.Rows(0)("Std_MotherTel").ToString
            txtXS.Text = dt.Rows(0)("Std_ParentName").ToString

        End If

    End Sub

    Private Sub btnCXMX_Click(sender As Object, e As EventArgs) Handles btnCXMX.Click
        Dim Sql As String
        ' The finance grid is only queried when the list has rows; otherwise a message is shown
        ' and dgvYE keeps its old contents.
        If dgvInfo.Rows.Count > 0 Then
            Dim id As String
            id = dgvInfo.Rows(dgvInfo.CurrentRow.Index).Cells(0).Value.ToString

            Sql = "select * from T_Finance where PersonID='" & Replace(id, "'", "''") & "'"

            dgvYE.DataSource = [Select](Sql)
        Else
            MessageBox.Show("没有数据,无法查询每个人的账务明细！")
        End If
    End Sub

    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        Dim dt As DataTable
        Dim channels As String

        If dgvInfo.CurrentRow Is Nothing Then
            Return
        End If
        Dim perid As String = dgvInfo.Rows(dgvInfo.CurrentRow.Index).Cells(0).Value.ToString

        ' ":" acts as an empty marker: the first channel is appended directly and later ones
        ' follow a ";", so channels 1 and 3 give ":[Video1];[Video3]", and a student with no links
        ' leaves just ":".
        channels = ":"

        dt = [Select]("select * from T_Dev_Std_Link Where F_PID='" & Replace(perid, "'", "''") & "'")
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                If channels = ":" Then
                    channels = channels & "[Video" & dt.Rows(i)("F_Channel").ToString & "]"
                Else
                    channels = channels & ";" & "[Video" & dt.Rows(i)("F_Channel").ToString & "]"
                End If
            Next
        End If
        ' The popup opens even when no channel was found, receiving the bare ":".
        Utils.Utility.ShowPopupWindow(InputMode:=0, LinkChannel:=channels)

    End Sub

    ''' <summary>Runs the query; a form member, as Control.Select hides a module function of that name.</summary>
    Private Overloads Function [Select](ByVal sql As String) As DataTable
        Return CreateDataTable(sql)
    End Function

End Class
