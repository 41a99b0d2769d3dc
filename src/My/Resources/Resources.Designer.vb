Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Buchstabiertafel.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property _0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _F() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_F", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _G() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_G", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _I() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_I", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _J() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_J", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _K() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_K", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_L", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_N", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _O() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_O", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _P() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_P", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _Q() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_Q", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_S", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_T", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _U() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_U", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_W", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _X() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_X", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _Y() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_Y", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _Z() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_Z", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property A() As String
            Get
                Return ResourceManager.GetString("A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property ABC() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ABC", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property ait() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ait", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property alfah() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("alfah", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property B() As String
            Get
                Return ResourceManager.GetString("B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property brawo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("brawo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property C() As String
            Get
                Return ResourceManager.GetString("C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property D() As String
            Get
                Return ResourceManager.GetString("D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property deltah() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("deltah", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property E() As String
            Get
                Return ResourceManager.GetString("E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property ecko() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ecko", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property exreh() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("exreh", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property F() As String
            Get
                Return ResourceManager.GetString("F", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property five() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("five", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property fower() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("fower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property foxtrott() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("foxtrott", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property G() As String
            Get
                Return ResourceManager.GetString("G", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property golf() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("golf", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property H() As String
            Get
                Return ResourceManager.GetString("H", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Header() As String
            Get
                Return ResourceManager.GetString("Header", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property hotell() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("hotell", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property I() As String
            Get
                Return ResourceManager.GetString("I", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property indiah() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("indiah", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Info() As String
            Get
                Return ResourceManager.GetString("Info", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property InfoClick() As String
            Get
                Return ResourceManager.GetString("InfoClick", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property InfoUpdate() As String
            Get
                Return ResourceManager.GetString("InfoUpdate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property J() As String
            Get
                Return ResourceManager.GetString("J", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property jengki() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jengki", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property juhliett() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("juhliett", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property juniform() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("juniform", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property K() As String
            Get
                Return ResourceManager.GetString("K", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property kibeck() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("kibeck", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property kilo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("kilo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property L() As String
            Get
                Return ResourceManager.GetString("L", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property limah() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("limah", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_IMO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_IMO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property M() As String
            Get
                Return ResourceManager.GetString("M", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property meik() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("meik", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property N() As String
            Get
                Return ResourceManager.GetString("N", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property niner() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("niner", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property nowemmber() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("nowemmber", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property O() As String
            Get
                Return ResourceManager.GetString("O", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property osskar() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("osskar", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property P() As String
            Get
                Return ResourceManager.GetString("P", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property papah() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("papah", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Q() As String
            Get
                Return ResourceManager.GetString("Q", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property R() As String
            Get
                Return ResourceManager.GetString("R", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property romio() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("romio", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property S() As String
            Get
                Return ResourceManager.GetString("S", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ScreenWarning() As String
            Get
                Return ResourceManager.GetString("ScreenWarning", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property SeriousError() As String
            Get
                Return ResourceManager.GetString("SeriousError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property seven() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("seven", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property six() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("six", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property ssierrah() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ssierrah", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property suhluh() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("suhluh", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property T() As String
            Get
                Return ResourceManager.GetString("T", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property tanggo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("tanggo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property terminate() As String
            Get
                Return ResourceManager.GetString("terminate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Title() As String
            Get
                Return ResourceManager.GetString("Title", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property too() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("too", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property tree() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("tree", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property tschahli() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("tschahli", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property U() As String
            Get
                Return ResourceManager.GetString("U", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UpdateQuestion1() As String
            Get
                Return ResourceManager.GetString("UpdateQuestion1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property UpdateQuestion2() As String
            Get
                Return ResourceManager.GetString("UpdateQuestion2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property V() As String
            Get
                Return ResourceManager.GetString("V", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property W() As String
            Get
                Return ResourceManager.GetString("W", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property wicktor() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("wicktor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property wisski() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("wisski", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property wun() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("wun", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property X() As String
            Get
                Return ResourceManager.GetString("X", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Y() As String
            Get
                Return ResourceManager.GetString("Y", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property Z() As String
            Get
                Return ResourceManager.GetString("Z", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property zeero() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("zeero", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
