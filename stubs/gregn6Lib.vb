' Stand-in for gregn6Lib (Grid++Report 6, a report renderer), which can't be had here.
Namespace Global.gregn6Lib
    Public Interface IGRField
    End Interface

    Public Class Page
        Public Property LeftMargin As Double
        Public Property TopMargin As Double
        Public Property RightMargin As Double
        Public Property BottomMargin As Double
    End Class

    Public Class GridppReport
        Public Function AddPage() As Page
            Return New Page
        End Function

        Public Sub PrintPreview(ByVal showModal As Boolean)
        End Sub
    End Class

    Public Class GRDisplayViewer
        Inherits Control
    End Class
End Namespace

' Stand-in for Axgrdes6Lib (the Grid++Report 6 designer control).
Namespace Global.Axgrdes6Lib
    Public Class AxGRDesigner
        Inherits Control
    End Class
End Namespace
