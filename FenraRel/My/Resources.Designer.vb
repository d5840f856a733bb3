Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    '''   A strongly-typed resource class, for looking up the images in Resources.resx.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("FenraRel.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property downloads() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("downloads", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property fileinfo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fileinfo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property forward1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forward1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Help", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("home", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property images() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("images", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property myaccount() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("myaccount", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property New_File1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New_File1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property Open_file() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Open_file", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property page() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("page", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property refresh1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property setting() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("setting", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property share2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("share2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>A blank placeholder image.</summary>
        Friend ReadOnly Property w256h2561390846445leftround256() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("w256h2561390846445leftround256", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
