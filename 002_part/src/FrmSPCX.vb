Imports System.Data.SqlClient

''' <summary>
''' Lists non-deleted students whose area contains the park text and whose ClassYear lies within the
''' picked dates, binding them to the grid with a head count. A popup then shows the current row's
''' linked video channels. Find queries first, so the channel lookup reads the newly bound grid.
''' </summary>
Public Class FrmSPCX
    Dim XueQi As DataTable              ''获取当前学期
    Dim tab As DataTable                ''获取幼儿信息
    Dim drow As DataRow                 ''获取单行信息
    Dim begintime As Date
    Dim endtime As Date
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        CX()
        ' Query first; the btnVideo handler then gets Nothing for sender and e and must not read
        ' them.
        btnVideo_Click(Nothing, Nothing)
    End Sub

    '查询园区在日期内入园的幼儿
    Private Sub CX()
        begintime = dtpBegin.Value.Date
        endtime = dtpEnd.Value.Date
        ' The park text is wrapped in %, so it matches anywhere in area; an empty box matches any
        ' non-null area.
        tab = CreateDataTable("select PersonID AS 学号,Std_Name AS 姓名,area AS 园区 from T_Student where Std_IsDel=0" & _
            " and area like @p1 and ClassYear between @p2 and @p3 order by PersonID", "%" & cboPark.Text & "%", begintime, endtime)
        dgvInfo.DataSource = tab
        tslZT.Text = "共 " & tab.Rows.Count & " 人"
    End Sub

    '当前幼儿的视频: its channels as ":[Video3];[Video7]"
    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        Dim channels As String = ":"
        ' With no current row, such as after an empty result, no popup opens.
        If dgvInfo.CurrentRow Is Nothing Then Return
        For Each dr As DataRow In CreateDataTable("select F_Channel from T_Dev_Std_Link Where F_PID=@p1", _
                dgvInfo.CurrentRow.Cells(0).Value).Rows
            ' The ";" is skipped only while the string is still the bare ":". With no linked
            ' channels, the popup receives just ":".
            channels = channels & If(channels = ":", "", ";") & "[Video" & dr("F_Channel").ToString & "]"
        Next
        Utils.Utility.ShowPopupWindow(InputMode:=0, LinkChannel:=channels)
    End Sub


End Class
