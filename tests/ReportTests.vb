Imports System.IO
Imports Goods

''' <summary>Report helpers of the goods forms.</summary>
Public Class ReportTests

    ''' <summary>
    ''' Loads none.grf from the application's xml folder into the report; OpenTemplate is expected
    ''' to return False for it.
    ''' </summary>
    <Fact>
    Public Sub MissingTemplateRefusesPrint()
        Dim report As gregn6Lib.GridppReport = Nothing
        initGridPPReport(report, Path.Combine(BaseSetting.getApplicationPath, "xml", "none.grf"))
        Assert.False(OpenTemplate(report))
    End Sub
End Class
