' Form that lists classes (TD_XSBJ rows) in a grid beside a tree of grades, with combo boxes for
' term, grade, class and subject. Opening runs in two stages: Load fills the term combo from a
' file, then Shown asks for an authorization code and, only if it matches, builds the tree, the
' combo bindings and the grid over a DataView. Choosing a grade rebinds the class combo, and
' choosing a class loads its TSZY value into twelve check boxes. The toolbar filters the view,
' deletes the current class from the database and the view, or opens the video window.
Imports System.IO
Imports garvoZo

Public Class FrmXQKQ
    ''' <summary>
    ''' Wraps dtKC's DefaultView and is the grid's DataSource, so ShowInfo filters the grid through
    ''' its RowFilter without querying again.
    ''' </summary>
    Dim dvInfo As DataView                      '排序重要
    Dim dtBJ As DataTable
    Dim dtKC As DataTable
    Dim initial_Form As Boolean
    Dim strXNSJ As String           '设置默认显示的学年时间
    Dim strCurBJ As String          '当前选择的班级
    Dim strCurNJ As String          '当前年级
    Dim strCurKM As String          '当前科目
    Dim strCurYear As String        '当前选中的学年 
    Dim strCurTerm As String         '当前选中的学期

    ''' <summary>
    ''' Runs once, before the class is first used, so ZalneVio.Startup completes before any instance
    ''' of the form exists.
    ''' </summary>
    Shared Sub New()
        ZalneVio.Startup()
    End Sub

#Region "窗体事件"

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        Call ShowInfo()
    End Sub

    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        Call DeleteInfo()
    End Sub

    Private Sub tsbVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbVideo.Click
        Call VideoSta()
    End Sub

#End Region

#Region "自定义过程"

    Private Sub SetYear()
        Dim sTime As String
        ' The whole text of the file at StartupPath plus sXNSJ becomes the year prefix; a missing
        ' file throws here, during Load.
        sTime = IO.File.ReadAllText(Application.StartupPath & sXNSJ)
        Me.cboYear.Items.Add(sTime & "上学期")                            '显示上学期
        Me.cboYear.Items.Add(sTime & "下学期")                            '显示下学期
        ' Index 0 makes the first term current, which cboYear_SelectedIndexChanged maps to 上半年.
        Me.cboYear.SelectedIndex = 0
    End Sub

    Private Sub PrepareDatatable()
        Dim dtTemp As DataTable
        dtTemp = PublicDbImp.GetSingleInfo("SELECT NJID FROM TD_JXRWPZB")
        ' The answer is kept in mstrDengJi, which FormClosing clears again.
        mstrDengJi = InputBox("请授权代码", "nornebex", "")           '弹出密码框
        ' Which code is accepted depends on whether TD_JXRWPZB has any rows; on a mismatch, End
        ' stops the whole application, not just this form, and none of the setup below runs.
        If dtTemp.Rows.Count = 0 Then
            If mstrDengJi = "<AUTH_CODE_1>" Then                       '密码匹配

            Else
                End
            End If
        Else
            If mstrDengJi = "<AUTH_CODE_2>" Then
            Else
                End
            End If

        End If
        ' Order matters: DGVInit filters classes by strCurNJ, which cboNJ_SelectedIndexChanged
        ' sets from the grade combo bound here.
        DGVInit1()                                          '考勤表格初始化 
        Call DGVInit()                                      '班级表格初始化
        ZalneVio.InitDataGridViewEx.JJDataGridView(Me.dgvInfo)
        Call PrintTree()
        dtBJ = BasicInfo.GetBJSet
        ' Only classes with BJJS = '0' are loaded; the LEFT JOIN keeps classes whose ZT has no
        ' TD_BJZT match, with MC left null.
        dtKC = PublicDbImp.GetSingleInfo("SELECT PKID,BJID,BJMC,A.NJID,A.ZWH,A.RSXZ,A.BZRID,HJZT,NJMC,YJKSSJ,YJJSSJ,EJKSSJ,EJJSSJ,MC FROM TD_XSBJ A LEFT JOIN TD_BJZT B ON A.ZT = B.ID WHERE A.BJJS = '0'")
        dvInfo = dtKC.DefaultView
        dgvInfo.DataSource = dvInfo
        Call dgvInfo.JJDataGridView()
        Me.cboNJ.SelectedIndex = 0                                          '不触发SelectIndexChanged事件    
        Me.cboYear.SelectedIndex = 0                                                    '不触发SelectIndexChanged事件                     
    End Sub

    Private Sub PrintTree()
        Dim rootNode As TreeNode       '定义一个根节点    
        Dim dtNJ As DataTable
        dtNJ = PublicDbImp.GetSingleInfo("SELECT NJID,NJMC FROM TD_RXNJ A LEFT JOIN TD_RXNF B ON A.NF = B.NFID  ORDER BY B.NFMC DESC,A.NJID DESC")
        With trvInfo                        '控制trvInfo的属性
            .Nodes.Clear()                  '清空所有子节点
            ' The root has no key, so its Name is empty; each child is keyed by NJID and shows
            ' NJMC, which ShowInfo relies on when it reads Name.
            rootNode = Me.trvInfo.Nodes.Add("年级")
            For i = 0 To dtNJ.Rows.Count - 1
                rootNode.Nodes.Add(dtNJ.Rows(i)(0), dtNJ.Rows(i)(1))
            Next
            rootNode.ExpandAll()       '将根节点展开
        End With
    End Sub

    Private Sub DGVInit()
        Dim dt As DataTable
        ' Quotes in strCurNJ are doubled so the ID stays inside the SQL literal.
        dt = PublicDbImp.GetSingleInfo("SELECT BJID,BJMC FROM TD_XSBJ WHERE NJID='" & Replace(strCurNJ, "'", "''") & "' AND BJJS='0'")
        ' Bound, so SelectedValue is the class ID (BJID) and the text its name.
        Me.cboBJ.DisplayMember = "BJMC"
        Me.cboBJ.ValueMember = "BJID"
        Me.cboBJ.DataSource = dt
    End Sub

    '考勤表格初始化: the grades, whose SelectedValue is the grade ID (NJID)
    Private Sub DGVInit1()
        Dim dt As DataTable
        dt = PublicDbImp.GetSingleInfo("SELECT NJID,NJMC FROM TD_RXNJ ORDER BY NJID")
        Me.cboNJ.DisplayMember = "NJMC"
        Me.cboNJ.ValueMember = "NJID"
        Me.cboNJ.DataSource = dt
    End Sub

    '删除当前班级
    Private Sub DeleteInfo()
        If dgvInfo.CurrentRow Is Nothing Then Exit Sub
        Dim drv As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        ' The database row goes first; drv.Delete then removes it from dvInfo, so if the command
        ' throws the grid still shows the class.
        DB.ExecuteNonQuery("DELETE FROM TD_XSBJ WHERE PKID=@p1", drv("PKID"))
        drv.Delete()
    End Sub

    '视频: the live-video window, no channel chosen
    Private Sub VideoSta()
        Utils.Utility.ShowPopupWindow(InputMode:=0, LinkChannel:=":")
    End Sub

    Private Sub FrmXQKQ_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mstrDengJi = ""
    End Sub

    Private Sub FrmXQKQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call SetYear()
    End Sub


    Private Sub FrmXQKQ_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Clearing the search text on leaving means a later Find with no new selection shows every
        ' row, because ShowInfo then sets an empty filter.
        Me.tstName.Text = ""
    End Sub

    Private Sub FrmXQKQ_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Setup runs on Shown rather than Load, so the authorization prompt appears once the form
        ' is visible.
        Call PrepareDatatable()
    End Sub

#End Region


    '功能：确定学期的划分
    Private Sub cboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYear.SelectedIndexChanged
        ' Index 0 is the 上学期 entry added by SetYear, so strCurTerm is 上半年 for it and 下半年 for any
        ' other index.
        If Me.cboYear.SelectedIndex = 0 Then
            strCurTerm = "上半年"
        Else
            strCurTerm = "下半年"

        End If
    End Sub


    Private Sub cboBJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBJ.SelectedIndexChanged
        Dim dtKC As DataTable
        Dim dtZYS As DataTable
        If Not cboBJ.SelectedIndex = -1 Then
            strCurBJ = cboBJ.SelectedValue                                              '将当前展示的班级ID赋值给strCurBJ  '用于读取班级的特色专业             
            dtZYS = PublicDbImp.GetSingleInfo("SELECT TSZY FROM TD_XSBJ WHERE BJID='" & Replace(strCurBJ, "'", "''") & "'")                    '获取当前展示的班级的特色专业数
            If dtZYS.Rows.Count = 0 Then

            Else
                ' A non-null TSZY is handed to LoadControls with the twelve boxes; a null one
                ' unchecks every CheckBox in grbKQ, or on the form itself when grbKQ is Nothing.
                ' When the query returns no row, the boxes keep their previous state.
                If Not dtZYS.Rows(0)(0) Is DBNull.Value Then
                    LoadControls(dtZYS.Rows(0)(0), Me.chkM1, Me.chkM2, Me.chkM3, Me.chkM4, Me.chkM5, Me.chkM6, Me.chkM7,
                                  Me.chkM8, Me.chkM9, Me.chkM10, Me.chkM11, Me.chkM12)                         '初始化班级的特色专业
                Else
                    If Not Me.grbKQ Is Nothing Then
                        For Each c As Control In Me.grbKQ.Controls

                            If TypeOf (c) Is CheckBox Then
                                CType(c, CheckBox).Checked = False
                            End If
                        Next
                    Else
                        For Each c As Control In Me.Controls
                            If TypeOf (c) Is CheckBox Then
                                CType(c, CheckBox).Checked = False
                            End If
                        Next
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub cboKC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKC.SelectedIndexChanged
        If Not cboKC.SelectedIndex = -1 Then
            strCurKM = cboKC.SelectedValue
        End If
    End Sub


    Private Sub cboNJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNJ.SelectedIndexChanged
        If Not cboNJ.SelectedIndex = -1 Then
            ' SelectedValue is the NJID because of DGVInit1's ValueMember, and DGVInit at once
            ' reloads the class combo for that grade.
            strCurNJ = cboNJ.SelectedValue
            Call DGVInit()
        End If
    End Sub

#Region "右键菜单"

    '功能：定位到树结构选择的节点
    Private Sub trvInfo_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvInfo.AfterSelect
        If trvInfo.SelectedNode Is Nothing Then Exit Sub        '如果无选中节点，则退出该过程。 
        ' The node text (NJMC for a grade, 年级 for the root) becomes the search text that ShowInfo
        ' later uses.
        Me.tstName.Text = trvInfo.SelectedNode.Text
    End Sub

#End Region

#Region "自定义方法"

    '加载右侧DataGridView
    Friend Sub ShowInfo()
        Dim CurNode As TreeNode         '定义当前节点    
        Dim sKQ As String
        Dim iChildCount As Integer
        Dim arrNode() As TreeNode       '开辟一个节点数组
        Dim strFilter As String
        strFilter = ""
        ' Empty search text leaves strFilter empty, which clears the RowFilter and shows every
        ' loaded class.
        If Not MyTrim(tstName.Text) = "" Then
            CurNode = trvInfo.SelectedNode
            ' A child count of zero means a single grade (or no node) was picked, so the typed text
            ' is matched with LIKE. Otherwise the root was picked, and every child grade is joined
            ' with OR.
            iChildCount = If(CurNode Is Nothing, 0, CurNode.GetNodeCount(False))   '不深入搜索子节点
            If iChildCount = 0 Then     '说明选择的是次级节点
                strFilter = strFilter & "NJID LIKE '%" & MyTrim(tstName.Text) & "%'" _
                                       & " or BJID LIKE '%" & MyTrim(tstName.Text) & "%'"
            Else
                ReDim arrNode(iChildCount - 1)
                CurNode.Nodes.CopyTo(arrNode, 0)    '将当前节点以0为起始索引复制到数组arrNode中
                For i = 0 To iChildCount - 1
                    strFilter = strFilter & " NJID='" & arrNode(i).Name & "' or" '构建一个子节点条件的启示
                Next
                ' Drops the trailing or: with grades 7 and 8 the loop gives NJID='7' or NJID='8'
                ' or, and cutting two characters leaves NJID='7' or NJID='8' followed by a space.
                strFilter = Mid(strFilter, 1, Len(strFilter) - 2)
            End If
        End If
        Me.dvInfo.RowFilter = strFilter
    End Sub

    '加载右侧DataGridView
    Friend Sub SearchShow()
        Dim CurNode As TreeNode         '定义当前节点    
        Dim iChildCount As Integer
        Dim arrNode() As TreeNode       '开辟一个节点数组
        Dim strFilter As String
        ' Unlike ShowInfo, this builds SQL and queries the database again, then binds the grid to
        ' the new table, so dvInfo and its RowFilter no longer drive the grid afterwards.
        strFilter = "SELECT PKID,BJID,BJMC,NJID,ZWH,RSXZ,BZRID,HJZT,NJMC,YJKSSJ,YJJSSJ,EJKSSJ,EJJSSJ,TSZY FROM TD_XSBJ"
        If Not MyTrim(tstName.Text) = "" Then
            CurNode = trvInfo.SelectedNode
            iChildCount = If(CurNode Is Nothing, 0, CurNode.GetNodeCount(False))   '不深入搜索子节点
            If iChildCount = 0 Then     '说明选择的是次级节点
                strFilter = strFilter & " WHERE NJID LIKE '%" & Replace(MyTrim(tstName.Text), "'", "''") & "%'" _
                                       & " or BJID LIKE '%" & Replace(MyTrim(tstName.Text), "'", "''") & "%'"
            Else
                ReDim arrNode(iChildCount - 1)
                CurNode.Nodes.CopyTo(arrNode, 0)    '将当前节点以0为起始索引复制到数组arrNode中
                strFilter = strFilter & " WHERE"
                For i = 0 To iChildCount - 1
                    strFilter = strFilter & " NJID='" & Replace(arrNode(i).Name, "'", "''") & "' or" '构建一个子节点条件的启示
                Next
                ' As in ShowInfo, removes the last or, leaving a WHERE made only of grade
                ' equalities joined by or.
                strFilter = Mid(strFilter, 1, Len(strFilter) - 2)
            End If
        End If
        '赋值给DGV
        Dim dtInfo As DataTable
        dtInfo = PublicDbImp.GetSingleInfo(strFilter)
        Me.dgvInfo.DataSource = dtInfo
    End Sub

#End Region

End Class
