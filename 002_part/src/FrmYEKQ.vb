' Looks up attendance records by student name and shows them in a grid. QueryInfo joins attendance
' rows to student rows, fills MyTable, and binds its default view to dgvInfo.
Imports System.Windows.Forms

Public Class FrmYEKQ

    Dim MyView As DataView
    Dim MyTable As DataTable
    Dim CurrentBJTable As DataTable
    Dim bSelPage As Boolean
    Dim strBJ As String '当前班级
    Dim strWDRQ As String '当前日期
    Dim strWDXQ As String  '当前星期
    Dim strType As String  '考勤类型
    Dim strName As String
#Region "菜单事件"
    Private Sub tsmClose_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub tsbFind_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) _
                Handles tsbFind.Click

        QueryInfo()

    End Sub


    ''' <summary>
    ''' Opens the attendance input form modally, so this form waits until that dialog closes.
    ''' </summary>
    Private Sub tsbInput_Click(ByVal sender As System.Object, e As System.EventArgs) Handles tsbInput.Click
        Dim fr As FrmAttInput = New FrmAttInput()
        fr.ShowDialog()

    End Sub

    '按姓名查询考勤
    Private Sub QueryInfo()
        ' The name box text is wrapped in % signs as the @p1 value, so any name containing it
        ' matches. An empty box gives "%%", which matches every non-null name. Rows are sorted by
        ' date, then by student ID.
        MyTable = CreateDataTable("select a.PersonID AS 学号,b.Std_Name AS 姓名,b.Std_Class AS 班级,a.Att_Date AS 日期,a.Att_Type AS 考勤类型" & _
            " from T_Std_Attendance a join T_Student b on a.PersonID=b.PersonID where b.Std_Name like @p1" & _
            " order by a.Att_Date,a.PersonID", "%" & tstName.Text & "%")
        MyView = MyTable.DefaultView
        dgvInfo.DataSource = MyView
    End Sub
#End Region

End Class
