' ver 1.11
' convert Red Green Blue to Hue Saturation and Brightness
' and convert Hue Saturation Brightness back to RGB
' for conversion to and from CMYK
' keep the RGB code values either in
' myred, mygreen and myblue
' or as a long RGBCol,
' make sure the values are also stored in RGB
' To get the  converted Values in CMYK use myCyan, myMagenta etc in the range (0-1.0)
' to get percentage values use myCyan2, myMagenta2 etc in range 0-100

Public Class cc
    Private MAXRGB As Integer = 255
    Private MAXHUE As Integer = 359
    Private MAXHSB As Integer = 100

    'To get the CMYK Values use myCyan, myMagenta etc in range (0.0-1.0)
    'To get percentage values use myCyan2, myMagenta2 etc in range 0-100
    'Keep the target RBG code values either in myred, mygreen and myblue or as a long RGBCol,
    'make sure the values are stored in RGB 

    Enum EColorConstants
        clMaxRed = 255
        clMaxGreen = 255
        clMaxBlue = 255
        clMaxHue = 359
        clMaxSaturation = 100
        clMaxBrightness = 100
    End Enum

    ''' <summary>
    ''' Packed Longs: RGB keeps red in the low byte, then green, then blue. HSB keeps brightness in
    ''' the low byte, saturation in the next, and hue above them.
    ''' </summary>
    Public myRGBcol As Long
    Public myHSBCol As Long
    Public myred As Long
    Public mygreen As Long
    Public myblue As Long
    Public myCyan As Double
    Public myMagenta As Double
    Public myYellow As Double
    Public myBlack As Double
    Public tCyan As Double
    Public tMagenta As Double
    Public tYellow As Double
    Public tBlack As Double
    ' CMYK as percentages
    Public myCyan2 As Integer
    Public myMagenta2 As Integer
    Public myYellow2 As Integer
    Public myBlack2 As Integer

    Private clMaxRed As Integer = MAXRGB
    Private clMaxGreen As Integer = MAXRGB
    Private clMaxBlue As Integer = MAXRGB
    Private clMaxHue As Integer = MAXHUE
    Private clMaxSaturation As Integer = MAXHSB
    Private clMaxBrightness As Integer = MAXHSB

    Public Function RGBAsString(ByVal RGBValue As Long) As String
        Dim red, green, blue As Long
        SplitRGB(RGBValue, red, green, blue)
        RGBAsString = red & ", " & green & ", " & blue
    End Function

    Public Function HSBAsString(ByVal HSBValue As Long) As String
        Dim Hue, Saturation, Brightness As Long
        SplitHSB(HSBValue, Hue, Saturation, Brightness)
        HSBAsString = Hue & ", " & Saturation & ", " & Brightness
    End Function

    Public Function RGBToLong(ByVal red As Long, ByVal green As Long, ByVal blue As Long)

        xLimit(red, 0, MAXRGB)
        xLimit(green, 0, MAXRGB)
        xLimit(blue, 0, MAXRGB)

        ' RGB() puts red in the low byte: RGB(255, 128, 0) gives 255 + 128 * 256 = 33023.
        RGBToLong = RGB(red, green, blue)

    End Function


    Public Function HSBToLong(ByVal Hue As Long, ByVal Saturation As Long, ByVal Brightness As Long) As Long
        xLimit(Hue, 0, MAXHUE)
        xLimit(Saturation, 0, MAXHSB)
        xLimit(Brightness, 0, MAXHSB)
        ' Saturation and brightness must each fit in a byte, or the fields overlap. Hue 200,
        ' saturation 50 and brightness 80 pack to 13107200 + 12800 + 80 = 13120080.
        HSBToLong = Hue * 65536 Or Saturation * 256 Or Brightness
    End Function
    'Get Red part
    Public Function red(ByVal RGBValue As Long) As Long
        red = (RGBValue And &HFF)
    End Function

    'Get Green part
    Public Function green(ByVal RGBValue As Long) As Long
        green = (RGBValue And &HFF00) \ 256

    End Function

    'Get Blue part
    Public Function blue(ByVal RGBValue As Long) As Long
        blue = (RGBValue And &HFF0000) \ 65536
    End Function

    'Get Hue part
    Public Function Hue(ByVal HSBValue As Long) As Long
        ' Hue takes every bit above the low 16, so it is capped at 359 when read back.
        Hue = xLimit(HSBValue \ 65536, 0, MAXHUE)
    End Function

    'Get Saturation part
    Public Function Saturation(ByVal HSBValue As Long) As Long
        Saturation = xLimit((HSBValue And &HFF00) \ 256, 0, MAXHSB)
    End Function

    'Get Brightness part
    Public Function Brightness(ByVal HSBValue As Long) As Long
        Brightness = xLimit(HSBValue And &HFF, 0, MAXHSB)
    End Function

    'Split RGB in Red, Green, and Blue parts
    Public Sub SplitRGB(ByVal RGBValue As Long, ByRef red As Long, ByRef green As Long, ByRef blue As Long)
        red = RGBValue And &HFF
        green = (RGBValue And &HFF00) \ 256
        blue = (RGBValue And &HFF0000) \ 65536
    End Sub

    'Split HSB in Hue, Saturation, and Brightness parts
    Public Sub SplitHSB(ByVal HSBValue As Long, ByRef Hue As Long, ByRef Saturation As Long, ByRef Brightness As Long)
        Hue = xLimit(HSBValue \ 65536, 0, MAXHUE)
        Saturation = xLimit((HSBValue And &HFF00) \ 256, 0, MAXHSB)
        Brightness = xLimit(HSBValue And &HFF, 0, MAXHSB)
    End Sub

    'Convert HSB to RGB
    'back Code
    Public Function HSBToRGB(ByVal HSBValue As Long) As Long
        Dim red, green, blue As Long
        Dim H As Long
        Dim S As Long
        Dim B As Long

        Dim Flavor As Long

        Dim Frac As Single
        Dim SL1 As Single
        Dim SL2 As Single
        Dim SL3 As Single
        Dim HF As Single
        Dim BF As Single
        Dim SF As Single

        Call SplitHSB(HSBValue, H, S, B)

        If (S > 0) Then

            ' Hue is cut into six 60-degree sectors. SplitHSB caps hue at 359, so Flavor stays
            ' within 0..5 and one Case always matches.
            HF = H / 60
            BF = B / 100
            SF = S / 100
            Flavor = Int(HF)
            Frac = HF - Flavor
            SL1 = BF * (1 - SF)
            SL2 = BF * (1 - (SF * Frac))
            SL3 = BF * (1 - (SF * (1 - Frac)))

            ' Hue 120, saturation 100 and brightness 100 fall in sector 2 with Frac 0, giving red
            ' 0, green 255, blue 0.
            Select Case (Flavor)
                Case 0
                    red = BF * 255
                    green = SL3 * 255
                    blue = SL1 * 255
                Case 1
                    red = SL2 * 255
                    green = BF * 255
                    blue = SL1 * 255
                Case 2
                    red = SL1 * 255
                    green = BF * 255
                    blue = SL3 * 255
                Case 3
                    red = SL1 * 255
                    green = SL2 * 255
                    blue = BF * 255
                Case 4
                    red = SL3 * 255
                    green = SL1 * 255
                    blue = BF * 255
                Case 5
                    red = BF * 255
                    green = SL1 * 255
                    blue = SL2 * 255
            End Select
        Else
            ' Zero saturation is a grey. Brightness 50 gives 127.5, which rounds to 128 on every
            ' channel.
            red = B * 255 / 100
            green = red
            blue = red
        End If

        HSBToRGB = RGBToLong(red, green, blue)
    End Function

    'convert RGB to HSB
    'back Code
    Public Function RGBToHSB(ByVal RGBValue As Long) As Long
        Dim H As Long
        Dim S As Long
        Dim B As Long

        Dim MinValue As Long
        Dim MaxValue As Long
        Dim Delta As Long
        Dim ColorFlavor As Single
        Dim Sat As Long
        Dim Br As Long
        Dim red, green, blue As Long

        Call SplitRGB(RGBValue, red, green, blue)

        ' Calculate value (which is also the brightness)
        MaxValue = IIf(red > green, IIf(red > blue, red, blue), IIf(green > blue, green, blue))
        MinValue = IIf(red < green, IIf(red < blue, red, blue), IIf(green < blue, green, blue))
        Delta = MaxValue - MinValue

        ' Brightness is the largest channel as a percentage: a maximum of 128 gives 50.
        Br = (MaxValue * 100) / 255

        ' Calculate saturation
        If MaxValue > 0 Then
            ' Only reached when some channel is above 0, so this never divides by zero. When all
            ' channels are equal, Delta is 0 and hue stays 0.
            Sat = (Delta / MaxValue) * 100

            ' Calculate hue -- this algorithm makes the assumption that
            ' we are working with RGB in the range 0-255
            If Delta > 0 Then

                ' ColorFlavor runs from -1 to 5 across the sectors, and times 60 it gives degrees,
                ' with negatives wrapped. RGB(255, 128, 0) gives hue 30, saturation 100,
                ' brightness 100.
                If MaxValue = red Then
                    ColorFlavor = (green - blue) / Delta
                ElseIf MaxValue = green Then
                    ColorFlavor = 2 + (blue - red) / Delta
                Else
                    ColorFlavor = 4 + (red - green) / Delta
                End If

                H = ColorFlavor * 60
                If H < 0 Then H = H + 360
            End If
        Else
            ' If the max is 0 then the output values are 0: R is 0
            ' because there is no redness. Saturation is 0 because there
            ' is no saturation and Hue is technically undefined. In this
            ' case, Hue defaults to 0.
            Sat = 0
            H = 0
        End If

        RGBToHSB = HSBToLong(H, Sat, Br)

    End Function

    Private Function xLimit(ByVal value As Long, ByVal Lower As Long, ByVal Higher As Long) As Long

        If value < Lower Then value = Lower
        If value > Higher Then value = Higher

        xLimit = value

    End Function

    Private Function xLimitD(ByVal value As Double, ByVal Lower As Double, ByVal Higher As Double) As Double

        If value < Lower Then value = Lower
        If value > Higher Then value = Higher

        xLimitD = value

    End Function

    Public Function CMYKtoRGB2() As Long

        Dim tmpcyan As Double
        Dim tmpmagenta As Double
        Dim tmpyellow As Double

        ' Reads the t-fields. C(1 - K) + K makes each channel (1 - C)(1 - K) * 255, so cyan 0.5
        ' with black 0.2 gives red 102.
        tmpcyan = (tCyan * (1 - tBlack) + tBlack)
        tmpmagenta = (tMagenta * (1 - tBlack) + tBlack)
        tmpyellow = (tYellow * (1 - tBlack) + tBlack)

        myred = (1 - tmpcyan) * 255
        mygreen = (1 - tmpmagenta) * 255
        myblue = (1 - tmpyellow) * 255

        If myred < 0 Then myred = 0
        If myred > 255 Then myred = 255

        If mygreen < 0 Then mygreen = 0
        If mygreen > 255 Then mygreen = 255

        If myblue < 0 Then myblue = 0
        If myblue > 255 Then myblue = 255

        CMYKtoRGB2 = RGB(myred, mygreen, myblue)

    End Function

    Public Function CMYKtoRGB7()

        Dim tcyan7 As Long
        Dim tmagenta7 As Long
        Dim tyellow7 As Long

        ' Black is added straight onto each ink: cyan 0.4 with black 0.2 gives red 255 * 0.4 =
        ' 102. Results are clamped to 0..255.
        tcyan7 = (255 * (1 - (myCyan + myBlack)))
        tmagenta7 = (255 * (1 - (myMagenta + myBlack)))
        tyellow7 = (255 * (1 - (myYellow + myBlack)))

        If tcyan7 < 0 Then tcyan7 = 0
        If tmagenta7 < 0 Then tmagenta7 = 0
        If tyellow7 < 0 Then tyellow7 = 0
        If tcyan7 > 255 Then tcyan7 = 255
        If tmagenta7 > 255 Then tmagenta7 = 255
        If tyellow7 > 255 Then tyellow7 = 255

        CMYKtoRGB7 = RGB(tcyan7, tmagenta7, tyellow7)

    End Function

    Public Sub RGBtoCMYK()


        myred = (myRGBcol And &HFF)
        mygreen = (myRGBcol And &HFF00&) \ &H100
        myblue = (myRGBcol And &HFF0000) \ &H10000

        myCyan = 1 - (myred / 255)
        myMagenta = 1 - (mygreen / 255)
        myYellow = 1 - (myblue / 255)

        ' Black is the smallest ink. It is subtracted but not divided out, so RGB(255, 128, 0)
        ' gives cyan 0, magenta about 0.5, yellow 1.
        myBlack = myCyan
        If myMagenta < myBlack Then myBlack = myMagenta
        If myYellow < myBlack Then myBlack = myYellow

        myCyan = myCyan - myBlack
        myMagenta = myMagenta - myBlack
        myYellow = myYellow - myBlack

    End Sub

    Public Sub RGBtoCMYK2()

        Dim rr As Double
        Dim gr As Double
        Dim br As Double

        Dim cyan2 As Double
        Dim magenta2 As Double
        Dim yellow2 As Double
        Dim black2 As Double
        Dim mincol As Double

        rr = myRGBcol And &HFF
        gr = (myRGBcol And &HFF00&) \ &H100
        br = (myRGBcol And &HFF0000) \ &H10000

        rr = 1 - (rr / 255)
        gr = 1 - (gr / 255)
        br = 1 - (br / 255)

        If rr < gr Then
            mincol = rr
        Else
            mincol = gr
        End If

        If br < mincol Then mincol = br

        ' mincol is 1 only for pure black, where the divisions below would be by zero.
        If mincol = 1 Then
            cyan2 = 0
            magenta2 = 0
            yellow2 = 0
        Else
            ' Inks are rescaled by 1 - black: RGB(128, 64, 0) gives black about 0.5, cyan 0,
            ' magenta 0.5, yellow 1.
            cyan2 = (rr - mincol) / (1 - mincol)
            magenta2 = (gr - mincol) / (1 - mincol)
            yellow2 = (br - mincol) / (1 - mincol)
        End If

        myCyan = cyan2
        myMagenta = magenta2
        myYellow = yellow2
        myBlack = mincol

    End Sub

    Public Sub RGBtoCMYK5(ByVal tmprgbCol As Long)


        myred = (tmprgbCol And &HFF)
        mygreen = (tmprgbCol And &HFF00&) \ &H100
        myblue = (tmprgbCol And &HFF0000) \ &H10000

        ' The t-fields keep black inside each ink. Only the rounded percentage fields have it
        ' removed.
        tCyan = 1 - (myred / 255)
        tMagenta = 1 - (mygreen / 255)
        tYellow = 1 - (myblue / 255)

        tBlack = tCyan
        If tMagenta < tBlack Then tBlack = tMagenta
        If tYellow < tBlack Then tBlack = tYellow

        myBlack2 = tBlack * 100
        myCyan2 = (tCyan - tBlack) * 100
        myMagenta2 = (tMagenta - tBlack) * 100
        myYellow2 = (tYellow - tBlack) * 100

    End Sub

End Class
