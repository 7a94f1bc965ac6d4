Namespace My.Resources

    'The images that Form1.Designer.vb reads through My.Resources, from Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BraraTix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btce() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btce"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property barra() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("barra"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
