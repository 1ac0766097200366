Namespace My.Resources

    Partial Friend Class map

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_544() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_544", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_545() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_545", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_546() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_546", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_547() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_547", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_548() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_548", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_549() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_549", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_550", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_551() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_551", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_552() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_552", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_553() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_553", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_554() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_554", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_555() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_555", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_556() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_556", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_557() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_557", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_558() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_558", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_559() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_559", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_56", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_560() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_560", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_561() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_561", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_562() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_562", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_563() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_563", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_564() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_564", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_565() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_565", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_566() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_566", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_567() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_567", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_568() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_568", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_569() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_569", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_570() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_570", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_571() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_571", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_572() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_572", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_573() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_573", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_574() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_574", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_575() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_575", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_576() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_576", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_577() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_577", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_578() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_578", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_579() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_579", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_58", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_580() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_580", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_581() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_581", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_582() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_582", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_583() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_583", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_584() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_584", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_585() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_585", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_586() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_586", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_587() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_587", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_588() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_588", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_589() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_589", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_590() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_590", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_591() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_591", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_592() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_592", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_593() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_593", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_594() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_594", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_595() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_595", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_596() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_596", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_597() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_597", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_598() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_598", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_599() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_599", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_600", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_601() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_601", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_602() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_602", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_603() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_603", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_604() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_604", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_605() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_605", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_606() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_606", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_607() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_607", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_608() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_608", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_609() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_609", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_610", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_611() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_611", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_612() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_612", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_613() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_613", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_614() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_614", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_615() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_615", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_616() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_616", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_617() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_617", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_618() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_618", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_619() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_619", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_620", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_621() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_621", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_622() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_622", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_623() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_623", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_624() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_624", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_625() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_625", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_626() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_626", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_627() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_627", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_628() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_628", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_629() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_629", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_63", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_630() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_630", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_631() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_631", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_632() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_632", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_633() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_633", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_634() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_634", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_635() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_635", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_636() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_636", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_637() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_637", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_638() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_638", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_639() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_639", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_640", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_641() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_641", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_642() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_642", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_643() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_643", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_644() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_644", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_645() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_645", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_646() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_646", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_647() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_647", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WM_648() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_648", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
