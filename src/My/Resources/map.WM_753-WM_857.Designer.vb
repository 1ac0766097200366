Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class map

        Friend Shared ReadOnly Property WM_753() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_753", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_754() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_754", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_755() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_755", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_756() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_756", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_757() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_757", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_758() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_758", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_759() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_759", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_76", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_760() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_760", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_761() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_761", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_762() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_762", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_763() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_763", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_764() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_764", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_765() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_765", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_766() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_766", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_767() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_767", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_768() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_768", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_769() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_769", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_77", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_770() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_770", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_771() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_771", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_772() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_772", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_773() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_773", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_774() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_774", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_775() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_775", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_776() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_776", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_777() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_777", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_778() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_778", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_779() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_779", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_78", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_780() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_780", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_781() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_781", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_782() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_782", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_783() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_783", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_784() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_784", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_785() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_785", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_786() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_786", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_787() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_787", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_788() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_788", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_789() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_789", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_79", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_790() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_790", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_791() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_791", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_792() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_792", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_793() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_793", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_794() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_794", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_795() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_795", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_796() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_796", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_797() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_797", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_798() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_798", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_799() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_799", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_80", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_800() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_800", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_801() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_801", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_802() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_802", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_803() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_803", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_804() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_804", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_805() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_805", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_806() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_806", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_807() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_807", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_808() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_808", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_809() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_809", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_81", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_810() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_810", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_811() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_811", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_812() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_812", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_813() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_813", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_814() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_814", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_815() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_815", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_816() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_816", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_817() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_817", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_818() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_818", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_819() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_819", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_82() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_82", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_820() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_820", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_821() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_821", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_822() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_822", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_823() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_823", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_824() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_824", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_825() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_825", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_826() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_826", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_827() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_827", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_828() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_828", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_829() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_829", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_83() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_83", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_830() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_830", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_831() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_831", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_832() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_832", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_833() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_833", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_834() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_834", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_835() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_835", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_836() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_836", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_837() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_837", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_838() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_838", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_839() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_839", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_84() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_84", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_840() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_840", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_841() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_841", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_842() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_842", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_843() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_843", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_844() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_844", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_845() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_845", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_846() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_846", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_847() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_847", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_848() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_848", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_849() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_849", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_85() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_85", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_850() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_850", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_851() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_851", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_852() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_852", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_853() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_853", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_854() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_854", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_855() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_855", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_856() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_856", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property WM_857() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WM_857", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Class
End Namespace
