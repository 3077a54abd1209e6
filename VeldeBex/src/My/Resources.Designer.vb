' My.Resources of the program: the images of My/Resources.resx (manifest VeldeBex.Resources).
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("VeldeBex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property play_20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("play_20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pause_20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pause_20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete_20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete_20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mas_20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mas_20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MiCyberOnline24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MiCyberOnline24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MiCyberOffline24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MiCyberOffline24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aceptar24_Wh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aceptar24_Wh", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info24_red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info24_red", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rdb_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rdb_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rdb_off() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rdb_off", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
