''' <summary>
''' Checks the planetary-hour side of the window: sunrise and sunset for a chosen place and zone,
''' the 12- or 24-hour and daylight display of ToTime, and how the planet of the first hour, PHour1,
''' drives WeekdayBar and PlanetBar. A place is set by writing the latitude and longitude labels and
''' then calling SetTimeZone, after which the tests expect fresh times. Several tests depend on the
''' current UTC date and hour, so they build their expected values from Date.UtcNow instead of fixed
''' answers. Check boxes are turned back off by each test because Restore leaves them as they are.
''' </summary>
Public Class PlanetaryHourTests
    Inherits WindowTest

    ' The rulers of the days, from Sunday.
    Private Const Rulers = "☉☽♂☿♃♀♄"
    ' The planets in SetPlanet's count, and the order of WeekdayBar from Sunday at 1.
    Private Const Planets = "☽♄♃♂☉♀☿"
    Private Const WeekdayOrder = "☉♄♀♃☿♂☽"

    ''' <summary>
    ''' Reads characters 1–2 as hours and 4–5 as minutes, so "07:45" gives 7.75. An am/pm suffix is
    ''' ignored, which is why numeric checks switch to 24-hour display first.
    ''' </summary>
    Private Shared Function Hours(ByVal Time As String) As Double
        Return Val(Left(Time, 2)) + Val(Mid(Time, 4, 2)) / 60
    End Function

    ''' <summary>
    ''' The labels are written before SetTimeZone so that the times it recomputes use the new
    ''' coordinates; sunrise moving with longitude at an unchanged zone shows that these labels are
    ''' read.
    ''' </summary>
    Private Shared Sub SetPlace(ByVal Latitude As String, ByVal Longitude As String, ByVal Zone As Double)
        Window.Form.LatitudeLabel.Text = Latitude
        Window.Form.LongitudeLabel.Text = Longitude
        Window.Form.SetTimeZone(Zone)
    End Sub

    <Fact>
    Public Sub WindowShowsTheDayAndTheHourOfAChosenPlanet()
        Window.Run(Sub()
                       Dim F = Window.Form
                       SetPlace("30°N", "31°E", 2)
                       ' At 30°N the sun rises and sets every day, so both labels must hold a
                       ' 12-hour time.
                       Assert.Matches("^\d\d:\d\d [ap]m$", F.SunriseLabel.Text)
                       Assert.Matches("^\d\d:\d\d [ap]m$", F.SunsetLabel.Text)
                       ' WeekdayBar follows the ruler of the first hour: its value is that
                       ' planet's position in WeekdayOrder.
                       Assert.Equal(InStr(WeekdayOrder, F.PHour1.Text), F.WeekdayBar.Value)
                       ' Selecting index 0 first ensures that choosing MARS is a real change, even
                       ' if MARS was already selected.
                       F.PlanetBox.SelectedIndex = 0
                       F.PlanetBox.SelectedItem = "MARS"
                       Assert.Equal("HOUR OF MARS", F.PlanetLabel.Text)
                       ' MARS is fourth in Planets; if PHour1 is ☉ at position 5, then (4 - 5 + 7)
                       ' Mod 7 + 1 = 7.
                       Assert.Equal((4 - InStr(Planets, F.PHour1.Text) + 7) Mod 7 + 1, F.PlanetBar.Value)
                       F.TwentyFourHourCheckBox.Checked = True
                       Assert.Matches("^\d\d:\d\d$", F.SunriseLabel.Text)
                       Dim Standard = Hours(F.SunriseLabel.Text)
                       F.DayLightCheckBox.Checked = True
                       ' Daylight saving moves the shown sunrise one hour later, compared to three
                       ' decimal places.
                       Assert.Equal(Standard + 1, Hours(F.SunriseLabel.Text), 3)
                       F.DayLightCheckBox.Checked = False
                       F.TwentyFourHourCheckBox.Checked = False
                   End Sub)
    End Sub

    <Fact>
    Public Sub ToTimeShowsTwelveOrTwentyFourHoursAndDaylight()
        Window.Run(Sub()
                       Dim F = Window.Form
                       Assert.Equal("01:30 pm", ToTime(13.5))
                       ' A negative time wraps into the day: -2.5 becomes 21.5, which is 09:30 pm.
                       Assert.Equal("09:30 pm", ToTime(-2.5))
                       ' Minutes are cut down rather than rounded, so 13.9999 shows 01:59 and not
                       ' 02:00.
                       Assert.Equal("01:59 pm", ToTime(13.9999))
                       Assert.Equal("", ToTime(Double.NaN))
                       Assert.Equal("12:15 pm", ToTime(12.25))
                       ' Hour 0 reads 12 in 12-hour display, and noon is pm.
                       Assert.Equal("12:15 am", ToTime(0.25))
                       Assert.Equal("12:00 am", ToTime(24))
                       F.TwentyFourHourCheckBox.Checked = True
                       Assert.Equal("13:30", ToTime(13.5))
                       F.DayLightCheckBox.Checked = True
                       Assert.Equal("14:30", ToTime(13.5))
                       ' The daylight hour is added before wrapping: 23.5 + 1 = 24.5, which shows
                       ' as 00:30.
                       Assert.Equal("00:30", ToTime(23.5))
                       F.TwentyFourHourCheckBox.Checked = False
                       Assert.Equal("01:00 am", ToTime(24))
                       Assert.Equal("12:30 am", ToTime(23.5))
                       Assert.Equal("12:30 pm", ToTime(11.5))
                       F.DayLightCheckBox.Checked = False
                   End Sub)
    End Sub

    <Fact>
    Public Sub SetPlanetCountsTheHoursFromTheRulerOfTheDay()
        ' Names follows the order of Planets, so Names(Planet - 1) is the planet at position
        ' Planet.
        Dim Names = {"MOON", "SATURN", "JUPITER", "MARS", "SUN", "VENUS", "MERCURY"}
        Window.Run(Sub()
                       Dim F = Window.Form
                       For Planet = 1 To 7
                           SetPlanet(Names(Planet - 1))
                           ' If PHour1 is ☽ at position 1, then MOON gives (1 - 1 + 7) Mod 7 + 1 =
                           ' 1, which is the first hour.
                           Assert.Equal((Planet - InStr(Planets, F.PHour1.Text) + 7) Mod 7 + 1, F.PlanetBar.Value)
                       Next
                       ' An unknown name falls back to Mercury, the seventh planet in the count.
                       SetPlanet("PLUTO")
                       Assert.Equal("HOUR OF MERCURY", F.PlanetLabel.Text)
                       Assert.Equal((7 - InStr(Planets, F.PHour1.Text) + 7) Mod 7 + 1, F.PlanetBar.Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SunRisesAndSetsAboutSixAtTheEquatorAndEarlierToTheEast()
        Window.Run(Sub()
                       Dim F = Window.Form
                       F.TwentyFourHourCheckBox.Checked = True
                       SetPlace("0°N", "0°E", 0)
                       Dim Sunrise = Hours(F.SunriseLabel.Text), Sunset = Hours(F.SunsetLabel.Text)
                       Assert.InRange(Sunrise, 5.6, 6.4)
                       ' At the equator, day and night are close to equal all year, so the day
                       ' length must stay between 12 and 12.25 hours.
                       Assert.InRange(Sunset - Sunrise, 12.0, 12.25)
                       SetPlace("0°N", "15°E", 0)
                       ' Fifteen degrees further east with the zone unchanged makes sunrise one
                       ' hour earlier on the clock, within 0.05 hours.
                       Assert.InRange(Hours(F.SunriseLabel.Text), Sunrise - 1.05, Sunrise - 0.95)
                       F.TwentyFourHourCheckBox.Checked = False
                   End Sub)
    End Sub

    <Fact>
    Public Sub NoSunriseInPolarNightShowsNoTimes()
        ' The pole that has its winter now.
        Dim Day = Date.UtcNow.DayOfYear
        Dim Latitude = If(Day > 81 And Day < 265, "89°S", "89°N")
        Window.Run(Sub()
                       SetPlace(Latitude, "0°E", 0)
                       Assert.Equal("", Window.Form.SunriseLabel.Text)
                       Assert.Equal("", Window.Form.SunsetLabel.Text)
                       ' Even with no sunrise, PHour1 still shows a single planet sign.
                       Assert.Equal(1, Len(Window.Form.PHour1.Text))
                   End Sub)
    End Sub

    <Fact>
    Public Sub PlanetaryDayBeginsAtSunrise()
        Window.Run(Sub()
                       For Each LocalHour In {3, 15}
                           ' Picks the zone whose clock reads LocalHour now. For example, at 10
                           ' UTC with LocalHour 3, (3 - 10 + 48) Mod 24 = 17, which becomes -7.
                           ' The added 48 keeps the dividend positive, since VB's Mod keeps the
                           ' sign of the dividend.
                           Dim Zone = (LocalHour - Date.UtcNow.Hour + 48) Mod 24
                           If Zone > 11 Then Zone -= 24
                           ' Longitude is set to the zone times 15 degrees, so the sun's position
                           ' matches the clock and sunrise falls near 6.
                           SetPlace("0°N", Math.Abs(Zone * 15) & "°" & If(Zone < 0, "W", "E"), Zone)
                           Dim Day = Date.UtcNow.AddHours(Zone).Date
                           ' At 3 am the sun has not yet risen, so the planetary day is still the
                           ' previous calendar day.
                           If LocalHour = 3 Then Day = Day.AddDays(-1)
                           ' DayOfWeek counts from Sunday at 0, which matches Rulers, the string
                           ' that starts at the Sun.
                           Assert.Equal(Mid(Rulers, Day.DayOfWeek + 1, 1), Window.Form.PHour1.Text)
                           Assert.Equal(InStr(WeekdayOrder, Window.Form.PHour1.Text), Window.Form.WeekdayBar.Value)
                       Next
                   End Sub)
    End Sub

End Class
