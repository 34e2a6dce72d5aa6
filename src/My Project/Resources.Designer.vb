Namespace My.Resources

    'The project's resources, embedded from Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Sacred3TALREFEN.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property BassMOD_Net() As Byte()
            Get
                Return CType(ResourceManager.GetObject("BassMOD_Net"), Byte())
            End Get
        End Property

        Friend ReadOnly Property deviatedTALREFEN2() As Byte()
            Get
                Return CType(ResourceManager.GetObject("deviatedTALREFEN2"), Byte())
            End Get
        End Property

        Friend ReadOnly Property music() As Byte()
            Get
                Return CType(ResourceManager.GetObject("music"), Byte())
            End Get
        End Property
    End Module
End Namespace
