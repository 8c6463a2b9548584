Namespace My.Resources

    ''' <summary>
    ''' The pictures of the pages. The image files are not part of the sources, so each is a blank
    ''' placeholder of the size the pages show it at.
    ''' </summary>
    Friend Module Resources

        ''' <summary>
        ''' Each call builds a new 24 by 24 bitmap in the default 32-bit ARGB format with every
        ''' pixel zero, so it is fully transparent; nothing is cached between calls.
        ''' </summary>
        Private Function Blank() As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(24, 24)
        End Function

        ''' <summary>
        ''' Like every property below, each read returns a distinct Bitmap from Blank, so a control
        ''' that disposes the one it got leaves images held by other controls untouched.
        ''' </summary>
        Friend ReadOnly Property 关闭灰() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property 关闭红() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        ''' <summary>
        ''' LeftNew, RightNew and their Red forms share the 24 by 24 size and identical content, so
        ''' switching a control between a normal and a red image changes neither its look nor its
        ''' image size.
        ''' </summary>
        Friend ReadOnly Property LeftNew() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property RightNew() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property 加页1() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property LeftNewRed() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property RightNewRed() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        ''' <summary>
        ''' move and movered likewise return equal, empty images.
        ''' </summary>
        Friend ReadOnly Property move() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property 加页2() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        ''' <summary>
        ''' Same content as 开关_断, so a page toggling between the two images shows no visible change.
        ''' </summary>
        Friend ReadOnly Property 开关_合() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property movered() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

    End Module
End Namespace
