Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        Friend Shared ReadOnly Property WM_230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_232", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_233", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_234", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_235", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_236", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_237", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_238", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_239", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_241", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_242", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_243", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_244", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_245", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_246", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_247", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_248", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_249", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_251", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_252", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_253", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_254", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_255", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_257", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_258", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_259", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_263() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_263", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_264() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_264", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_265() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_265", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_266() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_266", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_267() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_267", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_268() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_268", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_269() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_269", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_271", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_272() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_272", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_273() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_273", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_274() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_274", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_275() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_275", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_276() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_276", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_277() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_277", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_278() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_278", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_279() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_279", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_280", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_281() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_281", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_282() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_282", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_283() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_283", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_284() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_284", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_285() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_285", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_286() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_286", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_287() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_287", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_288() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_288", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_289() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_289", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_290", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_291() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_291", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_292() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_292", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_293() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_293", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_294() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_294", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_295() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_295", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_296() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_296", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_297() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_297", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_298() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_298", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_299() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_299", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_300", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_302() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_302", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_303() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_303", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_304() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_304", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_305() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_305", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_306", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_307() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_307", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_308() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_308", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_309() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_309", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_310() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_310", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_311", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_312() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_312", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_313() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_313", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_314() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_314", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_315() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_315", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_316() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_316", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_317() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_317", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_318() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_318", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_319() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_319", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_320() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_320", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_322() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_322", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_323() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_323", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_324() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_324", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_325() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_325", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_326() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_326", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_327() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_327", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_328() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_328", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_329() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_329", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_331() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_331", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_332() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_332", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_333() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_333", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property WM_334() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_334", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
