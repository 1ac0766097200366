' Decides whether a numeric country identifier belongs to a fixed, hard-coded set by matching it
' against literal values in one Select Case, returning True on a hit and False otherwise. The
' function keeps no state and calls nothing else, so it can be called at any time and in any
' order.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Imports FlagScholarDat

Imports System.Security

Partial Module Module2

    ''' <summary>
    ''' The result depends only on the value passed in, with no lookup table or range check, so
    ''' adding or removing an identifier means adding or deleting a Case pair here.
    ''' </summary>
    Public Function isSmallCountry(ByVal countryNumber As Long) As Boolean
        ' Each Case tests exact equality and returns at once, so the order of the cases does not
        ' change the result; for example, 146 meets its own case and yields True.
        Select Case countryNumber
            Case 23
                Return True
            Case 36
                Return True
            Case 41
                Return True
            Case 45
                Return True
            Case 54
                Return True
            Case 58
                Return True
            Case 59
                Return True
            Case 65
                Return True
            Case 67
                Return True
            Case 83
                Return True
            Case 92
                Return True
            Case 107
                Return True
            Case 109
                Return True
            Case 111
                Return True
            Case 113
                Return True
            Case 121
                Return True
            Case 131
                Return True
            Case 135
                Return True
            Case 136
                Return True
            Case 140
                Return True
            ' Every value from 143 through 159 is listed, but 160 through 169 are not, so 160
            ' falls through to Case Else.
            Case 143
                Return True
            Case 144
                Return True
            Case 145
                Return True
            Case 146
                Return True
            Case 147
                Return True
            Case 148
                Return True
            Case 149
                Return True
            Case 150
                Return True
            Case 151
                Return True
            Case 152
                Return True
            Case 153
                Return True
            Case 154
                Return True
            Case 155
                Return True
            Case 156
                Return True
            Case 157
                Return True
            Case 158
                Return True
            Case 159
                Return True
            Case 170
                Return True
            Case 186
                Return True
            Case 195
                Return True
            Case 270
                Return True
            Case 283
                Return True
            Case 284
                Return True
            Case 285
                Return True
            Case 287
                Return True
            Case 295
                Return True
            Case 306
                Return True
            ' The values 309 through 317 are listed without a gap, while 318 through 322 are
            ' absent, so 320 returns False.
            Case 309
                Return True
            Case 310
                Return True
            Case 311
                Return True
            Case 312
                Return True
            Case 313
                Return True
            Case 314
                Return True
            Case 315
                Return True
            Case 316
                Return True
            Case 317
                Return True
            Case 323
                Return True
            Case 324
                Return True
            Case 325
                Return True
            Case 330
                Return True
            Case 331
                Return True
            Case 334
                Return True
            Case 339
                Return True
            Case 341
                Return True
            Case 342
                Return True
            ' Any value not listed above ends here and yields False, including zero, negative
            ' numbers and anything above 342; for example, 340 lies between listed values but
            ' returns False.
            Case Else
                Return False
        End Select
    End Function

End Module
