Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property central_african_republic_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("central_african_republic_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property central_african_republic_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("central_african_republic_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chad_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chad_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chad_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chad_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chad_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chad_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chagos_islands() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chagos_islands", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chagos_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chagos_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property check_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chile_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chile_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chile_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chile_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chile_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chile_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property china_shp_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("china_shp_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property christmas_island_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("christmas_island_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property christmas_island_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("christmas_island_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property christmas_island_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("christmas_island_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cl_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cl_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cl_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cl_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cloth2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cloth2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cloth4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cloth4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cloth8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cloth8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cocos_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cocos_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cocos_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cocos_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cocos_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cocos_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cocos_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cocos_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cocos_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cocos_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colombia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colombia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colombia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colombia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colombia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colombia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colorado_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colorado_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colorado_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colorado_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property colorado_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("colorado_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property comoros_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comoros_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property comoros_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comoros_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property comoros_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comoros_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property connecticut_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("connecticut_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property connecticut_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("connecticut_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property connecticut_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("connecticut_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property controlpanel1024() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("controlpanel1024", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property controlpanel21024() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("controlpanel21024", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cook_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cook_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cook_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cook_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cook_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cook_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property correct1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("correct1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property correctGreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("correctGreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property correctRed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("correctRed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property corsica_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("corsica_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property costa_rica_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("costa_rica_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property costa_rica_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("costa_rica_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property costa_rica_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("costa_rica_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cote_d_ivoire_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cote_d_ivoire_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cote_d_ivoire_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cote_d_ivoire_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cote_d_ivoire_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cote_d_ivoire_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property countryInfo_background() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("countryInfo_background", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property croatia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("croatia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property croatia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("croatia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property croatia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("croatia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cuba_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cuba_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cuba_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cuba_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cuba_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cuba_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property curacao_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("curacao_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property curacao_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("curacao_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
