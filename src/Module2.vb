' Holds module-wide tables for the rest of the program: fixed-size arrays for country, city and
' capital records, a two-way mapping between nine region names and the numbers 0 to 8, and one
' integer list per region. returnCountryName reverses returnCountryNum over those nine pairs, so a
' name turned into a number comes back unchanged. The integer lists are declared in the same order
' as the region numbers, and flagGlobe repeats many of the regional values in one list ending with
' NUMCOUNTRIES.
Imports flagscholardat.FlagScholarDatClass


Partial Module Module2

    'Main array holding country data
    Public Const NUMCOUNTRIES As Integer = 342

    ''' <summary>
    ''' VB array bounds are inclusive, so this gives 343 slots, indexes 0 through 342. That makes
    ''' NUMCOUNTRIES itself a usable index, which flagGlobe relies on.
    ''' </summary>
    Public myCountries(NUMCOUNTRIES) As Country
    Public myCountriesNum As Long

    ''' <summary>
    ''' Upper bound 750 gives 751 slots. Code filling it must stay within index 750.
    ''' </summary>
    Public mycities(750) As City 'Holds all city data
    ''' <summary>
    ''' Upper bound 500 gives 501 slots, indexes 0 through 500.
    ''' </summary>
    Public myCapitals(500) As Capital


    ''' <summary>
    ''' Maps a region name to its number 0 to 8. Any name not listed leaves i at its default of 0,
    ''' which is the same result as "USA", so callers cannot tell an unknown name from USA.
    ''' </summary>
    Public Function returnCountryNum(myCountry As String) As Integer
        'Public Function that returns country number based on its name
        Dim i As Integer

        ' Each case compares the whole string, so a name with extra spaces matches no case.
        Select Case myCountry

            Case "USA"
                i = 0
            Case "Canada"
                i = 1

            Case "Central America"
                i = 2
            Case "South America"
                i = 3
            Case "Africa"
                i = 4
            Case "Europe"
                i = 5
            Case "Eurasia"
                i = 6
            Case "Oceania"
                i = 7
            Case "World"
                i = 8

        End Select
        Return i
    End Function 'Returns a country number

    ''' <summary>
    ''' Reverses returnCountryNum. For example, returnCountryName(returnCountryNum("Africa")) passes
    ''' 4 and gets "Africa" back. A number outside 0 to 8 matches no case and returns the initial
    ''' value set below.
    ''' </summary>
    Public Function returnCountryName(myCountry As Integer) As String

        Dim ThisCountry As String = ""

        Select Case myCountry
            Case 0
                ThisCountry = "USA"
            Case 1
                ThisCountry = "Canada"
            Case 2
                ThisCountry = "Central America"
            Case 3
                ThisCountry = "South America"
            Case 4
                ThisCountry = "Africa"
            Case 5
                ThisCountry = "Europe"
            Case 6
                ThisCountry = "Eurasia"
            Case 7
                ThisCountry = "Oceania"
            Case 8
                ThisCountry = "World"

        End Select
        Return ThisCountry
    End Function 'Returns a country name baed on a particular number

    ''' <summary>
    ''' Each value in these lists lies between 0 and NUMCOUNTRIES, so every value fits within the
    ''' bounds of myCountries.
    ''' </summary>
    Public flagUSA() As Integer = {207, 208, 209, 210, 211, 212, 213, 214, 215, 216, 217, 218, 219, 220, 221, 222, 223, 224, 225, 226, 227, 228, 229, 230, 231, 232, 233, 234, 235, 236, 237, 238, 239, 240, 241, 242, 243, 244, 245, 246, 247, 248, 249, 250, 251, 252, 253, 254, 255, 256}
    Public flagCanada() As Integer = {257, 259, 260, 261, 262, 263, 264, 265, 266, 267, 268, 269, 270}
    Public flagCAmerica() As Integer = {2, 3, 4, 6, 7, 8, 9, 10, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 157, 158, 159, 334, 338}
    Public flagSAmerica() As Integer = {5, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
    Public flagAfrica() As Integer = {25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 161, 337}
    Public flagEurope() As Integer = {82, 83, 84, 85, 86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131, 132, 160, 333}
    Public flagEurasia() As Integer = {162, 163, 164, 165, 166, 167, 168, 169, 170, 171, 172, 174, 175, 176, 177, 178, 179, 180, 181, 182, 183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206}
    Public flagOceania() As Integer = {271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 285, 286, 287, 288, 317, 318, 319, 320, 321, 322, 323, 324, 325, 326, 327, 328, 330, 331, 332, 339}
    ''' <summary>
    ''' This list does not contain the values from flagUSA or flagCanada. It starts with 0 and 1 and
    ''' includes some values found in no regional list, such as 196 and 329. Its last entry is
    ''' NUMCOUNTRIES, which is 342.
    ''' </summary>
    Public flagGlobe() As Integer = {0, 1, 2, 3, 4, 6, 7, 8, 9, 10, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 157, 158, 159, 5, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 76, 77, 78, 79, 80, 81, 161, 82, 83, 84, 85, 86, 87, 88, 89, 90, 91, 92, 93, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 110, 111, 112, 113, 114, 115, 116, 117, 118, 119, 121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131, 132, 160, 162, 163, 164, 165, 166, 167, 168, 169, 170, 171, 172, 174, 175, 176, 177, 178, 179, 180, 181, 182, 183, 184, 185, 186, 187, 188, 189, 190, 191, 192, 193, 194, 195, 196, 197, 198, 199, 200, 201, 202, 203, 204, 205, 206, 271, 272, 273, 274, 275, 276, 277, 278, 279, 280, 281, 282, 283, 284, 285, 287, 292, 297, 305, 306, 307, 315, 316, 317, 318, 319, 320, 321, 322, 323, 324, 325, 326, 327, 328, 329, 330, 331, 332, 333, 337, 338, 339, 340, 341, NUMCOUNTRIES}

End Module
