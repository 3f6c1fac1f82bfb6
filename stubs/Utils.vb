' Stand-in for Utils, an outside helper library that can't be had here: the members the code calls.
Namespace Global.Utils
    Public Class DgvToExcel
        ''' <summary>Writes the grid's headers and rows as an HTML table to an .xls file, which Excel opens, and says where.</summary>
        Public Sub DgvToExcel(ByVal dgv As DataGridView)
            Dim html As New Text.StringBuilder("<html><head><meta charset=""utf-8""></head><body><table border=1><tr>")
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
            html.Append("</tr></table></body></html>")
            Dim file As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Now.ToString("yyyyMMddHHmmss") & ".xls")
            IO.File.WriteAllText(file, html.ToString, Text.Encoding.UTF8)
            MsgBox("已导出到：" & file, MsgBoxStyle.Information, "导出Excel")
        End Sub

        Private Function Encode(ByVal value As Object) As String
            Return Convert.ToString(value).Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
        End Function
    End Class

    Public Class Utility
        ''' <summary>Opens a plain window for the video of the channel.</summary>
        Public Shared Sub ShowPopupWindow(ByVal InputMode As Integer, ByVal LinkChannel As String)
            Dim frm As New Form With {.Text = "视频", .StartPosition = FormStartPosition.CenterScreen}
            frm.Controls.Add(New Label With {.Text = "通道：" & LinkChannel, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            frm.Show()
        End Sub
    End Class
End Namespace
