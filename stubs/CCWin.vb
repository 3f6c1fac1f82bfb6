' Stand-in for CCWin (CSkin skin controls), which can't be had here: the skinned controls
' are the plain WinForms controls, and the few CCWin members the forms set are plain properties.
Namespace Global.CCWin
    Public Class SkinClass
        Public Enum ControlState
            Normal
        End Enum
    End Class
End Namespace

Namespace Global.CCWin.SkinControl
    Public Class SkinButton
        Inherits Button
        Public Property BaseColor As Color
        Public Property BorderColor As Color
        Public Property ControlState As CCWin.SkinClass.ControlState
    End Class

    Public Class SkinComboBox
        Inherits ComboBox
    End Class

    Public Class SkinDataGridView
        Inherits DataGridView
        Public Property ColumnFont As Font
        Public Property EnabledHeaderHighlight As Boolean
        Public Property SelectedIndex As Integer
    End Class

    Public Class SkinToolStrip
        Inherits ToolStrip
        Public Sub New()
            MyBase.New(New ToolStripItem() {})
        End Sub
    End Class

    Public Class SkinContextMenuStrip
        Inherits ContextMenuStrip
    End Class
End Namespace
