Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        Friend Shared ReadOnly Property WM_335() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_335", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_336() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_336", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_337() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_337", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_338() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_338", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_339() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_339", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_340() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_340", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_341() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_341", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_343() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_343", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_344() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_344", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_345() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_345", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_346() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_346", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_347() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_347", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_348() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_348", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_349() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_349", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_350() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_350", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_351() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_351", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_352() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_352", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_353() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_353", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_354() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_354", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_355() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_355", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_356() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_356", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_357() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_357", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_358() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_358", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_359() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_359", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_361() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_361", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_362() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_362", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_363() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_363", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_364() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_364", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_365() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_365", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_366() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_366", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_367() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_367", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_368() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_368", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_369() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_369", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_370() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_370", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_371() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_371", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_372() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_372", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_373() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_373", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_374() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_374", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_375() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_375", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_376() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_376", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_377() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_377", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_378() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_378", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_379() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_379", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_380() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_380", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_381() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_381", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_382() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_382", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_383() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_383", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_384() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_384", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_385() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_385", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_386() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_386", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_387() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_387", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_388() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_388", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_389() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_389", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_390() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_390", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_391() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_391", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_392() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_392", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_393() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_393", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_394() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_394", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_395() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_395", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_396() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_396", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_397() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_397", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_398() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_398", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_399() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_399", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_403() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_403", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_404() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_404", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_405() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_405", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_406() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_406", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_407() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_407", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_408() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_408", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_409() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_409", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_412() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_412", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_413() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_413", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_414() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_414", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_415() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_415", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_417() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_417", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_418() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_418", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_419() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_419", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_421() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_421", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_422() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_422", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_423() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_423", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_424() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_424", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_425() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_425", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_426() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_426", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_427() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_427", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_428() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_428", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_429() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_429", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_431() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_431", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_432() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_432", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_433() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_433", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_434() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_434", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_435() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_435", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_436() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_436", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_437() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_437", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_438() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_438", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_439() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_439", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
