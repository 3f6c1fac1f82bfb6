Imports PublicDll.Public
Imports CCWin

''' <summary>
''' Score entry form; the tree lists top-level classes under one root.
''' </summary>
Public Class FrmCJLR

#Region "全局变量定义"
    ''' <summary>
    ''' Form-level data holders. dtBJ keeps the class rows loaded for the tree, and dr is reused as
    ''' the loop variable there, so afterwards it still points at the last class row.
    ''' </summary>
    Dim dv As DataView
    Dim dtBJ, dtInfo, dtKS, dtXS As DataTable
    Dim dr As DataRow
    Private GLPrjKey As String
    Private KSKey As String
    Private blnNJ As Boolean
    Private strYear As String
    Private strID As String
    Private strZQ As String
    Private intCount As Integer
#End Region

#Region "初始化窗口"
    ''' <summary>
    ''' title must be read before InitiForm rewrites Me.Text with the "[F1]" suffix. Because title
    ''' stays unchanged, running InitiForm again does not stack the suffix.
    ''' </summary>
    Private Sub FrmCJLR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        title = Me.Text
        InitiForm()
    End Sub

    Private Sub InitiForm()
        ' The form opens in the same view state that ChangeZT sets for code "100", with the left
        ' panel and Panel2 locked.
        Me.tslZT.Text = "[" & title & "]状态:查看"

        Me.Text = title & "[F1]"

        '显示班级和学生名称
        Call ShowXSInfo()

        SetEdit(Me.pnlLeft, False)
        SetEdit(Me.Panel2, False)
        DisEnableChildControl(Me.Panel2)

        AddListThing(Me.cboNJ, GetType(ComboBox))
        AddListThing(Me.cboBJ, GetType(ComboBox))
        AddListThing(Me.cboKS, GetType(ComboBox))
        AddListThing(Me.trvInfo, GetType(TreeView))
        AddListThing(Me.dtpRQ, GetType(DateTimePicker))
    End Sub
#End Region

#Region "改变状态"
    ''' <summary>
    ''' ZT selects the mode: "100" for view, "101" for add and "201" for edit. Any other value
    ''' leaves the labels, toolbar and panels as they are.
    ''' </summary>
    Private Sub ChangeZT()
        Select Case ZT
            Case "100"
                Me.tslZT.Text = "[" & title & "]状态:查看"
                SetToolBar(Me.tools, False, False, True, True, True, True, True)
                SetEdit(Me.pnlLeft, False)
                SetEdit(Me.Panel2, False)
                DisEnableChildControl(Me.Panel2)
            Case "101"
                Me.tslZT.Text = "[" & title & "]状态:添加"
                ' Only the first toolbar flag is on while adding or editing, whereas view mode
                ' turns on the third through seventh.
                SetToolBar(Me.tools, True, False, False, False, False, False, False)
                SetEdit(Me.pnlLeft, True)
                SetEdit(Me.Panel2, True)
                ClearEdit(Me.Panel2)
                EnableChildControl(Me.Panel2)
            ' Unlike "101", editing skips ClearEdit so the loaded values stay in the panel.
            Case "201"
                Me.tslZT.Text = "[" & title & "]状态:修改"
                SetToolBar(Me.tools, True, False, False, False, False, False, False)
                SetEdit(Me.pnlLeft, True)
                SetEdit(Me.Panel2, True)
                EnableChildControl(Me.Panel2)
        End Select
    End Sub
#End Region

#Region "显示学生及名称"
    Private Sub ShowXSInfo()
        Dim key As String
        key = "000000000000"
        Dim sql As String

        ' Only rows whose parent is the twelve-zero key become class nodes; there is one level
        ' under the root.
        sql = "select F_Name,F_BJID from dbo.vie_BJ_info " &
              "where F_ParentID='" & key & "' " &
              "order by F_BJID ASC"

        dtBJ = DB.GetDataTable(sql)

        ' Only a Nothing result is reported. An empty table still adds the root, with no first
        ' child to select.
        If dtBJ Is Nothing Then
            MessageBox.Show("没有查询到相关信息!", "提示")
            dtBJ = Nothing
            Return
        Else
            Dim rootNodeXS As TreeNode = New TreeNode("学生")
            rootNodeXS.ImageIndex = 0
            rootNodeXS.SelectedImageIndex = 1
            ' The root's Tag carries no class ID, which sets it apart from the class nodes whose
            ' Tag holds F_BJID.
            rootNodeXS.Tag = ""
            Me.trvInfo.Nodes.Add(rootNodeXS)

            Dim bjNode As TreeNode
            For Each dr In dtBJ.Rows
                ' CStr throws on a DBNull name or ID, so a null in either column stops the tree
                ' build part-way.
                bjNode = New TreeNode(CStr(dr("F_Name")))
                bjNode.ImageIndex = 2
                bjNode.SelectedImageIndex = 3
                bjNode.Tag = CStr(dr("F_BJID"))
                rootNodeXS.Nodes.Add(bjNode)
            Next

            Me.trvInfo.ExpandAll()
            ' Rows come sorted by F_BJID, so the lowest ID is selected. With no rows, FirstNode is
            ' Nothing and nothing gets selected.
            Me.trvInfo.SelectedNode = rootNodeXS.FirstNode
        End If
    End Sub
#End Region

#Region "ToolStripButton单击"
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
#End Region

End Class
