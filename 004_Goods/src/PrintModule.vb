''' <summary>
''' Report and Excel helpers that the goods forms call unqualified.
''' </summary>
Public Module PrintModule

    ''' <summary>Makes the report and loads its template.</summary>
    Public Sub initGridPPReport(ByRef report As gregn6Lib.GridppReport, ByVal templateFile As String)
        report = New gregn6Lib.GridppReport
        report.LoadFromFile(templateFile)
    End Sub

    ''' <summary>Loads the report's template afresh; False when the file is missing.</summary>
    Public Function OpenTemplate(ByVal report As gregn6Lib.GridppReport) As Boolean
        Return report.LoadFromFile(report.FileName)
    End Function

    Public Sub DBDataToReport(ByVal header As String, ByVal data As DataTable, ByVal report As gregn6Lib.GridppReport)
        Utility.DBDataToReport(header, data, report)
    End Sub

    ''' <summary>Gives the print table at least count columns, so that rows with more columns can be copied in by position.</summary>
    Public Sub SetPrintDataColumn(ByVal dt As DataTable, Optional ByVal count As Integer = 0)
        Do While dt.Columns.Count < count
            dt.Columns.Add()
        Loop
    End Sub

    ''' <summary>Writes the grid, under its title, as an HTML table to an .xls file, which Excel opens, and says where.</summary>
    Public Sub PrintExcel(ByVal dgv As DataGridView, ByVal title As String)
        Dim html As New Text.StringBuilder("<table border=1><caption>" & Encode(title) & "</caption><tr>")
        For Each c As DataGridViewColumn In dgv.Columns
            If c.Visible Then html.Append("<th>" & Encode(c.HeaderText) & "</th>")
        Next
        For Each r As DataGridViewRow In dgv.Rows
            If r.IsNewRow Then Continue For
            html.Append("</tr><tr>")
            For Each c As DataGridViewColumn In dgv.Columns
                If c.Visible Then html.Append("<td>" & Encode(r.Cells(c.Index).Value) & "</td>")
            Next
        Next
        html.Append("</tr></table>")
        Excel(html.ToString, title)
    End Sub

    ''' <summary>Saves the HTML table as an .xls file (name and a time stamp), which Excel opens, and says where.</summary>
    Public Sub Excel(ByVal html As String, Optional ByVal name As String = "")
        Dim file As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), name & Now.ToString("yyyyMMddHHmmss") & ".xls")
        IO.File.WriteAllText(file, "<html><head><meta charset=""utf-8""></head><body>" & html & "</body></html>", Text.Encoding.UTF8)
        MsgBox("已导出到：" & file, MsgBoxStyle.Information, "导出Excel")
    End Sub

    Public Function Encode(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
    End Function

End Module

Public Class BaseSetting

    ''' <summary>The program's folder, ending in a separator.</summary>
    Public Shared Function getApplicationPath() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    Public Shared Function Left(ByVal str As String, ByVal length As Integer) As String
        Return Strings.Left(str, length)
    End Function

End Class

Partial Public Class Utility

    ''' <summary>
    ''' Puts the rows of data into the report's records, each column into the field of its name
    ''' (added when the template has none), and the header as the report's title.
    ''' </summary>
    Friend Shared Sub DBDataToReport(ByVal header As String, ByVal data As DataTable, ByVal report As gregn6Lib.GridppReport)
        Dim matches As New List(Of FieldMatch)
        For i As Integer = 0 To data.Columns.Count - 1
            Dim m As FieldMatch
            m.grField = If(report.FieldByName(data.Columns(i).ColumnName), report.AddField(data.Columns(i).ColumnName))
            m.MatchColumnIndex = i
            matches.Add(m)
        Next

        report.Records.Clear()
        For Each dr As DataRow In data.Rows
            report.Append()
            For Each m As FieldMatch In matches
                m.grField.Value = dr(m.MatchColumnIndex)
            Next
            report.Post()
        Next
        report.Title = header
    End Sub

End Class
