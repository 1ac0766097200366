Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map
        
        Friend Shared ReadOnly Property wm_colref2_201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_201", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_202", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_203", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_204", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_205", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_206", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_207", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_208", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_209", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_210", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_212", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_214", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_215", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_216", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_217", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_218", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_219", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_220", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_221", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_222", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_223", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_224", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_225", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_226", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_227", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_228", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_229", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_230", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_231", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_232", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_233", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_234", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_235", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_236", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_237", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_238", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_239", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_241", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_242", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_243", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_244", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_245", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_246", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_247", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_248", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_249", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_250", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_251", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_252", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_253", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_254", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_255", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_257", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_258", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_259", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_260", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_261", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_262", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_263() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_263", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_264() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_264", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_265() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_265", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_266() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_266", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_267() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_267", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_268() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_268", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_269() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_269", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_270", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_271", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_272() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_272", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_273() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_273", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_274() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_274", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_275() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_275", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_276() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_276", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_277() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_277", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_278() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_278", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_279() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_279", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_280", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_281() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_281", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_282() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_282", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_283() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_283", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_284() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_284", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_285() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_285", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_286() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_286", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_287() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_287", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_288() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_288", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_289() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_289", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_290() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_290", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_291() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_291", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_292() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_292", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_293() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_293", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_294() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_294", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_295() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_295", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_296() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_296", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_297() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_297", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_298() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_298", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property wm_colref2_299() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wm_colref2_299", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
