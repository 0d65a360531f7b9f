' Maps months, elemental, planetary and zodiac names, planet glyphs and the numbers one to ten to
' display colours, and turns fractional hours into clock text. ColorAttrib and ToTime read
' MainForm's toggle, label back colours and check boxes at call time, so their output follows the
' form's current state and needs that form to exist. Palette is filled only when InitializePalette
' runs, and it is a separate table from ColorAttrib, so changing a colour in one leaves the other
' as it was.
Partial Module DataStructure

    ''' <summary>
    ''' Only 0 through 11 are matched, so a month number reduced modulo 12 always gets a colour; any
    ''' other value, 12 included, falls through to Black.
    ''' </summary>
    Function MonthColor(ByVal month As Integer) As Color
        Dim result = Color.Black
        Select Case month
            Case 1
                result = Color.CadetBlue
            Case 2
                result = Color.SeaGreen
            Case 3
                result = Color.GreenYellow
            Case 4
                result = Color.Goldenrod
            Case 5
                result = Color.Orange
            Case 6
                result = Color.DarkOrange
            Case 7
                result = Color.OrangeRed
            Case 8
                result = Color.Red
            Case 9
                result = Color.Crimson
            Case 10
                result = Color.MediumVioletRed
            Case 11
                result = Color.BlueViolet
            Case 0
                result = Color.MediumPurple
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Every field holds Color.Empty, the default of the Color structure, until InitializePalette
    ''' has run.
    ''' </summary>
    Public Palette As Palette_Structure

    ''' <summary>
    ''' Assigns all 24 fields of Palette. With works on the module field itself, so the assignments
    ''' change the shared value rather than a copy, and calling it again resets any colours changed
    ''' since.
    ''' </summary>
    Sub InitializePalette()
        With Palette
            .Spirit = Color.White
            .Water = Color.RoyalBlue
            .Air = Color.Gold
            .Earth = Color.ForestGreen
            .Sun = Color.DarkOrange
            .Aries = Color.DarkRed
            .Moon = Color.Navy
            .Taurus = Color.OrangeRed
            .Mercury = Color.Gold
            .Gemini = Color.DarkOrange
            ' The leading FF byte of each hex argument is the alpha, so these colours are fully
            ' opaque.
            .Venus = Color.FromArgb(&HFF2C8139)     ' Forest Green
            .Cancer = Color.FromArgb(&HFFFF7E00)    ' Orange
            .Fire = Color.DarkRed
            .Mars = Color.FromArgb(&HFFFF2400)
            .Leo = Color.FromArgb(&HFFFDE910)
            .Jupiter = Color.Violet
            .Virgo = Color.YellowGreen
            .Saturn = Color.Indigo
            .Libra = Color.FromArgb(&HFF2C8139)     ' Forest Green
            .Scorpio = Color.FromArgb(&HFF00A693)
            .Sagittarius = Color.RoyalBlue
            .Capricorn = Color.Indigo
            .Aquarius = Color.DarkViolet
            .Pisces = Color.Crimson
        End With
    End Sub

    Public Structure Palette_Structure
        Public Spirit As Color
        Public Air As Color
        Public Water As Color
        Public Earth As Color
        Public Fire As Color
        Public Sun As Color
        Public Moon As Color
        Public Mars As Color
        Public Mercury As Color
        Public Jupiter As Color
        Public Venus As Color
        Public Saturn As Color
        Public Aries As Color
        Public Taurus As Color
        Public Gemini As Color
        Public Cancer As Color
        Public Leo As Color
        Public Virgo As Color
        Public Libra As Color
        Public Scorpio As Color
        Public Sagittarius As Color
        Public Capricorn As Color
        Public Aquarius As Color
        Public Pisces As Color
    End Structure

    ''' <summary>
    ''' Any key not listed returns Turquoise, so an unexpected name shows in that colour rather than
    ''' failing. Keys must match as whole strings: upper-case names, planet glyphs, digit strings or
    ''' Roman numerals.
    ''' </summary>
    Function ColorAttrib(ByVal attrib As String) As Color
        Dim result = Color.Turquoise

        Select Case attrib
            Case "WHITE" : result = Color.White
            Case "SPIRIT"
                If MainForm.KerubicToggle Then result = Color.Black Else result = Color.White
            ' The four element colours are read from labels on MainForm, so recolouring those
            ' labels changes what this returns.
            Case "EARTH" : result = MainForm.Label364.BackColor
            Case "FIRE" : result = MainForm.Label362.BackColor
            Case "WATER" : result = MainForm.Label312.BackColor
            Case "AIR" : result = MainForm.Label314.BackColor

            Case "☉", "SUN" : result = Color.DarkOrange
            Case "ARIES" : result = Color.DarkRed
            Case "☽", "MOON", "LUNA" : result = Color.Navy
            Case "TAURUS" : result = Color.OrangeRed
            Case "☿", "MERCURY" : result = Color.Gold
            Case "GEMINI" : result = Color.DarkOrange

            Case "♀", "VENUS" : result = Color.DarkGreen
            Case "CANCER" : result = Color.OrangeRed
            Case "♂", "MARS" : result = Color.DarkRed
            Case "LEO" : result = Color.GreenYellow
            Case "♃", "JUPITER" : result = Color.Purple
            Case "VIRGO" : result = Color.YellowGreen

            Case "♄", "SATURN" : result = Color.Indigo
            Case "LIBRA" : result = Color.DarkGreen
            Case "SCORPIO" : result = Color.ForestGreen
            ' Three spellings give the same colour, so text using any of them is coloured alike.
            Case "SAGITARIUS", "SAGGITARIUS", "SAGITTARIUS" : result = Color.RoyalBlue
            Case "CAPRICORN" : result = Color.Indigo
            Case "AQUARIUS" : result = Color.DarkViolet
            Case "PISCES" : result = Color.Crimson

            ' Each number from one to ten is accepted as an English word, a digit string or a
            ' Roman numeral. Ten maps to Transparent, so anything drawn with it does not show.
            Case "ONE", "1", "I" : result = Color.White
            Case "TWO", "2", "II" : result = Color.Gray
            Case "THREE", "3", "III" : result = Color.Black
            Case "FOUR", "4", "IV" : result = Color.Blue
            Case "FIVE", "5", "V" : result = Color.Red
            Case "SIX", "6", "VI" : result = Color.Brown
            Case "SEVEN", "7", "VII" : result = Color.Green
            Case "EIGHT", "8", "VIII" : result = Color.Orange
            Case "NINE", "9", "IX" : result = Color.Violet
            Case "TEN", "X", "10" : result = Color.Transparent
        End Select

        Return result
    End Function

    ''' <summary>
    ''' Only the seven glyphs are recognised; spelled-out names or any other text return an empty
    ''' string. The Sun and Moon carry "the" so the result reads correctly inside a sentence.
    ''' </summary>
    Function PlanetName(ByVal Symbol As String) As String
        Dim result = ""
        Select Case Symbol
            Case "☽" : result = "the Moon"
            Case "♄" : result = "Saturn"
            Case "♃" : result = "Jupiter"
            Case "♂" : result = "Mars"
            Case "☉" : result = "the Sun"
            Case "♀" : result = "Venus"
            Case "☿" : result = "Mercury"
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Takes a time as fractional hours and returns two-digit hours and minutes. For example, 13.75
    ''' gives 13:45 in 24-hour form, or 02:45 pm when daylight saving is checked and 12-hour form is
    ''' used. NaN returns an empty string.
    ''' </summary>
    Function ToTime(ByVal ExactTime As Double) As String
        Dim result As String
        Dim hours As Integer
        Dim minutes As Integer
        Dim modifier As String
        If Double.IsNaN(ExactTime) Then
            Return ""
        End If

        ' This brings the time into the range 0 to just under 24. Exactly 24 becomes 0, and -2.5
        ' becomes 21.5.
        While ExactTime >= 24
            ExactTime = ExactTime - 24
        End While
        While ExactTime < 0
            ExactTime = ExactTime + 24
        End While
        result = ""
        If ExactTime = -1 Then Return result
        hours = CInt(Math.Floor(ExactTime))
        ' Minutes are floored, not rounded, so 9.999 hours gives 59.94 minutes and shows as 59.
        minutes = CInt(Math.Floor((ExactTime - hours) * 60))
        modifier = ""
        ' Daylight saving is added after the range is fixed, so 23 turns over to 0.
        If MainForm.DayLightCheckBox.Checked Then hours = (hours + 1) Mod 24

        ' When TwentyFourHourCheckBox is unchecked, the time is shown in 12-hour form.
        If MainForm.TwentyFourHourCheckBox.Checked = False Then
            modifier = " am"
            If hours >= 12 Then
                hours = hours - 12
                modifier = " pm"
            End If

            ' This second step shows hour 0 of either half as 12: midnight is 12 am, noon 12 pm.
            If hours = 0 Then
                hours = 12
            End If
        End If
        ' Str puts a leading space before a non-negative number, which Mid removes. Padding with
        ' zeros and keeping the right two characters then gives two digits, so 7 becomes 07.
        result = Right("0000" & Mid(Str(hours), 2), 2) & ":" & Right("0000" & Mid(Str(minutes), 2), 2) & modifier

        Return result
    End Function

    Public Structure Dictionary_Structure
        Dim Word As String
        Dim Translation As String
        Dim Where As String
    End Structure

    Public Structure GoodAngel_Structure
        Dim Name As String
        Dim Planet As String
        Dim Title As String
        Dim Day As String
    End Structure

    Public Structure sides_structure
        Public Top As String
        Public Right As String
        Public Bottom As String
        Public Left As String
    End Structure

    Public Structure TabulaBonorum_Structure
        Dim Row As String
        Dim Values As String
    End Structure

    ''' <summary>
    ''' Latitude and longitude are held as text, so any arithmetic on them needs a conversion first.
    ''' </summary>
    Public Structure Location_Structure
        Dim Latitude As String
        Dim Longitude As String
    End Structure

End Module
