Namespace My.Resources
    ''' <summary>The program's images.</summary>
    Friend Module Resources
        ''' <summary>The New button's hover image (a blank placeholder), one image, so that a
        ''' button showing it can be told by reference.</summary>
        Friend ReadOnly Property _new_over As System.Drawing.Bitmap
            Get
                Return newOver
            End Get
        End Property
        Private ReadOnly newOver As New System.Drawing.Bitmap(16, 16)
    End Module
End Namespace
