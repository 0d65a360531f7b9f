Partial Module Module1

    Public Sub SetPlanet(ByVal Planet As String)
        Dim RulingPlanet, CurrentPlanet As Integer
        Dim PlanetText As String
        MainForm.RefreshSunset()
        'Sets the position of the Planetary time pointer bar to the selected planet
        RulingPlanet = 0 'If invalid return 0
        ' The numbers follow a fixed cycle, not the order of these cases, and the pointer
        ' arithmetic below depends on it. Invalid input leaves both the label and the bar
        ' unchanged.
        Select Case UCase(Planet)
            Case "☽", "MOON", "LUNA"
                RulingPlanet = 1
                MainForm.PlanetLabel.Text = "HOUR OF THE MOON"
            Case "♄", "SATURN"
                RulingPlanet = 2
                MainForm.PlanetLabel.Text = "HOUR OF SATURN"
            Case "☿", "MERCURY"
                RulingPlanet = 7
                MainForm.PlanetLabel.Text = "HOUR OF MERCURY"
            Case "♃", "JUPITER"
                RulingPlanet = 3
                MainForm.PlanetLabel.Text = "HOUR OF JUPITER"
            Case "♂", "MARS", "MARTE"
                RulingPlanet = 4
                MainForm.PlanetLabel.Text = "HOUR OF MARS"
            Case "☉", "SOL", "SOLE", "SUN", "RA"
                RulingPlanet = 5
                MainForm.PlanetLabel.Text = "HOUR OF THE SUN"
            Case "♀", "VENUS"
                RulingPlanet = 6
                MainForm.PlanetLabel.Text = "HOUR OF VENUS"
        End Select
        If RulingPlanet = 0 Then Exit Sub

        'What planet is currently ruling the hour
        'current planet is defined as the planet listed in the name of the first planetary hour
        PlanetText = MainForm.PHour1.Text  'Store the current planetary hour in a variable
        'If one of the planets is listed, note that planet
        Select Case PlanetText
            ' Only the symbols match here, and the match is case-sensitive. Any other text leaves
            ' CurrentPlanet at 0, which gives RulingPlanet + 1.
            Case "☽"
                CurrentPlanet = 1
            Case "♄"
                CurrentPlanet = 2
            Case "♃"
                CurrentPlanet = 3
            Case "♂"
                CurrentPlanet = 4
            Case "☉"
                CurrentPlanet = 5
            Case "♀"
                CurrentPlanet = 6
            Case "☿"
                CurrentPlanet = 7
        End Select

        'Sets the planetary pointer equal to the hour number
        If CurrentPlanet > RulingPlanet Then
            ' The pointer counts hours forward from PHour1's planet, wrapping past 7. Example: Sun
            ' (5) now and Saturn (2) wanted gives 8 - 5 + 2 = 5.
            MainForm.PlanetBar.Value = 8 - CurrentPlanet + RulingPlanet
        Else
            ' Example: Saturn (2) now and Sun (5) wanted gives 5 - 2 + 1 = 4. The same planet
            ' gives 1.
            MainForm.PlanetBar.Value = RulingPlanet - CurrentPlanet + 1
        End If
    End Sub

    Public Sub SetWeekday(ByVal Weekday As String)
        ' Number keys carry a leading space, as Str() gives for positive numbers, so "1" alone
        ' matches nothing. The bar runs reversed, from Sunday 1 to Monday 7.
        Select Case UCase(Weekday)
            Case " 1", "MONDAY"
                MainForm.WeekdayBar.Value = 7
            Case " 2", "TUESDAY"
                MainForm.WeekdayBar.Value = 6
            Case " 3", "WEDNESDAY"
                MainForm.WeekdayBar.Value = 5
            Case " 4", "THURSDAY"
                MainForm.WeekdayBar.Value = 4
            Case " 5", "FRIDAY"
                MainForm.WeekdayBar.Value = 3
            Case " 6", "SATURDAY"
                MainForm.WeekdayBar.Value = 2
            Case " 7", "SUNDAY"
                MainForm.WeekdayBar.Value = 1
        End Select
    End Sub

    ''' <summary>
    ''' Alpha is kept. Each channel is lowered by Gradient and clamped to 0–255, so a negative
    ''' Gradient lightens. Example: (200, 100, 10) with 50 gives (150, 50, 0).
    ''' </summary>
    Public Function ColorDarker(ByVal Colour As Color, ByVal Gradient As Integer) As Color
        Dim R, G, B, A As Integer
        A = Colour.A
        R = Colour.R - Gradient
        G = Colour.G - Gradient
        B = Colour.B - Gradient
        If A < 0 Then A = 0
        If A > 255 Then A = 255
        If R < 0 Then R = 0
        If R > 255 Then R = 255
        If G < 0 Then G = 0
        If G > 255 Then G = 255
        If B < 0 Then B = 0
        If B > 255 Then B = 255
        Return Color.FromArgb(A, R, G, B)
    End Function
    
End Module
