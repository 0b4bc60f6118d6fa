Option Strict On
Option Explicit On

Imports Pencil
Imports System

Namespace Global.App
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module Resources2
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("App.Resources2", GetType(Resources2).Assembly)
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
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property about1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("about1", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("aid", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property back33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("back33", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backspace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("backspace", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property book() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("book", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bulb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("bulb", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clearText() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("clearText", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property closeButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("closeButton", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property downArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("downArrow", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property englishL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("englishL", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property EnglishWords() As String
            Get
                Return ResourceManager.GetString("EnglishWords", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exitButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("exitButton", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property globe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("globe", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property google() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("google", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guess1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("guess1", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guess2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("guess2", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guess3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("guess3", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guess4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("guess4", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guess5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("guess5", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property guess6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("guess6", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property heart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("heart", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("home", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("loading1", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property menu_backbground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("menu_backbground", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miniview_Panel_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("miniview Panel back", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miniviewO3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("miniviewO3", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miniviewOff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("miniviewOff", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miniviewOn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("miniviewOn", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miniviewU() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("miniviewU", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property myKeyboard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("myKeyboard", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property officeImage1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("officeImage1", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property officeImage2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("officeImage2", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property officeImage3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("officeImage3", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property OfficeWordList() As String
            Get
                Return ResourceManager.GetString("OfficeWordList", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property question() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("question", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("report", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property screen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("screen", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property settings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("settings", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sinhalaL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("sinhalaL", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide1", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide2", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide3", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide4", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide5", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide6", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property slide7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("slide7", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SplashScreen10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("SplashScreen10", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tray() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("tray", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property upArrow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("upArrow", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property user() As System.Drawing.Bitmap
            Get
                Dim obj As Object = CType(ResourceManager.GetObject("user", resourceCulture),Object)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property WordList() As String
            Get
                Return ResourceManager.GetString("WordList", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
