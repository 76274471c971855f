' Stands in for the generated My.Resources module: LED images and diagrams (placeholder PNGs in src/Resources).

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ALLETO.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property green_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green_16_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green_16_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green_24_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("green_24_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red_16_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red_16_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property red_24_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("red_24_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_16_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_16_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue_24_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_24_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellow_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellow_24", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellow_24_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellow_24_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellow_16_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellow_16_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ATWC_CASCADE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ATWC_CASCADE", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ATWC_WarmWeather() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ATWC_WarmWeather", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
