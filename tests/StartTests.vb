''' <summary>
''' Checks the window as it opens: row 1 of the table runs across cells 25 down to 1, cells sit in
''' rows of 25, sample cells carry their tablet colours, and the planet and sign colours listed are
''' fully opaque.
''' </summary>
Public Class StartTests
    Inherits WindowTest

    <Fact>
    Public Sub WindowOpensOnTheGreatTableInItsColours()
        Window.Run(Sub()
                       ' Row 1 reads left to right across cells 25 down to 1.
                       For I = 1 To 25
                           Assert.Equal(Mid(Row(1), I, 1), Window.Form.Controls("Label" & (26 - I)).Text)
                           ' Higher cell numbers lie further left.
                           If I > 1 Then Assert.True(PosCell(27 - I).X < PosCell(26 - I).X)
                       Next
                       Assert.Equal(PosCell(1).Y, PosCell(25).Y)
                       ' Cell 26 starts the next row, below row 1.
                       Assert.True(PosCell(26).Y > PosCell(1).Y)
                       Assert.Equal(Palette.Water, ColourCell(1))
                       Assert.Equal(Palette.Air, ColourCell(14))
                       Assert.Equal(Palette.Fire, ColourCell(351))
                       Assert.Equal(Palette.Earth, ColourCell(364))
                       Assert.Equal(Palette.Spirit, ColourCell(13))
                       Assert.Equal(Palette.Spirit, ColourCell(338))
                       For Each Opaque In {Palette.Venus, Palette.Cancer, Palette.Mars, Palette.Leo, Palette.Libra, Palette.Scorpio}
                           Assert.Equal(255, CInt(Opaque.A))
                       Next
                   End Sub)
    End Sub

End Class
