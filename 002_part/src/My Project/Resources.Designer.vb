Namespace My.Resources
    ''' <summary>The program's images.</summary>
    Friend Module Resources
        ''' <summary>The New button's hover image (a blank placeholder).</summary>
        Friend ReadOnly Property _new_over As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(16, 16)
            End Get
        End Property
    End Module
End Namespace
