Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        Friend Shared ReadOnly Property wm_colref2_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_302() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_302", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_303() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_303", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_304() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_304", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_305() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_305", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_306", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_307() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_307", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_308() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_308", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_309() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_309", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_312() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_312", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_313() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_313", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_314() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_314", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_315() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_315", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_316() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_316", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_317() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_317", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_318() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_318", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_319() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_319", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_320", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_322() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_322", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_323() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_323", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_324() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_324", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_325() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_325", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_326() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_326", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_327() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_327", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_328() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_328", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_329() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_329", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_331() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_331", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_332() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_332", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_333() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_333", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_334() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_334", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_335() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_335", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_336() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_336", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_337() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_337", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_338() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_338", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_339() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_339", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_341() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_341", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_343() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_343", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_344() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_344", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_345() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_345", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_346() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_346", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_347() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_347", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_348() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_348", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_349() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_349", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_351() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_351", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_352() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_352", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_353() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_353", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_354() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_354", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_355() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_355", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_356() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_356", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_357() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_357", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_358() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_358", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_359() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_359", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_361() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_361", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_362() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_362", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_363() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_363", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_363_png___Shortcut() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_363_png___Shortcut", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_364() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_364", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_365() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_365", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_366() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_366", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_367() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_367", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_368() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_368", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_369() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_369", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_371() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_371", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_372() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_372", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_373() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_373", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_374() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_374", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_375() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_375", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_376() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_376", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_377() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_377", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_378() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_378", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_379() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_379", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_381() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_381", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_382() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_382", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_383() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_383", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_384() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_384", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_385() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_385", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_386", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_387() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_387", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_388() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_388", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_389() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_389", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_391() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_391", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_392() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_392", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_393() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_393", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_394() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_394", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_395() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_395", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
