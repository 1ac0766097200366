Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Friend Partial Module Resources
        
        Friend ReadOnly Property curacao_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("curacao_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property customize_exit_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("customize_exit_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property customize_exit_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("customize_exit_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property customizescreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("customizescreen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cyprus_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cyprus_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cyprus_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cyprus_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property cyprus_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cyprus_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property czech_republic_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("czech_republic_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property czech_republic_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("czech_republic_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property czech_republic_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("czech_republic_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delaware_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delaware_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delaware_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delaware_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delaware_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delaware_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property democratic_rep_of_the_congo_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("democratic_rep_of_the_congo_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property democratic_rep_of_the_congo_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("democratic_rep_of_the_congo_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property democratic_rep_of_the_congo_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("democratic_rep_of_the_congo_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property denmark_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denmark_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property denmark_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denmark_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property denmark_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("denmark_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property district_of_columbia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("district_of_columbia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property djibouti_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djibouti_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property djibouti_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djibouti_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property djibouti_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("djibouti_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dominica_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dominica_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dominica_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dominica_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dominica_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dominica_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dominican_republic_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dominican_republic_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dominican_republic_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dominican_republic_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dominican_republic_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dominican_republic_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dragbar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dragbar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property dummy_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dummy_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property east_timor_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("east_timor_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property easter_island_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("easter_island_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property easter_island_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("easter_island_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property easter_island_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("easter_island_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ecuador_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ecuador_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ecuador_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ecuador_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ecuador_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ecuador_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property editHS1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editHS1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property egypt_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("egypt_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property egypt_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("egypt_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property egypt_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("egypt_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property el_salvador_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("el_salvador_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property el_salvador_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("el_salvador_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property el_salvador_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("el_salvador_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property england_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("england_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property england_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("england_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property england_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("england_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property equatorial_guinea_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equatorial_guinea_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property equatorial_guinea_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equatorial_guinea_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property equatorial_guinea_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("equatorial_guinea_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property eritrea_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eritrea_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property eritrea_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eritrea_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property eritrea_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eritrea_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property estonia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("estonia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property estonia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("estonia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property estonia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("estonia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ethiopia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ethiopia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ethiopia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ethiopia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ethiopia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ethiopia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property eyeball_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eyeball_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property eyeball_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eyeball_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fairydust() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fairydust", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property falkland_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falkland_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property falkland_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falkland_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property falkland_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("falkland_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property faroe_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("faroe_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property faroe_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("faroe_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property faroe_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("faroe_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fiji_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fiji_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fiji_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fiji_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fiji_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fiji_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property finland_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finland_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property finland_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finland_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property finland_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finland_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flags_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flags_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property flags_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flags_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property florida_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("florida_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property florida_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("florida_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property florida_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("florida_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fontotl_check_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fontotl_check_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fontotl_check_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fontotl_check_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property formbackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("formbackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property france_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("france_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property france_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("france_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property france_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("france_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property franz_josef_land_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("franz_josef_land_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property french_guiana_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("french_guiana_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property french_guiana_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("french_guiana_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property french_guiana_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("french_guiana_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property french_polynesia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("french_polynesia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property french_southern_and_antarctic_lands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("french_southern_and_antarctic_lands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gabon_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gabon_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gabon_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gabon_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gabon_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gabon_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property galapagos_islands_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("galapagos_islands_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property galapagos_islands_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("galapagos_islands_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property galapagos_islands_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("galapagos_islands_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gambia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gambia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property georgia_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("georgia_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property georgia_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("georgia_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property georgia_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("georgia_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property georgia2_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("georgia2_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property georgia2_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("georgia2_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property georgia2_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("georgia2_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property germany_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("germany_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property germany_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("germany_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property germany_shp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("germany_shp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ghana_flg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ghana_flg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ghana_rtf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ghana_rtf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
