' Stand-in for ZalneVio, an outside helper library that can't be had here: the members the code calls.
Namespace Global.ZalneVio
    Public Module ZalneVioStartup
        ''' <summary>The library's start-up; the stand-in has nothing to set up.</summary>
        Public Sub Startup()
        End Sub
    End Module

    <System.Runtime.CompilerServices.Extension>
    Public Module InitDataGridViewEx
        ''' <summary>Styles the grid: whole rows selected, alternate rows shaded.</summary>
        <System.Runtime.CompilerServices.Extension>
        Public Sub JJDataGridView(ByVal dgv As DataGridView)
            dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgv.BackgroundColor = Color.White
            dgv.AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
        End Sub
    End Module
End Namespace
