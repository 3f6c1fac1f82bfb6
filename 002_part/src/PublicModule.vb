''' <summary>
''' Globals and helpers that the forms of 幼儿园管理系统 call unqualified.
''' </summary>
Public Module PublicModule

    ' == issue 3: data layer ==
    ' The data layer under the names the forms use for SQL text.
    Public ReadOnly DB As New Database
    Public ReadOnly OperateSql As Database = DB

    Public Function CreateDataTable(ByVal sql As String) As DataTable
        Return DB.GetDataTable(sql)
    End Function

    Public Class PublicDbImp
        Public Shared Function GetSingleInfo(ByVal sql As String) As DataTable
            Return DB.GetDataTable(sql)
        End Function
    End Class


    ' == issue 4: reports ==
    ''' <summary>Prints the grid as shown (visible columns under their headers) in a report under the title.</summary>
    Public Sub PrintDataGridView(ByVal dgv As DataGridView, ByVal title As String)
        Dim cols = dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).ToList
        Dim dt As New DataTable
        For Each c In cols
            dt.Columns.Add(c.HeaderText)
        Next
        For Each r As DataGridViewRow In dgv.Rows
            If Not r.IsNewRow Then dt.Rows.Add(cols.Select(Function(c) r.Cells(c.Index).FormattedValue).ToArray)
        Next
        Dim report As New gregn6Lib.GridppReport
        Goods.DBDataToReport(title, dt, report)
        report.PrintPreview(True)
    End Sub

    Public Function Encode(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
    End Function

    ''' <summary>Saves the HTML table as an .xls file, which Excel opens, and says where.</summary>
    Public Sub Excel(ByVal html As String)
        Dim file As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Now.ToString("yyyyMMddHHmmss") & ".xls")
        IO.File.WriteAllText(file, "<html><head><meta charset=""utf-8""></head><body>" & html & "</body></html>", Text.Encoding.UTF8)
        MsgBox("已导出到：" & file, MsgBoxStyle.Information, "导出Excel")
    End Sub



    ' == issue 7: forms A-G ==


    ' == issue 8: forms J-R ==
    ''' <summary>Fills the grade and class lists with the grades and classes of the pupils.</summary>
    Public Sub FillNJBJ(ByVal cboNJ As ComboBox, ByVal cboBJ As ComboBox)
        For Each dr As DataRow In DB.GetDataTable("select distinct NJ from T_YE where NJ is not null order by NJ").Rows
            cboNJ.Items.Add(dr(0))
        Next
        For Each dr As DataRow In DB.GetDataTable("select distinct BJ from T_YE where BJ is not null order by BJ").Rows
            cboBJ.Items.Add(dr(0))
        Next
    End Sub

    ''' <summary>
    ''' Where clause of the pupil queries (pupils as y): the date column strDate within the two dates,
    ''' and the chosen grade, class, or else a part of the name.
    ''' </summary>
    Public Function QueryWhere(ByVal strDate As String, ByVal dtpBegin As DateTimePicker, ByVal dtpEnd As DateTimePicker, ByVal rdbNJ As RadioButton,
                               ByVal cboNJ As ComboBox, ByVal rdbBJ As RadioButton, ByVal cboBJ As ComboBox, ByVal txtXM As TextBox) As String
        Dim strWhere As String = " where " & strDate & " between '" & dtpBegin.Value.ToString("yyyy-MM-dd") & "' and '" & dtpEnd.Value.ToString("yyyy-MM-dd") & "'"
        If rdbNJ.Checked Then Return strWhere & " and y.NJ='" & Replace(cboNJ.Text, "'", "''") & "'"
        If rdbBJ.Checked Then Return strWhere & " and y.BJ='" & Replace(cboBJ.Text, "'", "''") & "'"
        Return strWhere & " and y.XM like '%" & Replace(txtXM.Text, "'", "''") & "%'"
    End Function


    ' == issue 9: forms S-Z ==
    ''' <summary>The code entered at FrmXQKQ's authorisation prompt.</summary>
    Public mstrDengJi As String
    ''' <summary>The school-year file beside the program; its text is the school year, e.g. 2025-2026学年.</summary>
    Public ReadOnly sXNSJ As String = IO.Path.DirectorySeparatorChar & "XNSJ.txt"

    Public Function MyTrim(ByVal s As String) As String
        Return Trim(s)
    End Function

    ''' <summary>Ticks the boxes from a flag text, one character a box ("1" ticked).</summary>
    Public Sub LoadControls(ByVal flags As Object, ByVal ParamArray boxes() As CheckBox)
        For i = 0 To boxes.Length - 1
            boxes(i).Checked = Mid(flags.ToString, i + 1, 1) = "1"
        Next
    End Sub

    <System.Runtime.CompilerServices.Extension>
    Public Sub JJDataGridView(ByVal dgv As DataGridView)
        ZalneVio.InitDataGridViewEx.JJDataGridView(dgv)
    End Sub

    ''' <summary>
    ''' The program's culture: zh-CN with ISO long dates, so the long-date text that the forms put
    ''' into their SQL (ToLongDateString) is a date PostgreSQL reads.
    ''' </summary>
    Public Sub UseProgramCulture()
        Dim c = CType(Globalization.CultureInfo.GetCultureInfo("zh-CN").Clone(), Globalization.CultureInfo)
        c.DateTimeFormat.LongDatePattern = "yyyy-MM-dd"
        Threading.Thread.CurrentThread.CurrentCulture = c
    End Sub

    Public Class BasicInfo
        ''' <summary>The classes in session.</summary>
        Public Shared Function GetBJSet() As DataTable
            Return DB.GetDataTable("SELECT BJID,BJMC,NJID FROM TD_XSBJ WHERE BJJS='0'")
        End Function
    End Class

    ''' <summary>The current user's owner and branch, and the park list of the query forms.</summary>
    Public Class Utility
        Public Shared OwnerID As String = ""
        Public Shared BranchID As String = ""
        Public Shared UserType As String = ""
        Public Shared sStr As String
        Public Shared caption As String = "提示"

        Public Shared Function GetUserType() As String
            Return UserType
        End Function

        ''' <summary>The parks (areas) of the current branch.</summary>
        Public Shared ReadOnly Property Ds As DataSet
            Get
                Return DB.GetDataSet("select area from T_Branch_Area where BranchID='" & Replace(BranchID, "'", "''") & "' order by area")
            End Get
        End Property

        ''' <summary>Fills the combo with "全部" and the parks.</summary>
        Public Shared Sub fill_Park(ByVal cbo As ComboBox, ByVal ds As DataSet)
            cbo.Items.Clear()
            cbo.Items.Add("全部")
            For Each dr As DataRow In ds.Tables(0).Rows
                cbo.Items.Add(dr("area").ToString)
            Next
            cbo.SelectedIndex = 0
        End Sub
    End Class


    ' == issue 10: device ==
    ' Whether a camera window is open, and which, for the parts that reach the camera.
    Public Class NetSrv
        Public Shared IsCameraOpen As Boolean
        Public Shared Camera As FrmCamera
    End Class

End Module
