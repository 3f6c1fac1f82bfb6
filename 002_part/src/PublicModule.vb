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


    ' == issue 9: forms S-Z ==


    ' == issue 10: device ==
    ' Whether a camera window is open, and which, for the parts that reach the camera.
    Public Class NetSrv
        Public Shared IsCameraOpen As Boolean
        Public Shared Camera As FrmCamera
    End Class

End Module
