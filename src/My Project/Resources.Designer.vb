Namespace My.Resources

    ''' <summary>
    ''' The images of the menus, from Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property dischetto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dischetto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property home_next() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("home_next"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Phone2_32x32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Phone2_32x32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property remove() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("remove"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rss() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rss"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property process_accept_48x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("process_accept_48x48"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
