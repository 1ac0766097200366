Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FlagScholar.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property afghanistan_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("afghanistan_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property afghanistan_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("afghanistan_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property afghanistan_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("afghanistan_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alabama_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alabama_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alabama_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alabama_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alabama_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alabama_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alaska_shp_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alaska_shp_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property albania_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("albania_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Albania_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Albania_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property albania_rtf1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("albania_rtf1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property albania_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("albania_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alberta_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alberta_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alberta_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alberta_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alberta_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alberta_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aleutian_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aleutian_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property algeria_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("algeria_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property algeria_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("algeria_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property algeria_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("algeria_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property american_samoa_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("american_samoa_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property american_samoa_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("american_samoa_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property american_samoa_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("american_samoa_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property andaman_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("andaman_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property andaman_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("andaman_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property andaman_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("andaman_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property andorra_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("andorra_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property andorra_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("andorra_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property andorra_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("andorra_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property angola_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("angola_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property angola_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("angola_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property angola_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("angola_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property anguilla_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("anguilla_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property anguilla_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("anguilla_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property anguilla_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("anguilla_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property antarctica_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("antarctica_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property antarctica_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("antarctica_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property antigua_and_barbuda_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("antigua_and_barbuda_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property antigua_and_barbuda_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("antigua_and_barbuda_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property antigua_and_barbuda_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("antigua_and_barbuda_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property antigua_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("antigua_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property argentina_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("argentina_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property argentina_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("argentina_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property argentina_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("argentina_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arizona_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arizona_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arizona_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arizona_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arizona_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arizona_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arkansas_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arkansas_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arkansas_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arkansas_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property arkansas_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arkansas_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armenia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armenia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Armenia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Armenia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property armenia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armenia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aruba_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aruba_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aruba_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aruba_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aruba_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aruba_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ascension_island_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ascension_island_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ascension_island_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ascension_island_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
    End Module
End Namespace
