Namespace My.Resources

    Partial Friend Class map

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_440() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_440", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_441() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_441", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_442() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_442", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_443() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_443", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_444() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_444", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_445() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_445", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_446() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_446", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_447() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_447", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_448() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_448", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_449() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_449", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_450() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_450", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_452() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_452", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_453() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_453", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_454() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_454", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_455() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_455", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_456() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_456", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_457() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_457", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_458() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_458", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_459() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_459", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_460() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_460", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_461() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_461", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_462() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_462", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_463() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_463", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_464() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_464", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_465() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_465", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_466() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_466", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_467() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_467", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_468() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_468", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_469() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_469", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_47", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_470() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_470", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_471() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_471", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_472() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_472", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_473() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_473", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_474() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_474", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_475() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_475", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_476() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_476", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_477() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_477", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_478() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_478", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_479() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_479", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_480() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_480", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_481() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_481", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_482() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_482", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_483() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_483", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_484() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_484", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_485() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_485", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_486() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_486", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_487() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_487", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_488() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_488", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_489() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_489", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_490() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_490", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_491() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_491", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_492() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_492", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_493() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_493", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_494() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_494", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_495() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_495", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_496() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_496", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_497() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_497", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_498() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_498", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_499() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_499", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_500() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_500", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_501() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_501", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_502() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_502", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_503() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_503", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_504() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_504", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_505() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_505", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_506() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_506", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_507() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_507", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_508() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_508", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_509() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_509", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_510", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_511", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_513() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_513", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_514() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_514", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_515() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_515", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_516() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_516", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_517() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_517", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_518() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_518", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_519() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_519", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_52", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_520() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_520", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_521() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_521", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_522() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_522", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_523() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_523", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_524() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_524", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_525() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_525", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_526() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_526", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_527() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_527", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_528() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_528", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_529() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_529", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_530", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_531() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_531", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_532() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_532", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_533() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_533", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_534() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_534", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_535() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_535", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_536() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_536", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_537() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_537", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_538() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_538", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_539() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_539", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_540", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_541() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_541", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_542() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_542", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_543() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_543", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Class
End Namespace
