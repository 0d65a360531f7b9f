Public Class MainForm

    ''' <summary>
    ''' When on, ColorAttrib gives Spirit in black.
    ''' </summary>
    Public KerubicToggle As Boolean
    Private Element As String
    ' Hours from UTC; the window opens on Aegyptus.
    Private TimeZoneHours As Double = 2
    ' The animation count: which Animatron entry, and where in it, AnimationTimer paints next.
    Private AnimationEntry, AnimationPosition As Integer

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitializePalette()
        FillTablet()
        For N = 1 To 675
            ChangeSize(New Size(20, 20), N)
            AddHandler Controls("Label" & N).Click, AddressOf Cell_Click
        Next
        AddHandler Zoom.ValueChanged, AddressOf LayOut
        WaterButton.BackColor = Palette.Water
        FireButton.BackColor = Palette.Fire
        EarthButton.BackColor = Palette.Earth
        AirButton.BackColor = Palette.Air
        SpiritButton.BackColor = Palette.Spirit
        LayOut()
        GematriaTableBox.SelectedIndex = 0
        RefreshSunset()
    End Sub

    ''' <summary>
    ''' Lays cells 1-675 out for the zoom, 25 to a row numbered from the right, and repaints.
    ''' </summary>
    Private Sub LayOut()
        For N = 1 To 675
            Changepos(New Point(12 + (24 - (N - 1) Mod 25) * 20, 12 + ((N - 1) \ 25) * 20), N)
        Next
        Repaint()
    End Sub

    ''' <summary>
    ''' Paints each tablet in its button's colour, showing only the zoom's cells.
    ''' </summary>
    Private Sub Repaint()
        Water(WaterButton.BackColor)
        Fire(FireButton.BackColor)
        Earth(EarthButton.BackColor)
        Air(AirButton.BackColor)
        Spirit(SpiritButton.BackColor)
        SpiritText(Color.Black)
    End Sub

    Private Sub ElementButton_Click(sender As Object, e As EventArgs) Handles WaterButton.Click, FireButton.Click, EarthButton.Click, AirButton.Click, SpiritButton.Click
        ColorDialog1.Color = sender.BackColor
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
        sender.BackColor = ColorDialog1.Color
        Repaint()
    End Sub

    Private Sub GoldenDawnButton_Click(sender As Object, e As EventArgs) Handles GoldenDawnButton.Click
        StrictGoldenDawn()
    End Sub

    Private Sub EnochianCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles EnochianCheckBox.CheckedChanged
        Dim CellFont As Font = Font
        If EnochianCheckBox.Checked Then CellFont = CustomFont.GetInstance(Font.Size, FontStyle.Regular)
        For N = 1 To 675
            FontCell(CellFont, N)
        Next
    End Sub

    Private Sub Cell_Click(sender As Object, e As EventArgs)
        Repaint()
        AnimationEntry = 1
        AnimationPosition = 1
        Animate(sender)
        AnimationTimer.Start()
    End Sub

    ''' <summary>
    ''' Darkens the next cell of the regions in Animatron, and stops after the last one.
    ''' </summary>
    Private Sub AnimationTimer_Tick(sender As Object, e As EventArgs) Handles AnimationTimer.Tick
        If AnimationPosition > Len(Animatron(AnimationEntry)) Then
            AnimationEntry += 1
            AnimationPosition = 1
        End If
        If Animatron(AnimationEntry) = "" Then
            AnimationTimer.Stop()
            Return
        End If
        ChangeColourCell(ColorDarker(ColorAttrib(UCase(Element)), 100), Val(Mid(Animatron(AnimationEntry), AnimationPosition, 3)))
        AnimationPosition += 3
    End Sub

    Public Sub SetElement(ByVal Name As String)
        Element = Name
    End Sub

    Public Sub SetTimeZone(ByVal Hours As Double)
        TimeZoneHours = Hours
        RefreshSunset()
    End Sub

    ''' <summary>
    ''' Clears the map and marks the place on it when both texts are given.
    ''' </summary>
    Public Sub DisplayMap(ByVal Latitude As String, ByVal Longitude As String)
        Dim Map As New Bitmap(MapBox.Width, MapBox.Height)
        If Latitude <> "" And Longitude <> "" Then
            Using G = Graphics.FromImage(Map)
                G.FillEllipse(Brushes.Red, CSng((Degrees(Longitude) + 180) / 360 * Map.Width - 3), CSng((90 - Degrees(Latitude)) / 180 * Map.Height - 3), 6, 6)
            End Using
        End If
        MapBox.Image = Map
    End Sub

    ''' <summary>
    ''' Whole degrees of a text such as "30°N", negative for S and W.
    ''' </summary>
    Private Function Degrees(ByVal Text As String) As Double
        Degrees = Val(Text)
        If Text.EndsWith("S") Or Text.EndsWith("W") Then Degrees = -Degrees
    End Function

    ''' <summary>
    ''' Sunrise and sunset of the place today, in the stored time zone, by the sunrise equation, and
    ''' the ruler of the planetary day, which begins at sunrise.
    ''' </summary>
    Public Sub RefreshSunset()
        Dim Latitude = Degrees(LatitudeLabel.Text) * Math.PI / 180
        Dim Local = Date.UtcNow.AddHours(TimeZoneHours)
        Dim Gamma = 2 * Math.PI / 365 * (Local.DayOfYear - 1)
        Dim EquationOfTime = 229.18 * (0.000075 + 0.001868 * Math.Cos(Gamma) - 0.032077 * Math.Sin(Gamma) - 0.014615 * Math.Cos(2 * Gamma) - 0.040849 * Math.Sin(2 * Gamma))
        Dim Declination = 0.006918 - 0.399912 * Math.Cos(Gamma) + 0.070257 * Math.Sin(Gamma) - 0.006758 * Math.Cos(2 * Gamma) + 0.000907 * Math.Sin(2 * Gamma) - 0.002697 * Math.Cos(3 * Gamma) + 0.00148 * Math.Sin(3 * Gamma)
        ' NaN where the sun does not rise or set that day.
        Dim HourAngle = Math.Acos(Math.Cos(90.833 * Math.PI / 180) / (Math.Cos(Latitude) * Math.Cos(Declination)) - Math.Tan(Latitude) * Math.Tan(Declination)) * 180 / Math.PI
        ' Minutes after midnight UTC, turned into hours of the time zone.
        Dim Noon = 720 - 4 * Degrees(LongitudeLabel.Text) - EquationOfTime
        Dim Sunrise = (Noon - 4 * HourAngle) / 60 + TimeZoneHours
        SunriseLabel.Text = ToTime(Sunrise)
        SunsetLabel.Text = ToTime((Noon + 4 * HourAngle) / 60 + TimeZoneHours)
        Dim PlanetaryDay = Local.Date
        If Local.TimeOfDay.TotalHours < Sunrise Then PlanetaryDay = PlanetaryDay.AddDays(-1)
        PHour1.Text = Mid("☉☽♂☿♃♀♄", PlanetaryDay.DayOfWeek + 1, 1)
        SetWeekday(Str(Weekday(PlanetaryDay, FirstDayOfWeek.Monday)))
    End Sub

    Private Sub ClockCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles DayLightCheckBox.CheckedChanged, TwentyFourHourCheckBox.CheckedChanged
        RefreshSunset()
    End Sub

    Private Sub PlanetBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PlanetBox.SelectedIndexChanged
        SetPlanet(PlanetBox.Text)
    End Sub

    Private Sub Bar_ValueChanged(sender As Object, e As EventArgs) Handles AethyrBar.ValueChanged, KeyBar.ValueChanged
        AethyrButton.Text = Aethyr(AethyrBar.Value)
        If KeyBar.Value = 19 Then ClaveButton.Text = AethyrButton.Text Else ClaveButton.Text = ToLatin(KeyBar.Value)
    End Sub

    ''' <summary>
    ''' Shows the call of the key in its three forms; the 19th begins with the Aethyr's name.
    ''' </summary>
    Private Sub ClaveButton_Click(sender As Object, e As EventArgs) Handles ClaveButton.Click
        Dim Key = KeyBar.Value, Name = ""
        If Key = 19 Then Name = Aethyr(AethyrBar.Value)
        TitleOutput.Text = ClaveButton.Text
        UserOutput.Text = LTrim(Name & " " & EnochianCall(Key)) & vbCrLf & vbCrLf & LTrim(Name & " " & PhoneticCall(Key)) & vbCrLf & vbCrLf & Name & EnglishCall(Key)
    End Sub

    Private Sub AethyrButton_Click(sender As Object, e As EventArgs) Handles AethyrButton.Click
        TitleOutput.Text = AethyrButton.Text
        UserOutput.Text = "The Aethyr " & Aethyr(AethyrBar.Value) & ", number " & ToLatin(AethyrBar.Value) & "," & vbCrLf & "has" & Str(AethyrServants(AethyrBar.Value)) & " servants."
    End Sub

    Private Sub Gematria_Changed(sender As Object, e As EventArgs) Handles GematriaBox.TextChanged, GematriaTableBox.SelectedIndexChanged
        GematriaOutput.Text = GematricValue(GematriaBox.Text)
    End Sub

End Class
