Namespace My.Resources

    ''' <summary>The program's images (My Project\Resources.resx).</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Gold_CsList.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _16_error() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_16_error", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _16_info() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_16_info", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property point_header() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("point_header", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gen_ok_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gen_ok_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gen_ko_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gen_ko_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gen_load_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gen_load_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
