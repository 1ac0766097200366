Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property usa_shp_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_52", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_56", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_58", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_63", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_65", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_66", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_69", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_70", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_71", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_72", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_73", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_74", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_75", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_76", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_77", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property usa_shp_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usa_shp_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property utah_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("utah_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property utah_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("utah_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property utah_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("utah_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uzbekistan_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uzbekistan_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uzbekistan_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uzbekistan_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uzbekistan_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uzbekistan_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vanuatu_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vanuatu_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vanuatu_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vanuatu_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vanuatu_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vanuatu_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vatican_city_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vatican_city_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vatican_city_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vatican_city_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vatican_city_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vatican_city_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property venezuela_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("venezuela_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property venezuela_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("venezuela_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property venezuela_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("venezuela_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vermont_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vermont_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vermont_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vermont_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vermont_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vermont_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vietnam_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vietnam_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vietnam_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vietnam_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vietnam_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vietnam_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property virgin_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virgin_islands_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property virgin_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virgin_islands_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property virginia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virginia_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property virginia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virginia_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property virginia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virginia_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wales_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wales_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wales_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wales_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wales_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wales_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wallis_and_futuna_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallis_and_futuna_islands_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wallis_and_futuna_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallis_and_futuna_islands_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wallis_and_futuna_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallis_and_futuna_islands_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property washington_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("washington_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property washington_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("washington_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property washington_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("washington_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property west_virginia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("west_virginia_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property west_virginia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("west_virginia_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property west_virginia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("west_virginia_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property western_sahara_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("western_sahara_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property western_sahara_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("western_sahara_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property western_sahara_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("western_sahara_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property western_samoa_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("western_samoa_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property western_samoa_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("western_samoa_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property western_samoa_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("western_samoa_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wisconsin_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wisconsin_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wisconsin_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wisconsin_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wisconsin_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wisconsin_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wyoming_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wyoming_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wyoming_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wyoming_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wyoming_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wyoming_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yemen_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yemen_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yemen_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yemen_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yemen_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yemen_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yukon_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yukon_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yukon_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yukon_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yukon_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yukon_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zambia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zambia_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zambia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zambia_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zambia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zambia_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zimbabwe_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zimbabwe_flg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zimbabwe_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zimbabwe_rtf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zimbabwe_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zimbabwe_shp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
