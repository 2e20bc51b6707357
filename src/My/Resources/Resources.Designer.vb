Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property AngryDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AngryDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property AwayDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AwayDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bg_inner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg inner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bg_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BrbDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BrbDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property BusyDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BusyDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ConfusedDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConfusedDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property HappyDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HappyDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property inner_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("inner small", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property line() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("line", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property LunchDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LunchDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ok_button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok button", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property OnlineDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OnlineDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property PhoneDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PhoneDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property SadDP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SadDP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
