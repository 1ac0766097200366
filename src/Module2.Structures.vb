' Declares three value-type records for map places, each pairing a name with integer X and Y
' positions; countries also carry size, centre, colour, capital and flag fields.
Partial Module Module2
    ''' <summary>
    ''' Assigning a City copies every field, so edits to a copy never reach the original.
    ''' </summary>
    Structure City
        Public name As String
        Public X As Integer
        Public Y As Integer
        Public location As String
    End Structure
    Structure Country
        Public name As String
        Public startingTileNo As Integer
        Public Width As Integer
        Public Height As Integer
        Public centerX As Integer
        Public centerY As Integer
        Public Colour As Long
        Public administeredBy As String
        Public Capital As String
        Public capitalsX As Integer
        Public capitalsY As Integer
        Public flagRatio As String
        Public pngPrefix As String
    End Structure

    Structure Capital
        Public name As String
        Public X As Integer
        Public Y As Integer
        ''' <summary>
        ''' The only fractional field in these records.
        ''' </summary>
        Public V As Double
    End Structure
End Module
