Namespace My.Resources

    ''' <summary>
    ''' The images the pages name. The first commit holds no image files, so each is a blank
    ''' placeholder.
    ''' </summary>
    Friend Module Resources

        ''' <summary>
        ''' Every getter here builds a new 32 by 32 Bitmap on each call, so two reads never return
        ''' the same object. Each returned Bitmap belongs to the caller, who may dispose it without
        ''' affecting later reads.
        ''' </summary>
        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        ''' <summary>
        ''' 开关_合 and 开关_断 return bitmaps of equal size and content, so a control that swaps between
        ''' them shows no visible change.
        ''' </summary>
        Friend ReadOnly Property 开关_合() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property Logic0() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property logic2() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property saveHS() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property

        Friend ReadOnly Property openfolderHS() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(32, 32)
            End Get
        End Property
    End Module
End Namespace
