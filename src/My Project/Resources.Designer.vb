Namespace My.Resources

    ''' <summary>
    '''   A strongly-typed resource class, for looking up localized strings, etc.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DrasaRex.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property but0s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but0s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but1s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but1s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but2s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but2s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but3s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but3s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but4s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but4s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but5s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but5s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but6s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but6s", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property but_off() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("but_off", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tlo_dosers66() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tlo_dosers66", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
