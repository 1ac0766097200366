Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Class map
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_126", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_127", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_129", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_131", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_132", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_133", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_134", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_135", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_136", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_137", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_138", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_139", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_141", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_143", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_146", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_147", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_148", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_151", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_152", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_153", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_154", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_155", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_156", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_157", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_158", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_159", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_161", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_163", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_164", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_165", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_166", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_167", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_168", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_169", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_171", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_172", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_173", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_174", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_175", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_176", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_177", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_178", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_179", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_181", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_182", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_183", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_184", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_185", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_186", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_187", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_188", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_189", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_191", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_192", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_193", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_194", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_195", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_196", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_197", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_198", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_199", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_200", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_203", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_204", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_205", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_206", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_207", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_208", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_209", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_212", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_214", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_215", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_216", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_217", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_218", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_222", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_223", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_224", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_225", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_226", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_227", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_228", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_229", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
