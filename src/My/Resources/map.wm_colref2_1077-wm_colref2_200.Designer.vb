Namespace My.Resources

    Partial Friend Class map

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_1077() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_1077", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_1078() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_1078", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_1079() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_1079", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_108() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_108", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_1080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_1080", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_109", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_112", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_113", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_114", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_115", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_116", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_117", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_118", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_119", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_120", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_121", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_122", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_123", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_124", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_125", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_126", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_127", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_129", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_130", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_131", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_132", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_133", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_134", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_135", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_136", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_137", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_138", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_139", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_140", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_141", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_142", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_143", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_144", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_145", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_146", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_147", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_148", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_149", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_151", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_152", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_153", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_154", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_155", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_156", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_157", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_158", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_159", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_160", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_162", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_163", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_164", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_165", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_166", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_167", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_168", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_169", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_170", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_171", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_172", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_173", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_174", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_175", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_176", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_177", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_178", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_179", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_180", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_181", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_182", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_183", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_184", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_185", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_186", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_187", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_188", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_189", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_190", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_191", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_192", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_193", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_194", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_195", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_196", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_197", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_198", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_199", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
