Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_649() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_649", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_65", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_650() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_650", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_651() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_651", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_652() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_652", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_653() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_653", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_654() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_654", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_655() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_655", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_656() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_656", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_657() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_657", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_658() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_658", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_659() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_659", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_66", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_660() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_660", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_661() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_661", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_662() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_662", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_663() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_663", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_664() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_664", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_665() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_665", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_666() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_666", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_667() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_667", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_668() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_668", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_669() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_669", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_670() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_670", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_671() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_671", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_672() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_672", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_673() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_673", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_674() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_674", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_675() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_675", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_676() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_676", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_677() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_677", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_678() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_678", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_679() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_679", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_68", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_680() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_680", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_681() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_681", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_682() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_682", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_683() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_683", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_684() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_684", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_685() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_685", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_686() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_686", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_687() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_687", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_688() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_688", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_689() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_689", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_69", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_690() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_690", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_691() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_691", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_692() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_692", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_693() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_693", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_694() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_694", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_695() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_695", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_696() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_696", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_697() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_697", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_698() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_698", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_699() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_699", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_700() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_700", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_701() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_701", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_702() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_702", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_703() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_703", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_704() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_704", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_705() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_705", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_706() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_706", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_707() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_707", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_708() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_708", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_709() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_709", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_710() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_710", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_711() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_711", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_712() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_712", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_713() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_713", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_714() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_714", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_715() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_715", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_716() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_716", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_717() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_717", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_718() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_718", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_719() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_719", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_720() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_720", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_721() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_721", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_722() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_722", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_723() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_723", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_724() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_724", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_725() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_725", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_726() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_726", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_727() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_727", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_728() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_728", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_729() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_729", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_73", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_730() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_730", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_731() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_731", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_732() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_732", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_733() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_733", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_734() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_734", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_735() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_735", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_736() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_736", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_737() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_737", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_738() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_738", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_739() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_739", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_740() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_740", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_741() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_741", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_742() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_742", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_743() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_743", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_744() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_744", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_745() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_745", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_746() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_746", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_747() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_747", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_748() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_748", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_749() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_749", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_750() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_750", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_751() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_751", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_752() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_752", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
