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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("APIFloodFill.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property gimi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__1_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__10_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__10_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__11_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__11_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__12_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__12_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__13_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__13_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__14_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__14_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__15_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__15_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__16_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__16_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__17_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__17_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__18_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__18_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__19_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__19_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__2_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__20_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__20_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__21_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__21_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__22_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__22_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__23_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__23_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__24_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__24_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__25_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__25_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__26_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__26_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__27_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__27_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__28_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__28_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__29_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__29_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__3_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__3_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__30_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__30_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__31_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__31_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__32_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__32_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__33_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__33_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__34_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__34_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__35_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__35_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__36_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__36_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__37_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__37_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__38_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__38_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__39_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__39_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__4_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__4_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__5_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__5_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__6_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__6_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__7_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__7_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__8_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__8_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gimi__9_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gimi__9_", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
