Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_962() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_962", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_963() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_963", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_964() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_964", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_965() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_965", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_966() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_966", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_967() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_967", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_968() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_968", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_969() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_969", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_97", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_970() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_970", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_971() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_971", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_972() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_972", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_973() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_973", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_974() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_974", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_975() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_975", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_976() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_976", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_977() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_977", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_978() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_978", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_979() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_979", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_980() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_980", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_981() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_981", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_982() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_982", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_983() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_983", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_984() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_984", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_985() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_985", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_986() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_986", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_987() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_987", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_988() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_988", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_989() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_989", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_99() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_99", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_990() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_990", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_991() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_991", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_992() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_992", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_993() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_993", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_994() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_994", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_995() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_995", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_996() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_996", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_997() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_997", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_998() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_998", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_999() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_999", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1008", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1009", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1010", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1012", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1013", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1015", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1017", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1019", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1020", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1021() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1021", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1022", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1023() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1023", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1024() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1024", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1025() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1025", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1026() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1026", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1027() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1027", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1028() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1028", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1029() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1029", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1030", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1031() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1031", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1032", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1033() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1033", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1034() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1034", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1035() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1035", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1036() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1036", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1037() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1037", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1038() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1038", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1039() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1039", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1040", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1041() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1041", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1042() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1042", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1043() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1043", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1044() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1044", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1045() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1045", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1046() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1046", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1047() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1047", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1048() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1048", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1049() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1049", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_105", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1051() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1051", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1052() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1052", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1053() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1053", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1054() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1054", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1055() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1055", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1056() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1056", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1057() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1057", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1058() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1058", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1059() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1059", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_106", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref_1060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref_1060", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
    End Class
End Namespace
