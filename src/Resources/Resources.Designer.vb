Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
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
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public ReadOnly Property foster10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster1021() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster1021", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster1121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster1121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster1221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster1221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster132", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster1321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster1321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster1322() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster1322", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster50imposte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster50imposte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster5complet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster5complet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster62", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster81", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster9complet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster9complet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property foster9complet1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foster9complet1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fosterpresto50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fosterpresto50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fosterpresto50impost() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fosterpresto50impost", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fosterpresto50impost4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fosterpresto50impost4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property fostersimple_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fostersimple ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property htyr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("htyr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property porte3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("porte3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property porte3complet3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("porte3complet3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property portedouble1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portedouble1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property portedoublecomplet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portedoublecomplet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property type4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("type4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
