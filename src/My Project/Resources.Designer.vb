Namespace My.Resources

    'A strongly-typed resource class, for looking up the pictures and sounds in Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        'Returns the cached ResourceManager instance used by this class.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("motorcyclemathracer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Applause() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Applause", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dot11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dot11", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Finish_flag_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Finish_flag_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fireworks1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fireworks1", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fireworks5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fireworks5", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property motorcycle2() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("motorcycle2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property redbikedown() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redbikedown", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property redbikedown3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redbikedown3", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property redbikedown4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redbikedown4", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property redmotorcycle2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redmotorcycle2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property redmotorcycle3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redmotorcycle3", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property winner() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("winner", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property winner2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("winner2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowbikedown() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowbikedown", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowbikedown4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowbikedown4", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowbikedown5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowbikedown5", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowbikedown6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowbikedown6", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowbikedown7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowbikedown7", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowmotorcycle2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowmotorcycle2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowmotorcycle3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowmotorcycle3", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
