' Colours and interprets a 25-column grid of numbered cells and links cells to world regions.
' StrictGoldenDawn paints up to four quadrants of the grid, chosen by the zoom setting.
' ConvertGovernor turns a region's stored code into three-digit grid cell numbers. PartiumNumber
' uses it to find which region a clicked cell belongs to. AnimatePartiumTerrae fills the shared
' Animatron array with those cell strings and updates the main form's text, map, time zone and
' bars. ToLatin formats integers as Roman numerals.
Partial Module Module1

    ''' <summary>
    ''' Cells are numbered row by row from 1, 25 per row, over 27 rows; the 13th mirrored column and
    ''' the 14th row split the grid into four 12 by 13 quadrants. Zoom value 8 paints all four
    ''' quadrants, while 7, 6, 5 and 4 each paint one.
    ''' </summary>
    Public Sub StrictGoldenDawn()
        For X = 1 To 25
            For Y = 1 To 27
                Dim I = (Y - 1) * 25 + X
                ' tmpx mirrors the column, so X=1 becomes 25. For example X=1, Y=1 gives I=1 and
                ' tmpx=25; the second block shifts tmpx to 12, and with tmpy=1 the cell gets
                ' Orange text.
                Dim tmpx = 26 - X, tmpy = Y
                If tmpx < 13 And tmpy < 14 And (MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 7) Then
                    ' Quadrant columns 3, 6, 7 and 10 and rows 2, 7 and 9 are line cells: those in
                    ' columns 6–7 or row 7 get a white background and the rest dark gray. Other
                    ' cells get a text colour from the sub-block they fall in. Only this quadrant
                    ' also sets line-cell text to black.
                    If tmpx = 3 Or tmpx = 6 Or tmpx = 7 Or tmpx = 10 Or tmpy = 2 Or tmpy = 7 Or tmpy = 9 Then
                        If tmpx <> 6 And tmpx <> 7 And tmpy <> 7 Then ChangeColourCell(Color.DarkGray, I) Else ChangeColourCell(Color.White, I)
                        ChangeTextCol(Color.Black, I)
                    ElseIf tmpx < 6 And tmpy < 8 Then
                        ChangeTextCol(Color.Purple, I)
                    ElseIf tmpx > 6 And tmpy < 8 Then
                        ChangeTextCol(Color.RoyalBlue, I)
                    ElseIf tmpx < 6 Then
                        ChangeTextCol(Color.Black, I)
                    Else
                        ChangeTextCol(Color.DarkRed, I)
                    End If
                End If
                If tmpx > 13 And tmpy < 14 And (MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 6) Then
                    tmpx -= 13
                    If tmpx = 3 Or tmpx = 6 Or tmpx = 7 Or tmpx = 10 Or tmpy = 2 Or tmpy = 7 Or tmpy = 9 Then
                        If tmpx <> 6 And tmpx <> 7 And tmpy <> 7 Then ChangeColourCell(Color.DarkGray, I) Else ChangeColourCell(Color.White, I)
                    ElseIf tmpx < 6 And tmpy < 8 Then
                        ChangeTextCol(Color.Gold, I)
                    ElseIf tmpx > 6 And tmpy < 8 Then
                        ChangeTextCol(Color.Orange, I)
                    ElseIf tmpx < 6 Then
                        ChangeTextCol(Color.Black, I)
                    Else
                        ChangeTextCol(Color.DarkRed, I)
                    End If
                    tmpx += 13
                End If
                If tmpx < 13 And tmpy > 14 And (MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 5) Then
                    ' Rows 15..27 become 1..13. tmpy stays shifted, but the fourth block needs
                    ' tmpx>13, so it cannot also run for the same cell.
                    tmpy -= 14
                    If tmpx = 3 Or tmpx = 6 Or tmpx = 7 Or tmpx = 10 Or tmpy = 2 Or tmpy = 7 Or tmpy = 9 Then
                        If tmpx <> 6 And tmpx <> 7 And tmpy <> 7 Then ChangeColourCell(Color.DarkGray, I) Else ChangeColourCell(Color.White, I)
                    ElseIf tmpx < 6 And tmpy < 8 Then
                        ChangeTextCol(Color.Gold, I)
                    ElseIf tmpx > 6 And tmpy < 8 Then
                        ChangeTextCol(Color.DeepSkyBlue, I)
                    ElseIf tmpx < 6 Then
                        ChangeTextCol(Color.GreenYellow, I)
                    Else
                        ChangeTextCol(Color.DarkRed, I)
                    End If
                End If
                If tmpx > 13 And tmpy > 14 And (MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 4) Then
                    tmpy -= 14
                    tmpx -= 13
                    If tmpx = 3 Or tmpx = 6 Or tmpx = 7 Or tmpx = 10 Or tmpy = 2 Or tmpy = 7 Or tmpy = 9 Then
                        If tmpx <> 6 And tmpx <> 7 And tmpy <> 7 Then ChangeColourCell(Color.DarkGray, I) Else ChangeColourCell(Color.White, I)
                    ElseIf tmpx < 6 And tmpy < 8 Then
                        ChangeTextCol(Color.Gold, I)
                    ElseIf tmpx > 6 And tmpy < 8 Then
                        ChangeTextCol(Color.DarkBlue, I)
                    ElseIf tmpx < 6 Then
                        ChangeTextCol(Color.Black, I)
                    Else
                        ChangeTextCol(Color.DarkGreen, I)
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The input is one element letter followed by three-character numbers, each a 1-based position
    ''' in a 12-wide block. Each number is mapped to a grid cell number, and the results are
    ''' concatenated as three-character chunks.
    ''' </summary>
    Public Function ConvertGovernor(ByVal PartiumT As String) As String

        Dim ConvertedPartium As String = ""
        Dim x As Integer, N As Integer, y As Integer, Z As Integer, K As Integer = 2

        ' K starts at 2 to skip the leading letter and advances one three-character chunk per
        ' pass.
        Do While K <= Len(PartiumT)
            N = Val(Mid(PartiumT, K, 3))
            ' y is the 1-based row in the block and Z the 0-based column; N=13 gives y=2, Z=0.
            y = Math.Truncate((N - 1) / 12) + 1
            Z = (N - 1) Mod 12
            ' Each letter places its block on the grid. W puts N=1 at cell 1, A at cell 14, F at
            ' cell 351 (row 15, column 1) and E at cell 364; S uses N unchanged. The element is
            ' set on every chunk.
            Select Case Left(PartiumT, 1)
                Case "F"
                    x = y * 25 + Z + 326
                    MainForm.SetElement("Fire")
                Case "W"
                    x = y * 25 + Z - 24
                    MainForm.SetElement("Water")
                Case "S"
                    x = N
                    MainForm.SetElement("Spirit")
                Case "E"
                    x = y * 25 + Z + 339
                    MainForm.SetElement("Earth")
                Case "A"
                    x = y * 25 + Z - 11
                    MainForm.SetElement("Air")
            End Select
            ' Str adds a leading space, so the value is left-padded with zeros and cut to its last
            ' three characters, keeping every chunk the same width.
            ConvertedPartium &= Right("000" & Str(x), 3)
            K += 3
        Loop
        Return ConvertedPartium
    End Function
    Public Sub Animate(ByVal Label As Object)
        Dim N As Integer = Val(Mid(Label.Name, 6))
        ' 338 is the cell at row 14, column 13, where the separating row and column cross; it
        ' loads every region instead of one.
        If N = 338 Then
            For x = 1 To 97
                Animatron(x) = ConvertGovernor(PartiumTerrae(x))
            Next
            Animatron(98) = ""
        Else
            AnimatePartiumTerrae(N)
        End If
    End Sub
    Public Sub AnimatePartiumTerrae(ByVal CellNumber As Integer)
        Dim j As Integer, PTn As Integer

        If CellNumber = 338 Then
            For j = 1 To 97
                Animatron(j) = ConvertGovernor(PartiumTerrae(j))
            Next
            Animatron(98) = ""
        Else
            ' PartiumNumber returns 0 when the cell belongs to no region.
            PTn = PartiumNumber(CellNumber)

            ' Regions 28/93, 29/94 and 30/95 are shown together as two entries, and PTn is set to
            ' the lower number of the pair for the text and bar updates below.
            If PTn = 29 Or PTn = 94 Then
                Animatron(1) = ConvertGovernor(PartiumTerrae(29))
                Animatron(2) = ConvertGovernor(PartiumTerrae(94))
                For j = 3 To 98
                    Animatron(j) = ""
                Next
                PTn = 29
            ElseIf PTn = 28 Or PTn = 93 Then
                Animatron(1) = ConvertGovernor(PartiumTerrae(28))
                Animatron(2) = ConvertGovernor(PartiumTerrae(93))
                For j = 3 To 98
                    Animatron(j) = ""
                Next
                PTn = 28
            ElseIf PTn = 30 Or PTn = 95 Then
                Animatron(1) = ConvertGovernor(PartiumTerrae(30))
                Animatron(2) = ConvertGovernor(PartiumTerrae(95))
                For j = 3 To 98
                    Animatron(j) = ""
                Next
                PTn = 30
            Else
                Animatron(1) = ConvertGovernor(PartiumTerrae(PTn))
                For j = 2 To 98
                    Animatron(j) = ""
                Next
            End If

        End If

        ' In the cell 338 branch PTn stays 0, so the lookups below use index 0.
        If Animatron(1) <> "" Then
            MainForm.TitleOutput.Text = PTName(PTn)
            If PTn = 92 Then
                MainForm.UserOutput.Text = "The name of the Governor is PARAOAN." & vbCrLf & vbCrLf & "Every letter in PARAOAN is a living fire but all of one quality and of one Creation." & vbCrLf & vbCrLf & "But unto N is delivered a viol of Destruction."
                MainForm.AnimationTimer.Start()
            Else
                MainForm.UserOutput.Text = "World region number" & Str(PTn) & " with the divine name of " & PTName(PTn) & "," & vbCrLf & "whose name imposed by men is " & HumanName(PTn) & "." & vbCrLf & vbCrLf & "It has" & Str(PTServants(PTn)) & " good servants" & vbCrLf & "and it is ruled by the Angel King " & AngelKing(PTAngelKing(PTn)).Name & "," & vbCrLf & "who also rules over the Israelite tribe of " & AngelKing(PTAngelKing(PTn)).Tribe & "."
                Dim longFactor As Double, longitude As Double, GMTadj As Double
                MainForm.LatitudeLabel.Text = DataStructure.LocationPlace(PTn).Latitude
                MainForm.LongitudeLabel.Text = DataStructure.LocationPlace(PTn).Longitude
                MainForm.LocationBox.Text = HumanName(PTn)
                ' The degree value before "°" is converted to hours at 15 degrees per hour,
                ' negative for west. For example "30°…E" gives 30*24/360 = +2.
                If MainForm.LongitudeLabel.Text <> "" Then
                    If Right(MainForm.LongitudeLabel.Text, 1) = "E" Then longFactor = 1.0 Else longFactor = -1.0
                    longitude = Val(Left(MainForm.LongitudeLabel.Text, InStr(MainForm.LongitudeLabel.Text, "°") - 1))
                    GMTadj = longFactor * longitude * 24 / 360
                    MainForm.SetTimeZone(GMTadj)
                End If
                MainForm.DisplayMap(DataStructure.LocationPlace(PTn).Latitude, DataStructure.LocationPlace(PTn).Longitude)
                MainForm.AnimationTimer.Start()
            End If
        End If
        ' For regions 1–89 the bar groups regions three per step: PTn 1–3 gives 1, and PTn 29
        ' gives Truncate(31/3) = 10.
        If PTn < 90 And PTn > 0 Then
            MainForm.AethyrBar.Value = Math.Truncate((PTn + 2) / 3)
            MainForm.KeyBar.Value = 19
            MainForm.AethyrButton.Text = Aethyr(MainForm.AethyrBar.Value)
            MainForm.ClaveButton.Text = MainForm.AethyrButton.Text
        End If

    End Sub
    ''' <summary>
    ''' Regions 1 to 95 are scanned in order, and each is converted and compared chunk by chunk, so
    ''' the first region containing the cell wins.
    ''' </summary>
    Public Function PartiumNumber(ByVal CellNumber As Integer) As Integer
        Dim Partium As String, XSquare As Integer

        For Z = 1 To 95
            Partium = ConvertGovernor(PartiumTerrae(Z))
            ' Chunks start at positions 1, 4, 7 and so on, matching the fixed three-character
            ' width ConvertGovernor produces.
            For Y = 1 To Len(Partium) - 1 Step 3
                XSquare = Val(Mid(Partium, Y, 3))
                If CellNumber = XSquare Then
                    Return Z
                End If
            Next Y
        Next Z
        Return 0

    End Function

    ''' <summary>
    ''' Greedy subtractive conversion, taking the largest symbol or pair that fits each time. For
    ''' example 1994 gives M (994 left), CM (94), XC (4), IV, so the result is "MCMXCIV".
    ''' </summary>
    Public Function ToLatin(ByVal Number As Integer) As String

        Dim Rome As String = ""

        ' Numbers outside 1 to 3999 have no representation here, so they return "N/A".
        If Number > 3999 Or Number < 1 Then Return "N/A"
        Do While Number > 999
            Rome += "M"
            Number -= 1000
        Loop
        If Number > 899 Then
            Rome += "CM"
            Number -= 900
        End If
        If Number > 499 Then
            Rome += "D"
            Number -= 500
        End If
        If Number > 399 Then
            Rome += "CD"
            Number -= 400
        End If
        Do While Number > 99
            Rome += "C"
            Number -= 100
        Loop
        If Number > 89 Then
            Rome += "XC"
            Number -= 90
        End If
        If Number > 49 Then
            Rome += "L"
            Number -= 50
        End If
        If Number > 39 Then
            Rome += "XL"
            Number -= 40
        End If
        Do While Number > 9
            Rome += "X"
            Number -= 10
        Loop
        If Number > 8 Then
            Rome += "IX"
            Number -= 9
        End If
        If Number > 4 Then
            Rome += "V"
            Number -= 5
        End If
        If Number > 3 Then
            Rome += "IV"
            Number -= 4
        End If
        Do While Number > 0
            Rome += "I"
            Number -= 1
        Loop
        Return Rome

    End Function

End Module
