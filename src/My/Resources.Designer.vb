Namespace My.Resources

    'The project's own resources (My\Resources.resx): the background images that the forms show.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Office_Tools.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property google_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("google_logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Office_Tools() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Office_Tools"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
