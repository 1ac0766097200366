Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property australia_shp_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("australia_shp_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property austria_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("austria_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property austria_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("austria_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property austria_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("austria_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property azerbaijan_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("azerbaijan_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property azerbaijan_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("azerbaijan_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property azerbaijan_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("azerbaijan_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property azores_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("azores_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property azores_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("azores_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property azores_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("azores_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bahrain_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bahrain_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bahrain_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bahrain_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bahrain_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bahrain_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bangladesh_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bangladesh_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bangladesh_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bangladesh_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bangladesh_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bangladesh_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property barbados_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barbados_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property barbados_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barbados_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property barbados_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barbados_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belarus_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belarus_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belarus_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belarus_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belarus_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belarus_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belgium_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belgium_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belgium_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belgium_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belgium_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belgium_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belize_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belize_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belize_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belize_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property belize_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("belize_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property benin_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("benin_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property benin_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("benin_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property benin_rtf1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("benin_rtf1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property benin_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("benin_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bermuda_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bermuda_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bermuda_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bermuda_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bermuda_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bermuda_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bhutan_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bhutan_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bhutan_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bhutan_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bhutan_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bhutan_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property blank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bolivia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bolivia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bolivia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bolivia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bolivia_rtrf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bolivia_rtrf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bolivia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bolivia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bonaire_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bonaire_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bonaire_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bonaire_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bonaire_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bonaire_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bosnia_and_hercegovina_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bosnia_and_hercegovina_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bosnia_and_hercegovina_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bosnia_and_hercegovina_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bosnia_and_hercegovina_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bosnia_and_hercegovina_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property botswana_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("botswana_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property botswana_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("botswana_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property botswana_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("botswana_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brazil_shp_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brazil_shp_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property british_columbia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("british_columbia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property british_columbia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("british_columbia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property british_columbia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("british_columbia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property british_virgin_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("british_virgin_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property british_virgin_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("british_virgin_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property british_virgin_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("british_virgin_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property browse_controlpanel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("browse_controlpanel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brunei_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brunei_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brunei_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brunei_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property brunei_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brunei_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bulgaria_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bulgaria_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bulgaria_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bulgaria_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bulgaria_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bulgaria_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property burkina_faso_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("burkina_faso_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property burkina_faso_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("burkina_faso_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property burkina_faso_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("burkina_faso_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property burundi_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("burundi_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
