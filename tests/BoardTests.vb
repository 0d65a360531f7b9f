Imports System.Threading

Public Class BoardTests
    Inherits WindowTest

    ''' <summary>
    ''' Gives the base top-left corner of a cell, to which each zoom's offset is added: a 20-pixel
    ''' pitch from a 12-pixel margin, with columns mirrored. Cell 1 gives (492, 12), cell 14 gives
    ''' (232, 12) and cell 351 gives (492, 292).
    ''' </summary>
    Private Shared Function GridPoint(ByVal Cell As Integer) As Point
        Return New Point(12 + (24 - (Cell - 1) Mod 25) * 20, 12 + ((Cell - 1) \ 25) * 20)
    End Function

    <Fact>
    Public Sub ZoomShowsOneTabletThenAllAgain()
        Window.Run(Sub()
                       Window.Form.Zoom.Value = 7
                       Assert.True(CellStatus(14))
                       Assert.False(CellStatus(1))
                       Assert.False(CellStatus(13))
                       ' At zoom 7 the Air quarter shifts by (120, 120), so cell 14 moves from
                       ' (232, 12) to (352, 132).
                       Assert.Equal(GridPoint(14) + New Size(120, 120), PosCell(14))
                       Window.Form.Zoom.Value = 8
                       For Each Cell In {1, 13, 14, 351, 364}
                           Assert.True(CellStatus(Cell))
                       Next
                       Assert.Equal(GridPoint(14) + New Size(-2, 1), PosCell(14))
                       Assert.Equal(Window.Form.AirButton.BackColor, ColourCell(14))
                       Assert.Equal(Color.Black, Window.Form.Label13.ForeColor)
                       Assert.Equal(Color.Black, Window.Form.Label38.ForeColor)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EachZoomShowsItsTabletsAtItsOffset()
        ' A cell of Water, Fire, Earth, Air and Spirit.
        Dim Cells = {1, 351, 364, 14, 13}
        Dim Zooms = {8, 7, 6, 5, 4, 3}
        Dim Shown = {"WFEAS", "A", "W", "E", "F", "S"}
        ' Offsets line up with Zooms by index. Zooms 8 and 3 share (-2, 1), the whole-board
        ' position that the first test also checks.
        Dim Offsets = {New Size(-2, 1), New Size(120, 120), New Size(-140, 120), New Size(120, -160), New Size(-140, -160), New Size(-2, 1)}
        Window.Run(Sub()
                       For Z = 0 To 5
                           Window.Form.Zoom.Value = Zooms(Z)
                           For T = 0 To 4
                               ' A cell should be visible only when its tablet's letter is in
                               ' Shown for this zoom. For zoom 6, "W" leaves cell 1 visible and
                               ' the other four hidden.
                               Assert.Equal(Shown(Z).Contains(Mid("WFEAS", T + 1, 1)), CellStatus(Cells(T)))
                               Assert.Equal(GridPoint(Cells(T)) + Offsets(Z), PosCell(Cells(T)))
                           Next
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub OpaqueWhiteIsPaintedAsNamedWhite()
        Window.Run(Sub()
                       ' Color equality also compares whether a colour is named, so this checks
                       ' that an opaque white ARGB value is stored as Color.White, while a value
                       ' one step off is kept as given.
                       ChangeColourCell(Color.FromArgb(255, 255, 255, 255), 1)
                       Assert.Equal(Color.White, ColourCell(1))
                       Dim NearWhite = Color.FromArgb(255, 255, 255, 254)
                       ChangeColourCell(NearWhite, 1)
                       Assert.Equal(NearWhite, ColourCell(1))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ElementButtonRecoloursItsTabletOnOkOnly()
        ' The OK pass sets Purple. The Cancel pass offers Orange and must leave Purple in place,
        ' so the same assertions cover both answers.
        For Each Answer In {DialogResult.OK, DialogResult.Cancel}
            ' BeginInvoke posts the click, so Run returns while the dialog the click opens is
            ' still up. WaitFor then finds that dialog as an open form other than the main one.
            Window.Run(Sub() Window.Form.BeginInvoke(New Action(AddressOf Window.Form.WaterButton.PerformClick)))
            Dim Dialog As Form = Nothing
            Window.WaitFor(Function()
                               Dialog = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(F) F IsNot Window.Form)
                               Return Dialog IsNot Nothing
                           End Function)
            Window.Run(Sub()
                           Window.Form.ColorDialog1.Color = If(Answer = DialogResult.OK, Color.Purple, Color.Orange)
                           Dialog.DialogResult = Answer
                       End Sub)
            Window.WaitFor(Function() Not Dialog.Visible)
            Window.Run(Sub()
                           Assert.Equal(Color.Purple, Window.Form.WaterButton.BackColor)
                           Assert.Equal(Color.Purple, ColourCell(1))
                           ' Cells 1 and 312 are the first and last Water cells: N = 156 gives y =
                           ' 13 and Z = 11, and 13 * 25 + 11 - 24 = 312. Cell 14, the first Air
                           ' cell, must keep the Air colour.
                           Assert.Equal(Color.Purple, ColourCell(312))
                           Assert.Equal(Window.Form.AirButton.BackColor, ColourCell(14))
                       End Sub)
        Next
    End Sub

    <Fact>
    Public Sub GoldenDawnButtonGivesTheGoldenDawnColours()
        Window.Run(Sub()
                       Window.Form.GoldenDawnButton.PerformClick()
                       ' Cell 26 is row 2 with X = 1, so tmpx = 25; after the shift it falls at 12
                       ' in the right quarter, and tmpy = 2 is a cross line, which gives DarkGray.
                       ' Label25 has tmpx = 1 and tmpy = 1, which gives Purple at zoom 8.
                       Assert.Equal(Color.DarkGray, ColourCell(26))
                       Assert.Equal(Color.Purple, Window.Form.Label25.ForeColor)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EnochianCheckBoxPutsTheEnochianFontOnTheCells()
        Window.Run(Sub()
                       Window.Form.EnochianCheckBox.Checked = True
                       Dim Enochian = CustomFont.GetInstance(8, FontStyle.Regular).FontFamily.Name
                       Assert.NotEqual(Window.Form.Font.FontFamily.Name, Enochian)
                       ' Label1 and Label675 are the first and last of the 25 by 27 cells. Turning
                       ' the box off must give them back the form's own font.
                       Assert.Equal(Enochian, Window.Form.Label1.Font.FontFamily.Name)
                       Assert.Equal(Enochian, Window.Form.Label675.Font.FontFamily.Name)
                       Window.Form.EnochianCheckBox.Checked = False
                       Assert.Equal(Window.Form.Font, Window.Form.Label1.Font)
                       Assert.Equal(Window.Form.Font, Window.Form.Label675.Font)
                   End Sub)
    End Sub

End Class
