Imports System.IO
Imports Goods

''' <summary>Report and Excel helpers of the goods forms.</summary>
Public Class ReportTests

    ''' <summary>The stock query template ships beside the program; the query's rows and the header go into the report.</summary>
    <Fact>
    Public Sub DataAndHeaderGoIntoReport()
        Dim report As gregn6Lib.GridppReport = Nothing
        initGridPPReport(report, Path.Combine(BaseSetting.getApplicationPath, "xml\printKCCX.grf"))
        Assert.True(OpenTemplate(report))
        TestDb.Init()
        Dim data = New Database().GetDataTable("select 'A1' as pzh, 2 as sl union all select 'A2', null order by 1")
        DBDataToReport("实验幼儿园", data, report)
        Assert.Equal("实验幼儿园", report.Title)
        Assert.Equal(2, report.Records.Rows.Count)
        Assert.Equal("A2", report.FieldByName("PZH").Value)
        Assert.Equal({"A1", "2"}, report.Records.Rows(0).ItemArray.Select(Function(v) v.ToString))
        Assert.True(IsDBNull(report.Records.Rows(1)("sl")))
    End Sub

    <Fact>
    Public Sub MissingTemplateRefusesPrint()
        Dim report As gregn6Lib.GridppReport = Nothing
        initGridPPReport(report, Path.Combine(BaseSetting.getApplicationPath, "xml", "none.grf"))
        Assert.False(OpenTemplate(report))
    End Sub

    <Fact>
    Public Sub PrintExcelWritesHeadersAndRows()
        Dim dt As New DataTable
        dt.Columns.Add("PZH")
        dt.Columns.Add("SL", GetType(Integer))
        dt.Rows.Add("CK<1>", 5)
        Dim frm As New Form
        Dim dgv As New DataGridView With {.DataSource = dt}
        frm.Controls.Add(dgv)
        TestDb.Show(frm)
        dgv.Columns(1).HeaderText = "数量"
        Dim since = Now.AddSeconds(-1)
        ' The export ends in a message box saying where.
        TestDb.AnswerBoxes(DialogResult.OK)
        PrintExcel(dgv, "出库查询")
        frm.Close()
        Dim file = New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)).GetFiles("出库查询*.xls").Single(Function(f) f.LastWriteTime >= since)
        Dim html = IO.File.ReadAllText(file.FullName)
        file.Delete()
        Assert.Contains("<caption>出库查询</caption><tr><th>PZH</th><th>数量</th></tr><tr><td>CK&lt;1&gt;</td><td>5</td></tr>", html)
    End Sub
End Class
