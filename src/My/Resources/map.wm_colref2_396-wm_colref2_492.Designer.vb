Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_396() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_396", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_397() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_397", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_398() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_398", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_399() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_399", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_400() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_400", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_402() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_402", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_403() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_403", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_404() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_404", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_405() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_405", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_406() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_406", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_407() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_407", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_408() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_408", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_409() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_409", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_411() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_411", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_412() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_412", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_413() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_413", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_414() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_414", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_415() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_415", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_417() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_417", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_418() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_418", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_419() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_419", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_420() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_420", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_421() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_421", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_422() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_422", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_423() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_423", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_424() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_424", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_425() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_425", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_426() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_426", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_427() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_427", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_428() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_428", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_429() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_429", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_430() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_430", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_431() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_431", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_432() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_432", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_433() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_433", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_434() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_434", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_435() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_435", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_436() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_436", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_437() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_437", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_438() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_438", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_439() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_439", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_440", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_441() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_441", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_442() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_442", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_443() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_443", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_444() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_444", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_445() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_445", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_446() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_446", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_447() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_447", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_448() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_448", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_449() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_449", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_450", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_451", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_452", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_453() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_453", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_454() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_454", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_455() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_455", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_456() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_456", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_457() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_457", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_458() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_458", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_459() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_459", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_460", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_461() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_461", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_462() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_462", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_463() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_463", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_464() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_464", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_465() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_465", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_466() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_466", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_467() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_467", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_468() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_468", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_469() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_469", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_470", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_471() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_471", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_472() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_472", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_473() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_473", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_474() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_474", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_475() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_475", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_476() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_476", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_477() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_477", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_478() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_478", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_479() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_479", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_480", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_481() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_481", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_482() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_482", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_483() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_483", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_484() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_484", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_485() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_485", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_486() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_486", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_487() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_487", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_488() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_488", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_489() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_489", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_490", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_491() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_491", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property wm_colref2_492() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_492", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
