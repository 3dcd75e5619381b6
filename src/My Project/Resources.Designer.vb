Namespace My.Resources

    ''' <summary>
    ''' The images the form shows, each a PNG embedded from src/Resources.
    ''' </summary>
    Friend Module Resources

        Private Function image(ByVal name As String) As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream(name & ".png"))
        End Function

        Friend ReadOnly Property coildim2() As System.Drawing.Bitmap
            Get
                Return image("coildim2")
            End Get
        End Property

        Friend ReadOnly Property bobbindim2() As System.Drawing.Bitmap
            Get
                Return image("bobbindim2")
            End Get
        End Property

        Friend ReadOnly Property downarrow() As System.Drawing.Bitmap
            Get
                Return image("downarrow")
            End Get
        End Property

        Friend ReadOnly Property uparrow() As System.Drawing.Bitmap
            Get
                Return image("uparrow")
            End Get
        End Property

        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Return image("home")
            End Get
        End Property

        Friend ReadOnly Property Q() As System.Drawing.Bitmap
            Get
                Return image("Q")
            End Get
        End Property

        Friend ReadOnly Property start() As System.Drawing.Bitmap
            Get
                Return image("start")
            End Get
        End Property

        Friend ReadOnly Property _stop() As System.Drawing.Bitmap
            Get
                Return image("stop")
            End Get
        End Property

        Friend ReadOnly Property leftarrow() As System.Drawing.Bitmap
            Get
                Return image("leftarrow")
            End Get
        End Property

        Friend ReadOnly Property rightarrow() As System.Drawing.Bitmap
            Get
                Return image("rightarrow")
            End Get
        End Property

        Friend ReadOnly Property pause() As System.Drawing.Bitmap
            Get
                Return image("pause")
            End Get
        End Property

        Friend ReadOnly Property degreeMinus() As System.Drawing.Bitmap
            Get
                Return image("degreeMinus")
            End Get
        End Property

        Friend ReadOnly Property degreeplus() As System.Drawing.Bitmap
            Get
                Return image("degreeplus")
            End Get
        End Property

        Friend ReadOnly Property CyvaLorlimited_logoS() As System.Drawing.Bitmap
            Get
                Return image("CyvaLorlimited_logoS")
            End Get
        End Property

        Friend ReadOnly Property CyvaLorlimited_logoS1() As System.Drawing.Bitmap
            Get
                Return image("CyvaLorlimited_logoS1")
            End Get
        End Property

    End Module
End Namespace
