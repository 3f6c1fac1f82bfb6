' Stand-in for Utils, an outside helper library that can't be had here: the members the code calls.
Namespace Global.Utils
    Public Class DgvToExcel
        Public Sub DgvToExcel(ByVal dgv As DataGridView)
        End Sub
    End Class

    Public Class Utility
        Public Shared Sub ShowPopupWindow(ByVal InputMode As Integer, ByVal LinkChannel As String)
        End Sub
    End Class
End Namespace
