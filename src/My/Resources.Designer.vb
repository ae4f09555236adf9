Namespace My.Resources

    ''' <summary>
    ''' Accesso tipizzato alle immagini di Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("radioTest.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Control_Panel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Control_Panel"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _esci() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_esci"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Security1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Security1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Printer_Text() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Printer_Text"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
