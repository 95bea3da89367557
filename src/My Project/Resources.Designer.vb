Option Strict On
Option Explicit On

Namespace My.Resources

    'A strongly-typed resource class, for looking up localized strings, images, etc.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MetroTextual.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property metrotextual1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("metrotextual1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property htmlicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("htmlicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cssicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cssicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xmlicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("xmlicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phpicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("phpicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property txticon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("txticon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sqlicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sqlicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property unknownicon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("unknownicon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property closeWhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("closeWhite", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property closeWhiteBright() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("closeWhiteBright", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forward() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forward", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forwardWhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forwardWhite", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minimize", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimizeWhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minimizeWhite", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
