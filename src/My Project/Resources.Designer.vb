' Placeholder: the header art (header3, header41) is not in the project. Each property gives a
' blank, transparent 1x1 bitmap so that the forms build and run; put the real images here.
Namespace My.Resources
    Friend Module Resources
        Friend ReadOnly Property header3() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(1, 1)
            End Get
        End Property

        Friend ReadOnly Property header41() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(1, 1)
            End Get
        End Property
    End Module
End Namespace
