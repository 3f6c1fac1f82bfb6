''' <summary>
''' The main window: its menu opens the forms of 幼儿园管理系统 (002), PublicDll (003) and
''' Goods (004), one menu a group.
''' The menu of a module switched off (FrmGNMK) is hidden.
''' </summary>
Public Class FrmMain

    ' Menu, form class (namespace.class, assembly), title.
    Private Shared ReadOnly MenuItems As String(,) = {
        {"幼儿", "幼儿园管理系统.FrmYEGL", "幼儿管理"}, {"幼儿", "幼儿园管理系统.FrmYECX", "幼儿查询"},
        {"幼儿", "幼儿园管理系统.FrmXMCX", "幼儿明细查询"}, {"幼儿", "幼儿园管理系统.FrmYEJC", "幼儿奖惩"},
        {"考勤", "幼儿园管理系统.FrmYEKQ", "幼儿考勤"}, {"健康", "幼儿园管理系统.FrmYETJ", "幼儿体检"},
        {"健康", "幼儿园管理系统.FrmTJJL", "体检记录"}, {"幼儿", "幼儿园管理系统.FrmXQKQ", "年级班级浏览"},
        {"评价", "幼儿园管理系统.FrmCJCX", "成绩查询"}, {"评价", "幼儿园管理系统.FrmCJLR", "成绩录入"},
        {"考勤", "幼儿园管理系统.FrmKQJL", "考勤记录"}, {"考勤", "幼儿园管理系统.FrmAttInput", "考勤录入"},
        {"考勤", "幼儿园管理系统.FrmQZSH", "缺勤结算"}, {"幼儿", "幼儿园管理系统.FrmDownCardInfo", "下载卡信息"},
        {"收费", "幼儿园管理系统.FrmSFGL", "收费登记"}, {"收费", "幼儿园管理系统.FrmSFCX", "收费查询"},
        {"收费", "幼儿园管理系统.FrmSFXM", "收费项目"}, {"收费", "幼儿园管理系统.FrmSFXMCX", "收费项目查询"},
        {"收费", "幼儿园管理系统.FrmWJFCX", "未缴费查询"}, {"收费", "幼儿园管理系统.FrmWJXMCX", "未缴项目查询"},
        {"收费", "幼儿园管理系统.FrmXMHZ", "收费汇总"}, {"收费", "幼儿园管理系统.FrmLRFY", "录入费用"},
        {"收费", "幼儿园管理系统.FrmFYSZ", "费用设置"}, {"收费", "幼儿园管理系统.FrmQFJL", "欠费记录"},
        {"收费", "幼儿园管理系统.FrmPrintFP", "打印发票"}, {"收费", "幼儿园管理系统.FrmPrintYSF", "打印应收费"},
        {"收费", "幼儿园管理系统.FrmDJFET", "代缴费"}, {"收费", "幼儿园管理系统.FrmFZTJ", "分组统计"},
        {"收费", "幼儿园管理系统.FrmSRCX", "收入查询"}, {"收费", "幼儿园管理系统.FrmSZCX", "收支查询"},
        {"收费", "幼儿园管理系统.FrmSZSZ", "收支设置"}, {"收费", "幼儿园管理系统.FrmSZTJ", "收支统计"},
        {"收费", "幼儿园管理系统.FrmQTSZ", "其他收支"}, {"收费", "幼儿园管理系统.FrmJZCX", "记账查询"},
        {"收费", "幼儿园管理系统.FrmBankAccount", "银行账户"}, {"收费", "幼儿园管理系统.FrmBankFlow", "银行流水"},
        {"收费", "幼儿园管理系统.FrmBQCX", "报表查询"}, {"收费", "幼儿园管理系统.FrmBQYS", "报表预算"},
        {"教工", "幼儿园管理系统.FrmJGDA", "教工档案"}, {"教工", "幼儿园管理系统.FrmJGGZ", "教工工资"},
        {"教工", "幼儿园管理系统.FrmGZBZ", "工资标准"}, {"教工", "幼儿园管理系统.FrmGZCX", "工资查询"},
        {"教工", "幼儿园管理系统.FrmJSGL", "教师管理"}, {"教工", "幼儿园管理系统.FrmJSRYJ", "教师日记"},
        {"教工", "幼儿园管理系统.FrmJBCX", "加班查询"}, {"教工", "幼儿园管理系统.FrmJDDJ", "借贷登记"},
        {"教工", "幼儿园管理系统.FrmJFJL", "积分记录"}, {"教工", "幼儿园管理系统.FrmJFMX", "积分明细"},
        {"教工", "幼儿园管理系统.FrmJFTJ", "积分统计"}, {"教工", "幼儿园管理系统.FrmRJGL", "日记管理"},
        {"教工", "幼儿园管理系统.FrmSSGX", "师生关系"},
        {"视频", "幼儿园管理系统.FrmCamera", "摄像头"}, {"视频", "幼儿园管理系统.FrmSPCX", "视频查询"},
        {"视频", "幼儿园管理系统.FrmDisplayImage", "图片浏览"}, {"视频", "幼儿园管理系统.FrmElaom", "高拍仪"},
        {"设置", "幼儿园管理系统.FrmPark", "园区设置"}, {"设置", "幼儿园管理系统.FrmSchool", "学校信息"},
        {"设置", "幼儿园管理系统.FrmBJSZ", "班级设置"}, {"设置", "幼儿园管理系统.FrmBMSZ", "部门设置"},
        {"设置", "幼儿园管理系统.FrmKCSZ", "课程设置"}, {"设置", "幼儿园管理系统.FrmPartitionSettings", "分区设置"},
        {"设置", "幼儿园管理系统.FrmOption", "选项"}, {"设置", "幼儿园管理系统.FrmGNMK", "功能模块"},
        {"设置", "幼儿园管理系统.FrmSwitch", "切换小区"}, {"设置", "幼儿园管理系统.FrmDesign", "报表设计"},
        {"设置", "幼儿园管理系统.FrmDataSet", "数据库设置"},
        {"系统", "PublicDll.FrmLogin, PublicDll", "登录"}, {"系统", "PublicDll.FrmReg, PublicDll", "注册"},
        {"系统", "PublicDll.FrmUser, PublicDll", "用户管理"}, {"系统", "PublicDll.FrmQXFP, PublicDll", "权限分配"},
        {"系统", "PublicDll.FrmCZRZ, PublicDll", "操作日志"}, {"系统", "PublicDll.FrmXGMM, PublicDll", "修改密码"},
        {"系统", "PublicDll.FrmSJZD, PublicDll", "数据字典"}, {"系统", "PublicDll.FrmDataSet, PublicDll", "连接设置"},
        {"系统", "PublicDll.FrmBakUp, PublicDll", "数据备份"},
        {"物资", "Goods.FrmSPRK, Goods", "商品入库"}, {"物资", "Goods.FrmSPRKCX, Goods", "商品入库查询"},
        {"物资", "Goods.FrmSPCK, Goods", "商品出库"}, {"物资", "Goods.FrmSPCKCX, Goods", "商品出库查询"},
        {"物资", "Goods.FrmSPKC, Goods", "商品库存"}, {"物资", "Goods.FrmSYCX, Goods", "损益查询"},
        {"物资", "Goods.FrmWZRK, Goods", "物资入库"}, {"物资", "Goods.FrmRKCX, Goods", "入库查询"},
        {"物资", "Goods.FrmWZCK, Goods", "物资出库"}, {"物资", "Goods.FrmCKCX, Goods", "出库查询"},
        {"物资", "Goods.FrmWZKC, Goods", "物资库存"}, {"物资", "Goods.FrmWZML, Goods", "物资目录"},
        {"物资", "Goods.FrmWZMXZ, Goods", "物资明细账"}, {"物资", "Goods.FrmKFSZ, Goods", "库房设置"},
        {"物资", "Goods.FrmGHDW, Goods", "供货单位"}, {"物资", "Goods.FrmCXDW, Goods", "出库单位"},
        {"物资", "Goods.FrmDesign, Goods", "报表设计"}}

    ' Module switch (FrmGNMK, ModuleOn) and the menu it shows or hides.
    Private Shared ReadOnly Modules As String(,) = {
        {"SP", "视频"}, {"JK", "健康"}, {"PJ", "评价"}, {"JG", "教工"}, {"KQHS", "考勤"}, {"WZGL", "物资"}}

    ''' <summary>
    ''' Menus are built in two passes. The first creates every group and item. The second can then
    ''' show or hide the groups that exist.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i = 0 To MenuItems.GetUpperBound(0)
            ' A name without an assembly part, such as "幼儿园管理系统.FrmYEGL", is looked up in this
            ' program's assembly. Rows ending in ", PublicDll" or ", Goods" name their assembly.
            Dim t As Type = Type.GetType(MenuItems(i, 1))
            Dim title = MenuItems(i, 0)
            ' Groups are matched by text among the top-level menu items. The first row with a new
            ' title creates that group, so groups appear in order of first use: 幼儿 (row 0), 考勤
            ' (row 4), 健康 (row 5), 评价 (row 8), 收费 (row 14), then 教工, 视频, 设置, 系统 and 物资.
            Dim group = mnuMain.Items.OfType(Of ToolStripMenuItem).FirstOrDefault(Function(m) m.Text = title)
            If group Is Nothing Then
                group = New ToolStripMenuItem(title)
                mnuMain.Items.Add(group)
            End If
            ' The Type is kept in Tag rather than a form instance, so OpenForm builds a new window
            ' on each click.
            Dim item As New ToolStripMenuItem(MenuItems(i, 2)) With {.Tag = t}
            AddHandler item.Click, AddressOf OpenForm
            group.DropDownItems.Add(item)
        Next
        ' This pass needs the group titles from the first pass. For example, with {"SP", "视频"},
        ' the 视频 group's visibility follows ModuleOn("SP"). A title with no matching group is
        ' skipped.
        For i = 0 To Modules.GetUpperBound(0)
            Dim title = Modules(i, 1)
            Dim group = mnuMain.Items.OfType(Of ToolStripMenuItem).FirstOrDefault(Function(m) m.Text = title)
            ' ModuleOn returns True when Module.xml is missing or has no element for the key, so
            ' every group stays visible until FrmGNMK switches one off.
            If group IsNot Nothing Then group.Visible = ModuleOn(Modules(i, 0))
        Next
    End Sub

    ''' <summary>Opens the form of the clicked menu item under its title.</summary>
    Private Sub OpenForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim item = DirectCast(sender, ToolStripMenuItem)
        ' Each click creates a new window through the form's parameterless constructor, so
        ' clicking twice opens two copies.
        Dim frm = DirectCast(Activator.CreateInstance(DirectCast(item.Tag, Type)), Form)
        ' The menu caption replaces whatever title the form's constructor set.
        frm.Text = item.Text
        ' Show opens the window modeless and without an owner, so the main window stays usable.
        frm.Show()
    End Sub

End Class
