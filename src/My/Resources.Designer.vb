Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TwittXClient.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Cancel21() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancel21", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ExternalRecurrence() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ExternalRecurrence", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Recurrence() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recurrence", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Redo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Redo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Twitterxd() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Twitterxd", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filesaveas() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filesaveas", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filesaveas1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filesaveas1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property find() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("find", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property find2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("find2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loading20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loading20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bird_group_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bird_group_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Windows_XP_Ringin() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Windows_XP_Ringin", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
