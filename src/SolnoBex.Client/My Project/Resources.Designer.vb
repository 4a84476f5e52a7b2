Namespace My.Resources

    ''' <summary>The images of Resources.resx.</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SolnoBex.Client.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property TigerBlue32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TigerBlue32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property New32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refresh32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Refresh32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Prev32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Prev32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Next32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Next32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Save32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Print32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Print32", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
