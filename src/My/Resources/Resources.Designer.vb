Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SelviTor.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _1() As String
            Get
                Return ResourceManager.GetString("_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10() As String
            Get
                Return ResourceManager.GetString("_10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10a() As String
            Get
                Return ResourceManager.GetString("_10a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10an() As String
            Get
                Return ResourceManager.GetString("_10an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10b() As String
            Get
                Return ResourceManager.GetString("_10b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10c() As String
            Get
                Return ResourceManager.GetString("_10c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10d() As String
            Get
                Return ResourceManager.GetString("_10d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1a() As String
            Get
                Return ResourceManager.GetString("_1a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1an() As String
            Get
                Return ResourceManager.GetString("_1an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1b() As String
            Get
                Return ResourceManager.GetString("_1b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1c() As String
            Get
                Return ResourceManager.GetString("_1c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1d() As String
            Get
                Return ResourceManager.GetString("_1d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2() As String
            Get
                Return ResourceManager.GetString("_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2a() As String
            Get
                Return ResourceManager.GetString("_2a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2an() As String
            Get
                Return ResourceManager.GetString("_2an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2b() As String
            Get
                Return ResourceManager.GetString("_2b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2c() As String
            Get
                Return ResourceManager.GetString("_2c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2d() As String
            Get
                Return ResourceManager.GetString("_2d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3() As String
            Get
                Return ResourceManager.GetString("_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3a() As String
            Get
                Return ResourceManager.GetString("_3a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3an() As String
            Get
                Return ResourceManager.GetString("_3an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3b() As String
            Get
                Return ResourceManager.GetString("_3b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3c() As String
            Get
                Return ResourceManager.GetString("_3c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3d() As String
            Get
                Return ResourceManager.GetString("_3d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4() As String
            Get
                Return ResourceManager.GetString("_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4a() As String
            Get
                Return ResourceManager.GetString("_4a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4an() As String
            Get
                Return ResourceManager.GetString("_4an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4b() As String
            Get
                Return ResourceManager.GetString("_4b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4c() As String
            Get
                Return ResourceManager.GetString("_4c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4d() As String
            Get
                Return ResourceManager.GetString("_4d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5() As String
            Get
                Return ResourceManager.GetString("_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5a() As String
            Get
                Return ResourceManager.GetString("_5a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5an() As String
            Get
                Return ResourceManager.GetString("_5an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5b() As String
            Get
                Return ResourceManager.GetString("_5b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5c() As String
            Get
                Return ResourceManager.GetString("_5c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5d() As String
            Get
                Return ResourceManager.GetString("_5d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6() As String
            Get
                Return ResourceManager.GetString("_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6a() As String
            Get
                Return ResourceManager.GetString("_6a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6an() As String
            Get
                Return ResourceManager.GetString("_6an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6b() As String
            Get
                Return ResourceManager.GetString("_6b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6c() As String
            Get
                Return ResourceManager.GetString("_6c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6d() As String
            Get
                Return ResourceManager.GetString("_6d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7() As String
            Get
                Return ResourceManager.GetString("_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7a() As String
            Get
                Return ResourceManager.GetString("_7a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7an() As String
            Get
                Return ResourceManager.GetString("_7an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7b() As String
            Get
                Return ResourceManager.GetString("_7b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7c() As String
            Get
                Return ResourceManager.GetString("_7c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7d() As String
            Get
                Return ResourceManager.GetString("_7d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8() As String
            Get
                Return ResourceManager.GetString("_8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8a() As String
            Get
                Return ResourceManager.GetString("_8a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8an() As String
            Get
                Return ResourceManager.GetString("_8an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8b() As String
            Get
                Return ResourceManager.GetString("_8b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8c() As String
            Get
                Return ResourceManager.GetString("_8c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8d() As String
            Get
                Return ResourceManager.GetString("_8d", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9() As String
            Get
                Return ResourceManager.GetString("_9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9a() As String
            Get
                Return ResourceManager.GetString("_9a", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9an() As String
            Get
                Return ResourceManager.GetString("_9an", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9b() As String
            Get
                Return ResourceManager.GetString("_9b", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9c() As String
            Get
                Return ResourceManager.GetString("_9c", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9d() As String
            Get
                Return ResourceManager.GetString("_9d", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property background_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background blue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property background_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property background_purple() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background purple", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property background_red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("background red", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property button_pressed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button pressed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property button_unpressed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button unpressed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property numberofquestions() As String
            Get
                Return ResourceManager.GetString("numberofquestions", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property The_Simpsons() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("The_Simpsons", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property unhover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("unhover", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistaclose1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistaclose1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistaclose2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistaclose2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistaclose3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistaclose3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistamax1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistamax1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistamax2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistamax2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistamax3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistamax3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistamin1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistamin1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistamin2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistamin2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property vistamin3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vistamin3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
