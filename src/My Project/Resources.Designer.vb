Namespace My.Resources

    'Strongly-typed access to the images in Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("guitarteacher.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property gnome_logout() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gnome_logout"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gnome_web_browser() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gnome_web_browser"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logovaltalin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logovaltalin"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
