''' <summary>
''' Globals and helpers that the forms of 幼儿园管理系统 call unqualified.
''' </summary>
Public Module PublicModule

    ' The data layer under the names the forms use for SQL text.
    Public ReadOnly DB As New Database
    Public ReadOnly OperateSql As Database = DB

    Public Function CreateDataTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Return DB.GetDataTable(sql, values)
    End Function

    Public Class PublicDbImp
        Public Shared Function GetSingleInfo(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Return DB.GetDataTable(sql, values)
        End Function
    End Class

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

    ' FrmKQJL's export, through the goods part's.
    Public Function Encode(ByVal value As Object) As String
        Return Goods.Encode(value)
    End Function

    Public Sub Excel(ByVal html As String)
        Goods.Excel(html)
    End Sub

    ' The last grid query and the user's rights: the names of the forms the user may edit,
    ' "|"-separated.
    Public cmdText, g_cmdText As String
    Public g_hgt_power As String = ""
    Public strPower As String = ""

    ''' <summary>The current centre; the first centre until one is chosen.</summary>
    Public Property g_CenterId As Object
        Get
            If centerId Is Nothing Then centerId = DB.ExecuteScalar("select min(center_id) from center")
            Return centerId
        End Get
        Set(ByVal value As Object)
            centerId = value
        End Set
    End Property
    Private centerId, parkId As Object

    ''' <summary>The current park; the centre's first park until one is chosen.</summary>
    Public Property g_ParkId As Object
        Get
            If parkId Is Nothing Then parkId = DB.ExecuteScalar("select min(id) from park where centerid=@p1", g_CenterId)
            Return parkId
        End Get
        Set(ByVal value As Object)
            parkId = value
        End Set
    End Property

    ' The caption of the module that is open, its edit state ("100" view, "101" add, "201" edit)
    ' and the current month.
    Public title As String = ""
    Public ZT As String = "100"
    Public D As String = Format(Now, "yyyy-MM")

    ''' <summary>The input controls the forms registered, with the type each is read as.</summary>
    Public ReadOnly ListThing As New Dictionary(Of Control, Type)

    Public Sub InitGrid(ByVal dgv As DataGridView)
        dgv.RowHeadersVisible = False
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    ''' <summary>Binds the grid to the rows of sql and returns them.</summary>
    Public Function pdg_Init(ByVal dgv As DataGridView, ByVal sql As String) As DataTable
        Dim dt = CreateDataTable(sql)
        dgv.AutoGenerateColumns = True
        dgv.DataSource = dt
        Return dt
    End Function

    ''' <summary>Rebinds cbo to the rows of sql, showing name and keeping id; key names the list
    ''' ("school", "gradename"), both have these columns.</summary>
    Public Sub updateCBO(ByVal sql As String, ByVal cbo As ComboBox, ByVal key As String, ByVal ParamArray values() As Object)
        cbo.DisplayMember = "name"
        cbo.ValueMember = "id"
        cbo.DataSource = CreateDataTable(sql, values)
    End Sub

    ''' <summary>Fills cbo with the centres (kind 2), parks (3) or grades (4) that where
    ''' (" and ...") picks. The callers pass 1 for the flags.</summary>
    Public Sub pov_cboInit(ByVal kind As Integer, ByVal cbo As ComboBox, ByVal flag As Integer, ByVal where As String)
        Dim sql = {"select center_id as id, name from center where 1=1",
                   "select * from (select id, name, id as school_id from park) p where 1=1",
                   "select id, name from nj where 1=1"}(kind - 2)
        updateCBO(sql & where, cbo, "")
    End Sub

    Public Sub pov_cboInit(ByVal kind As Integer, ByVal cbo As ComboBox, ByVal flag As Integer, ByVal flag2 As Integer, ByVal where As String)
        pov_cboInit(kind, cbo, flag, where)
    End Sub

    ''' <summary>Enables the toolbar's buttons if the user may edit the form (close always); in a
    ''' state other than "load" only the buttons named in buttons.</summary>
    Public Sub Tool_Power(ByVal frm As Form, ByVal tools As ToolStrip, ByVal power As String, Optional ByVal state As String = "load", Optional ByVal buttons() As String = Nothing)
        Dim may = Split(power, "|").Contains(frm.Name)
        For Each b As ToolStripItem In tools.Items
            b.Enabled = b.Name = "tsbClose" OrElse may AndAlso (buttons Is Nothing OrElse buttons.Contains(b.Name))
        Next
    End Sub

    ''' <summary>On Enter, moves the focus to ctl (to other when ctl is Nothing).</summary>
    Public Sub setFocus(ByVal e As KeyPressEventArgs, ByVal ctl As Control, ByVal other As Control)
        If e.KeyChar <> vbCr Then Return
        e.Handled = True
        Dim c = If(ctl, other)
        If c IsNot Nothing Then c.Focus()
    End Sub

    ''' <summary>Lets only digits (and control keys) through.</summary>
    Public Sub setFocus_AllowNum(ByVal e As KeyPressEventArgs, ByVal sender As Object)
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    ''' <summary>Moves down to the next row or item.</summary>
    Public Sub senddowm()
        SendKeys.Send("{DOWN}")
    End Sub

    ''' <summary>Pinyin initials of s ("1班" gives "1B"), by the GB2312 order of the first
    ''' character of each initial.</summary>
    Public Function getPY_header(ByVal s As String) As String
        Const firsts = "啊芭擦搭蛾发噶哈击喀垃妈拿哦啪期然撒塌挖昔压匝", letters = "ABCDEFGHJKLMNOPQRSTWXYZ"
        Dim gb = Text.Encoding.GetEncoding("GB2312")
        Dim code = Function(c As Char) gb.GetBytes(CStr(c)).Aggregate(0, Function(n, b) n * 256 + b)
        Dim py = ""
        For Each c In s
            Dim n = code(c)
            py &= If(n < &HB0A1 OrElse n > &HD7F9, Char.ToUpper(c), letters(Enumerable.Range(0, 23).Last(Function(i) code(firsts(i)) <= n)))
        Next
        Return py
    End Function

    Public Sub SetToolBar(ByVal tools As ToolStrip, ByVal ParamArray enabled() As Boolean)
        Dim buttons = tools.Items.OfType(Of ToolStripButton)().ToList()
        For i = 0 To Math.Min(buttons.Count, enabled.Length) - 1
            buttons(i).Enabled = enabled(i)
        Next
    End Sub

    ''' <summary>Makes the text boxes in ctl editable or read-only.</summary>
    Public Sub SetEdit(ByVal ctl As Control, ByVal edit As Boolean)
        For Each c As Control In ctl.Controls
            If TypeOf c Is TextBoxBase Then CType(c, TextBoxBase).ReadOnly = Not edit
            SetEdit(c, edit)
        Next
    End Sub

    Public Sub DisEnableChildControl(ByVal ctl As Control)
        For Each c As Control In ctl.Controls
            c.Enabled = False
        Next
    End Sub

    Public Sub EnableChildControl(ByVal ctl As Control)
        For Each c As Control In ctl.Controls
            c.Enabled = True
        Next
    End Sub

    ''' <summary>Empties the text boxes and combo boxes in ctl.</summary>
    Public Sub ClearEdit(ByVal ctl As Control)
        For Each c As Control In ctl.Controls
            If TypeOf c Is TextBoxBase Then c.Text = ""
            If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = -1
            ClearEdit(c)
        Next
    End Sub

    ''' <summary>The values of the input controls: a date picker's date, otherwise the text.</summary>
    Public Function InputValues(ByVal ctls() As Control) As Object()
        Return ctls.Select(Function(c) If(TypeOf c Is DateTimePicker, CObj(CType(c, DateTimePicker).Value.Date), c.Text)).ToArray
    End Function

    ''' <summary>Shows the values in the input controls, in order; a date picker keeps its date for a null.</summary>
    Public Sub ShowValues(ByVal ctls() As Control, ByVal values() As Object)
        For i = 0 To ctls.Length - 1
            If TypeOf ctls(i) IsNot DateTimePicker Then
                ctls(i).Text = values(i).ToString
            ElseIf Not IsDBNull(values(i)) Then
                CType(ctls(i), DateTimePicker).Value = values(i)
            End If
        Next
    End Sub

    ''' <summary>Inserts the values into the columns of table or, given a key, updates the row whose keyCol is key.</summary>
    Public Sub SaveRow(ByVal table As String, ByVal cols() As String, ByVal values() As Object, ByVal keyCol As String, ByVal key As Object)
        Dim marks = cols.Select(Function(c, i) "@p" & (i + 1)).ToArray
        If key Is Nothing Then
            DB.ExecuteNonQuery("insert into " & table & "(" & String.Join(",", cols) & ") values(" & String.Join(",", marks) & ")", values)
        Else
            DB.ExecuteNonQuery("update " & table & " set " & String.Join(",", cols.Select(Function(c, i) c & "=" & marks(i))) &
                " where " & keyCol & "=@p" & (cols.Length + 1), values.Concat({key}).ToArray)
        End If
    End Sub

    ''' <summary>A pick-only combo box.</summary>
    Public Sub SetCBO(ByVal cbo As ComboBox)
        cbo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Public Sub AddListThing(ByVal ctl As Control, ByVal t As Type)
        ListThing(ctl) = t
    End Sub

    Public Sub richErrorMsgBox(ByVal msg As String)
        MessageBox.Show(msg, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>The module switches (FrmGNMK) in the config folder.</summary>
    Public ReadOnly ModulePath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigName, "Module.xml")

    ''' <summary>Whether module key (SP, JK, PJ, JG, KQHS, WZGL) is on; one never switched is on.</summary>
    Public Function ModuleOn(ByVal key As String) As Boolean
        If Not IO.File.Exists(ModulePath) Then Return True
        Dim x = XElement.Load(ModulePath).Element(key)
        Return x Is Nothing OrElse CBool(x.Value)
    End Function

    ''' <summary>Fills the grade and class lists with the grades and classes of the pupils.</summary>
    Public Sub FillNJBJ(ByVal cboNJ As ComboBox, ByVal cboBJ As ComboBox)
        For Each dr As DataRow In DB.GetDataTable("select distinct Std_Grade from T_Student where Std_Grade is not null order by Std_Grade").Rows
            cboNJ.Items.Add(dr(0))
        Next
        For Each dr As DataRow In DB.GetDataTable("select distinct Std_Class from T_Student where Std_Class is not null order by Std_Class").Rows
            cboBJ.Items.Add(dr(0))
        Next
    End Sub

    ''' <summary>
    ''' Where clause of the pupil queries (pupils as y): the date column strDate within the two dates,
    ''' and the chosen grade, class, or else a part of the name; values gets their values (@p1, @p2, @p3).
    ''' </summary>
    Public Function QueryWhere(ByVal strDate As String, ByVal dtpBegin As DateTimePicker, ByVal dtpEnd As DateTimePicker, ByVal rdbNJ As RadioButton,
                               ByVal cboNJ As ComboBox, ByVal rdbBJ As RadioButton, ByVal cboBJ As ComboBox, ByVal txtXM As TextBox, ByRef values() As Object) As String
        Dim strWhere As String = " where " & strDate & " between @p1 and @p2"
        values = {dtpBegin.Value.Date, dtpEnd.Value.Date, If(rdbNJ.Checked, cboNJ.Text, If(rdbBJ.Checked, cboBJ.Text, "%" & txtXM.Text & "%"))}
        If rdbNJ.Checked Then Return strWhere & " and y.Std_Grade=@p3"
        If rdbBJ.Checked Then Return strWhere & " and y.Std_Class=@p3"
        Return strWhere & " and y.Std_Name like @p3"
    End Function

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
                Return DB.GetDataSet("select area from T_Branch_Area where BranchID=@p1 order by area", BranchID)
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

    ' Whether a camera window is open, and which, for the parts that reach the camera.
    Public Class NetSrv
        Public Shared IsCameraOpen As Boolean
        Public Shared Camera As FrmCamera
    End Class

End Module
