' Stand-in for ZalneVio, an outside helper library that can't be had here: the members the code calls.
Namespace Global.ZalneVio
    Public Module ZalneVioStartup
        Public Sub Startup()
        End Sub
    End Module

    <System.Runtime.CompilerServices.Extension>
    Public Module InitDataGridViewEx
        <System.Runtime.CompilerServices.Extension>
        Public Sub JJDataGridView(ByVal dgv As DataGridView)
        End Sub
    End Module
End Namespace
