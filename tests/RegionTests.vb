''' <summary>
''' Checks clicks on cells of the table. A cell inside a region shows that region's text, moves the
''' place and the map mark to it, sets the aethyr and key bars, and starts a timer animation that
''' darkens the region's cells. Governor codes from PartiumTerrae pass through ConvertGovernor into
''' a string of three-character cell numbers, which the tests read back with Mid and Val. Tests that
''' need the animation finished leave Window.Run and poll with WaitFor, because the timer only ticks
''' while the UI thread is free.
''' </summary>
Public Class RegionTests
    Inherits WindowTest

    ''' <summary>
    ''' Maps longitude -180..180 across the image width and latitude 90..-90 down its height. On a
    ''' 360 by 180 image, 26°N 31°E falls at x 211 and y 64, and the pixel there must be exactly
    ''' red.
    ''' </summary>
    Private Shared Function MarkAt(ByVal Latitude As Integer, ByVal Longitude As Integer) As Boolean
        Dim Map As Bitmap = Window.Form.MapBox.Image
        Return Map.GetPixel(CInt((Longitude + 180) / 360 * Map.Width), CInt((90 - Latitude) / 180 * Map.Height)).ToArgb() = Color.Red.ToArgb()
    End Function

    <Fact>
    Public Sub CellClickShowsItsRegionAndSpellsItsGovernor()
        Window.Run(Sub()
                       Window.Click(Window.Form.Label10)
                       Assert.Equal("OCCODON", Window.Form.TitleOutput.Text)
                       Assert.Contains("whose name imposed by men is Aegyptus", Window.Form.UserOutput.Text)
                       Assert.Equal("26°N", Window.Form.LatitudeLabel.Text)
                       Assert.Equal("31°E", Window.Form.LongitudeLabel.Text)
                       Assert.Equal("Aegyptus", Window.Form.LocationBox.Text)
                       Assert.True(MarkAt(26, 31))
                       Assert.Equal(1, Window.Form.AethyrBar.Value)
                       Assert.Equal(19, Window.Form.KeyBar.Value)
                       Assert.Equal("LIL", Window.Form.AethyrButton.Text)
                       Assert.Equal("LIL", Window.Form.ClaveButton.Text)
                       ' Right after the click the first cell still has its tablet colour, because
                       ' darkening happens only on timer ticks.
                       Assert.Equal(Palette.Water, ColourCell(10))
                   End Sub)
        ' Polling happens outside Run so that the UI thread is free to run the animation in
        ' between checks.
        Window.WaitFor(Function() Not Window.Form.AnimationTimer.Enabled)
        Window.Run(Sub()
                       For Each Cell In {10, 34, 59, 33, 84, 58, 57}
                           Assert.Equal(ColorDarker(Palette.Water, 100), ColourCell(Cell))
                       Next
                       ' A cell next to the region but outside it keeps its colour.
                       Assert.Equal(Palette.Water, ColourCell(11))
                       ' Region 35 is ruled by the twelfth king.
                       Window.Click(Window.Form.Label383)
                       Assert.Contains("Angel King CADAAMP," & vbCrLf & "who also rules over the Israelite tribe of Benjamin.", Window.Form.UserOutput.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CellOfNoRegionShowsNothingNew()
        Window.Run(Sub()
                       ' A marker value that would be overwritten if the click showed any region.
                       Window.Form.TitleOutput.Text = "before"
                       Window.Click(Window.Form.Label213)
                   End Sub)
        Window.WaitFor(Function() Not Window.Form.AnimationTimer.Enabled)
        Window.Run(Sub()
                       Assert.Equal("before", Window.Form.TitleOutput.Text)
                       ' Cell 213 belongs to no region (PartiumNumber gives 0), so it keeps its
                       ' Spirit colour and no animation darkens it.
                       Assert.Equal(Palette.Spirit, ColourCell(213))
                   End Sub)
    End Sub

    <Fact>
    Public Sub CentreOfTheCrossSpellsAllRegions()
        ' The interval is saved and cut to 1 ms so that spelling all 95 regions ends quickly; it
        ' is put back before the checks.
        Dim Interval = 0
        Window.Run(Sub()
                       Interval = Window.Form.AnimationTimer.Interval
                       Window.Form.AnimationTimer.Interval = 1
                       Window.Click(Window.Form.Label338)
                   End Sub)
        Window.WaitFor(Function() Not Window.Form.AnimationTimer.Enabled)
        Window.Run(Sub()
                       Window.Form.AnimationTimer.Interval = Interval
                       ' The last region converted is a Spirit one.
                       Dim Spelt = ColorDarker(Color.White, 100)
                       For Region = 1 To 95
                           Dim Cells = ConvertGovernor(PartiumTerrae(Region))
                           ' Steps by 3 because each cell number takes up three characters of the
                           ' converted string.
                           For I = 1 To Len(Cells) Step 3
                               Assert.Equal(Spelt, ColourCell(Val(Mid(Cells, I, 3))))
                           Next
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub ConvertGovernorPlacesEachElementOnItsTablet()
        Window.Run(Sub()
                       Assert.Equal(1, Val(ConvertGovernor("W001")))
                       ' Offsets within a tablet do not map one-to-one to cell numbers: W001 is
                       ' cell 1, but W013 is cell 26.
                       Assert.Equal(26, Val(ConvertGovernor("W013")))
                       Assert.Equal(14, Val(ConvertGovernor("A001")))
                       Assert.Equal(351, Val(ConvertGovernor("F001")))
                       Assert.Equal(364, Val(ConvertGovernor("E001")))
                       ' S codes are passed through as the cell number itself.
                       Assert.Equal(663, Val(ConvertGovernor("S663")))
                       ' A two-code governor gives one three-character field per code, "0 1" and "
                       ' 26"; Val skips blanks, so these read back as 1 and 26.
                       Assert.Equal("0 1 26", ConvertGovernor("W001013"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub PartiumNumberFindsTheFirstRegionOfACell()
        Window.Run(Sub()
                       Assert.Equal(1, PartiumNumber(10))
                       ' Cell 13 is shared by regions 28 and 93, and 93 is the number returned.
                       Assert.Equal(93, PartiumNumber(13))
                       Assert.Equal(28, PartiumNumber(301))
                       Assert.Equal(0, PartiumNumber(213))
                   End Sub)
    End Sub

    <Fact>
    Public Sub PairedRegionsAreShownTogetherUnderTheLowerNumber()
        ' Each entry lists a clicked cell, then the lower and the higher region of its pair; cells
        ' 438 and 238 both lead to 29 and 94.
        Dim Pairs = {({13, 28, 93}), ({438, 29, 94}), ({238, 29, 94}), ({342, 30, 95}), ({334, 30, 95})}
        Window.Run(Sub()
                       For Each Pair In Pairs
                           AnimatePartiumTerrae(Pair(0))
                           ' Both regions' cells are queued as the first two Animatron entries,
                           ' the third stays empty, and the title comes from the lower region.
                           Assert.Equal(ConvertGovernor(PartiumTerrae(Pair(1))), Animatron(1))
                           Assert.Equal(ConvertGovernor(PartiumTerrae(Pair(2))), Animatron(2))
                           Assert.Equal("", Animatron(3))
                           Assert.Equal(PTName(Pair(1)), Window.Form.TitleOutput.Text)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub OnlyAKnownPlaceSetsTheTimeZoneAndTheMap()
        Window.Run(Sub()
                       ' A marker value: the Egyptian cell must replace it, while the unknown
                       ' place must leave it alone.
                       Window.Form.SunriseLabel.Text = "kept"
                       Window.Click(Window.Form.Label10)
                       Assert.NotEqual("kept", Window.Form.SunriseLabel.Text)
                       Window.Form.SunriseLabel.Text = "kept"
                       ' Region 6, Parva, is no known place.
                       Window.Click(Window.Form.Label83)
                       Assert.Equal("DIALIVA", Window.Form.TitleOutput.Text)
                       ' An unknown place clears the longitude but leaves the sunrise untouched.
                       Assert.Equal("", Window.Form.LongitudeLabel.Text)
                       Assert.Equal("kept", Window.Form.SunriseLabel.Text)
                       ' The map mark left by the first click is gone.
                       Assert.False(MarkAt(26, 31))
                   End Sub)
    End Sub

End Class
