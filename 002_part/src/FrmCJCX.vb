' Shows a tree of departments and their classes read from vie_BJ_info, and loads a class's
' students under its node on demand, filtered by the name box. Loading the form runs InitiForm,
' which builds the department and class tree and then selects the first department. Selecting a
' node, double-clicking or pressing Find all go through trvInfo_AfterSelect. That handler flips
' blnNJ and queries students only on every second pass over a childless node. The row variable dr
' and the tables dtBJ and dtInfo are form fields shared by both tree builders.
Imports PublicDll.Public
Imports CCWin

Public Class FrmCJCX

#Region "全局变量定义"
    Dim dv As DataView
    Dim dtBJ, dtInfo As DataTable
    ''' <summary>
    ''' Row cursor reused as the For Each variable by both TreeAddNodes and TreeAddChildNode.
    ''' </summary>
    Dim dr As DataRow
    Private GLPrjKey As String
    Private KSKey As String
    Dim i As Integer
    ''' <summary>
    ''' Starts True in InitiForm and is flipped on each AfterSelect pass over a childless node;
    ''' students load only when it lands on True.
    ''' </summary>
    Private blnNJ As Boolean
    Private strYear As String
    Private strID As String
    Private strZQ As String
    Private strCount As String
#End Region

#Region "添加节点"
    ''' <summary>
    ''' Builds root, department and class nodes from rows sorted by F_KSID, F_BJID. A new department
    ''' node starts whenever KSMC differs from the current node's text, so rows of one department
    ''' must be adjacent; e.g. KSMC A, A, B gives two department nodes holding two classes and one
    ''' class.
    ''' </summary>
    Private Sub TreeAddNodes(ByVal strSql As String)
        Try
            dtBJ = DB.GetDataTable(strSql)
            If dtBJ Is Nothing Then
                MessageBox.Show("没有查询到相关信息!", "提示")
                dtBJ = Nothing
                Return
            Else
                Dim key As String
                key = "000000000000"

                Dim rootNode As TreeNode = New TreeNode("幼儿园管理系统")
                rootNode.ImageIndex = 0
                rootNode.SelectedImageIndex = 1
                rootNode.Tag = ""
                Me.trvInfo.Nodes.Add(rootNode)

                Dim ksNode As TreeNode
                Dim bjNode As TreeNode
                ' The departments and classes are added only if the first row's F_ParentID equals
                ' key; otherwise the tree holds just the root. With zero rows, Rows(0) throws and
                ' the Catch reports it as 3-1.
                dr = dtBJ.Rows(0)
                If CStr(dr("F_ParentID")) = key Then
                    ksNode = New TreeNode(CStr(dr("KSMC")))
                    ksNode.ImageIndex = 2
                    ksNode.SelectedImageIndex = 3
                    ksNode.Tag = CStr(dr("F_KSID"))
                    rootNode.Nodes.Add(ksNode)

                    ' The first row matches the department node just made, so it falls into the
                    ' first branch and is not duplicated.
                    For Each dr In dtBJ.Rows
                        If ksNode.Text = CStr(dr("KSMC")) Then
                            bjNode = New TreeNode(CStr(dr("F_Name")))
                            bjNode.ImageIndex = 4
                            bjNode.SelectedImageIndex = 5
                            bjNode.Tag = CStr(dr("F_BJID"))
                            ksNode.Nodes.Add(bjNode)
                        Else
                            ksNode = New TreeNode(CStr(dr("KSMC")))
                            ksNode.ImageIndex = 2
                            ksNode.SelectedImageIndex = 3
                            ksNode.Tag = CStr(dr("F_KSID"))
                            rootNode.Nodes.Add(ksNode)

                            bjNode = New TreeNode(CStr(dr("F_Name")))
                            bjNode.ImageIndex = 4
                            bjNode.SelectedImageIndex = 5
                            bjNode.Tag = CStr(dr("F_BJID"))
                            ksNode.Nodes.Add(bjNode)
                        End If
                    Next
                End If

                Me.trvInfo.ExpandAll()
                ' Selecting the first department raises AfterSelect, but that node already has
                ' class children, so no student query runs and blnNJ stays True.
                Me.trvInfo.SelectedNode = rootNode.FirstNode
            End If
        Catch ex As Exception
            richErrorMsgBox("3-1 操作失败，原因：" & ex.Message())
        End Try
    End Sub
#End Region

#Region "添加子节点"
    ''' <summary>
    ''' 添加子节点
    ''' </summary>
    ''' <param name="trvNode">根节点</param>
    ''' <param name="strSql">Sql语句</param>
    Private Sub TreeAddChildNode(ByVal trvNode As TreeNode, ByVal strSql As String)
        Try
            ' Existing children are removed first, so a reload replaces the student list rather
            ' than appending to it.
            trvNode.Nodes.Clear()

            dtInfo = DB.GetDataTable(strSql)

            If dtInfo Is Nothing Then
                MessageBox.Show("没有查询到相关信息!", "提示")
                dtInfo = Nothing
                Return
            Else
                Dim childNode As TreeNode

                For Each dr In dtInfo.Rows
                    childNode = New TreeNode(CStr(dr("F_Name")))
                    childNode.ImageIndex = 4
                    childNode.SelectedImageIndex = 5
                    ' Student nodes carry F_XSID in Tag and reuse the class icons 4 and 5.
                    childNode.Tag = CStr(dr("F_XSID"))
                    trvNode.Nodes.Add(childNode)
                Next
            End If

            Me.trvInfo.SelectedNode = trvNode
        Catch ex As Exception
            richErrorMsgBox("3-2 操作失败，原因：" & ex.Message())
        End Try
    End Sub
#End Region

#Region "改变状态"
    Private Sub ChangeZT()
        ' Only ZT values 100 (view) and 101 (add) change the form; any other value leaves it as it
        ' is.
        Select Case ZT
            Case "100"
                Me.tslZT.Text = "[" & title & "]状态:查看"
                SetToolBar(Me.tools, False, False, True, True, True, True, True)
                SetEdit(Me.pnlLeft, False)
                SetEdit(Me.Panel2, False)
                DisEnableChildControl(Me.Panel2)
            Case "101"
                Me.tslZT.Text = "[" & title & "]状态:添加"
                SetToolBar(Me.tools, False, False, False, False, False, False, False)
                SetEdit(Me.pnlLeft, True)
                SetEdit(Me.Panel2, True)
                ClearEdit(Me.Panel2)
                EnableChildControl(Me.Panel2)

                Me.dtpBegin.Text = D & "-" & "01"
                Me.dtpEnd.Text = D
        End Select
    End Sub
#End Region

#Region "初始化窗口"
    Private Sub FrmCJCX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        title = Me.Text
        InitiForm()
    End Sub

    Private Sub InitiForm()
        blnNJ = True

        SetEdit(Me.pnlLeft, False)
        SetEdit(Me.Panel2, False)
        DisEnableChildControl(Me.Panel2)

        Me.tslZT.Text = "[" & title & "]状态:查看"

        Me.Text = title & "[F1]"
        Me.pnlLeft.Tag = 240

        Dim sql As String
        sql = "select F_Name,F_BJID,F_ParentID,F_KSID,KSMC from dbo.vie_BJ_info " &
              "order by F_KSID,F_BJID ASC"

        ' The tree is built before the combo boxes are set up and the controls are passed to
        ' AddListThing.
        TreeAddNodes(sql)

        SetCBO(Me.cboNJ)
        SetCBO(Me.cboBJ)
        SetCBO(Me.cboKSMC)

        AddListThing(Me.trvInfo, GetType(TreeView))
        AddListThing(Me.cboNJ, GetType(ComboBox))
        AddListThing(Me.cboBJ, GetType(ComboBox))
        AddListThing(Me.cboKSMC, GetType(ComboBox))
        AddListThing(Me.dtpBegin, GetType(DateTimePicker))
        AddListThing(Me.dtpEnd, GetType(DateTimePicker))
    End Sub
#End Region

#Region "ToolStripButton单击"
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub tsbFind_Click(sender As Object, e As EventArgs) Handles tsbFind.Click
        ' Both arguments are Nothing; the handler reads only trvInfo.SelectedNode, so this re-runs
        ' the flip for the current node.
        Call trvInfo_AfterSelect(Nothing, Nothing)
    End Sub
#End Region

#Region "TreeView选取后"
    Private Sub trvInfo_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles trvInfo.AfterSelect
        '如果是第一阶点
        If Me.trvInfo.SelectedNode.Level = 0 Then Exit Sub

        '加入幼儿子节点
        If Me.trvInfo.SelectedNode.Nodes.Count = 0 Then
            ' From True, a single click on an unloaded class flips it to False and loads nothing.
            ' The DoubleClick that follows calls this again, flips it to True and loads. A node
            ' whose query returns no students stays childless, so the cycle repeats.
            If blnNJ = True Then
                blnNJ = False
            Else
                blnNJ = True
            End If

            If Me.blnNJ = True Then
                Dim sql As String

                ' Single quotes are doubled so the tag and the search text stay inside their SQL
                ' literals. LIKE is applied to F_XSID and F_XM joined together, so the text can
                ' match part of an ID or a name; an empty box matches every student of the class.
                sql = "select KSMC,F_KSID,F_BJID,F_XSID,F_Name from dbo.vie_XS_info " &
                      "where F_BJID='" & Replace(CStr(Me.trvInfo.SelectedNode.Tag), "'", "''") & "' AND F_XSID+F_XM like '%' + '" & Replace(Me.tstName.Text, "'", "''") & "' + '%' " &
                      "order by F_BJID"
                Me.TreeAddChildNode(Me.trvInfo.SelectedNode, sql)
            End If
        End If
    End Sub
#End Region

#Region "TreeView双击后"
    Private Sub trvInfo_DoubleClick(sender As Object, e As EventArgs) Handles trvInfo.DoubleClick
        ' Together with the AfterSelect raised by the click itself, this second call completes the
        ' two-pass flip.
        Me.trvInfo_AfterSelect(Nothing, Nothing)
    End Sub
#End Region

End Class
