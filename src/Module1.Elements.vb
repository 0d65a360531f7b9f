' Shows, hides and recolours five groups of cells on MainForm, one Sub per group, according to the
' current Zoom value. Water, Fire, Earth and Air each walk 13 runs of 12 cell indices, spaced 25
' apart, and pass each index to ShowCell or HideCell and then to ChangeColourCell. Spirit sets a
' fixed list of labels directly. At Zoom 8 every group is visible; at Zoom 3 to 7 only one group
' is visible: Spirit at 3, Fire at 4, Earth at 5, Water at 6 and Air at 7. Visibility is decided
' only when a Sub runs, from the Zoom value read at that moment, and each Sub also paints its own
' button in the given colour.
Partial Module Module1

    Public Sub Water(ByVal Colore As Color)
#Disable Warning BC42016 ' Conversione implicita da "Integer" a "Decimal".
        ' The button takes the colour at every zoom, before any cell is touched.
        MainForm.WaterButton.BackColor = Colore
        Dim I As Integer
        Dim Finale As Integer
        ' Finale is the highest index of each run, and the inner loop counts down to Finale - 11.
        ' Trace: 12 gives 12..1, 37 gives 37..26, and so on up to 312, which gives 312..301. The
        ' next value, 337, exceeds 312 and ends the loop, so 13 runs and 156 indices are
        ' processed.
        Finale = 12
        Do Until Finale > 312
            For I = Finale To Finale - 11 Step -1
                ' Or evaluates both comparisons, which does no harm because the operands are plain
                ' reads. The cell is visible at zoom 8 or 6 and hidden otherwise.
                If MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 6 Then
                    ShowCell(I)
                Else
                    HideCell(I)
                End If
                ' ChangeColourCell runs whether the index was just shown or hidden. A hidden block
                ' therefore still receives the new colour, unlike the Spirit labels.
                ChangeColourCell(Colore, I)
            Next I
            Finale = Finale + 25
        Loop
    End Sub

    Public Sub Fire(ByVal Colore As Color)
        MainForm.FireButton.BackColor = Colore
        Dim I As Integer
        Dim Finale As Integer
        ' The pattern is the same as Water, shifted: 362 gives 351..362 and the last run, 662,
        ' gives 651..662. The next value, 687, exceeds 662, so there are again 13 runs. Indices
        ' 326..350 lie between Water's last run and Fire's first run, and none of the four blocks
        ' visits them.
        Finale = 362
        Do Until Finale > 662
            For I = Finale To Finale - 11 Step -1
                ' The cell is visible at zoom 8 or 4.
                If MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 4 Then
                    ShowCell(I)
                Else
                    HideCell(I)
                End If
                ChangeColourCell(Colore, I)
            Next I
            Finale = Finale + 25
        Loop
    End Sub

    Public Sub Earth(ByVal Colore As Color)
        MainForm.EarthButton.BackColor = Colore
        Dim I As Integer
        Dim Finale As Integer
#Disable Warning BC42016 ' Conversione implicita da "Integer" a "Decimal".
        ' 375 gives 364..375 and 675 gives 664..675, in 13 runs. Each run starts two above the
        ' matching Fire run (351..362), so 363, 388 and the other indices between them are left
        ' out.
        Finale = 375
        Do Until Finale > 675
            For I = Finale To Finale - 11 Step -1
                ' The cell is visible at zoom 8 or 5.
                If MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 5 Then
                    ShowCell(I)
                Else
                    HideCell(I)
                End If
                ChangeColourCell(Colore, I)
            Next
            Finale = Finale + 25
        Loop
    End Sub

    Public Sub Air(ByVal Colore As Color)
        MainForm.AirButton.BackColor = Colore
        Dim I As Integer
        Dim Finale As Integer
        ' 25 gives 14..25 and 325 gives 314..325, in 13 runs. Between Water's 1..12 and Air's
        ' 14..25 the index 13 (and 38, 63 and so on) is skipped.
        Finale = 25
        Do Until Finale > 325
            For I = Finale To Finale - 11 Step -1
                ' The cell is visible at zoom 8 or 7.
                If MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 7 Then
                    ShowCell(I)
                Else
                    HideCell(I)
                End If
                ChangeColourCell(Colore, I)
            Next I
            Finale = Finale + 25
        Loop
    End Sub

    Public Sub Spirit(ByVal colore As Color)
        MainForm.SpiritButton.BackColor = colore
        ' Unlike the four blocks, the labels get the colour only at zoom 8 or 3. A colour picked
        ' at another zoom reaches only SpiritButton until Spirit runs again at a visible zoom.
        If MainForm.Zoom.Value = 8 Or MainForm.Zoom.Value = 3 Then
            ' The labels coloured here are exactly the indices 13 + 25k for k from 0 to 26 (13
            ' through 663), plus 326 through 350. These are the indices that none of the four
            ' blocks visits. A few labels appear twice in each list, and the second call repeats
            ' the first with no further effect.
            MainForm.Label38.BackColor = colore
            MainForm.Label63.BackColor = colore
            MainForm.Label213.BackColor = colore
            MainForm.Label345.BackColor = colore
            MainForm.Label344.BackColor = colore
            MainForm.Label332.BackColor = colore
            MainForm.Label331.BackColor = colore
            MainForm.Label463.BackColor = colore
            MainForm.Label513.BackColor = colore
            MainForm.Label638.BackColor = colore
            MainForm.Label188.BackColor = colore
            MainForm.Label338.BackColor = colore
            MainForm.Label163.BackColor = colore
            MainForm.Label13.BackColor = colore
            MainForm.Label88.BackColor = colore
            MainForm.Label363.BackColor = colore
            MainForm.Label538.BackColor = colore
            MainForm.Label63.BackColor = colore
            MainForm.Label238.BackColor = colore
            MainForm.Label388.BackColor = colore
            MainForm.Label563.BackColor = colore
            MainForm.Label88.BackColor = colore
            MainForm.Label263.BackColor = colore
            MainForm.Label413.BackColor = colore
            MainForm.Label588.BackColor = colore
            MainForm.Label113.BackColor = colore
            MainForm.Label288.BackColor = colore
            MainForm.Label438.BackColor = colore
            MainForm.Label613.BackColor = colore
            MainForm.Label138.BackColor = colore
            MainForm.Label313.BackColor = colore
            MainForm.Label488.BackColor = colore
            MainForm.Label188.BackColor = colore
            MainForm.Label337.BackColor = colore
            MainForm.Label336.BackColor = colore
            MainForm.Label335.BackColor = colore
            MainForm.Label334.BackColor = colore
            MainForm.Label333.BackColor = colore
            MainForm.Label330.BackColor = colore
            MainForm.Label329.BackColor = colore
            MainForm.Label328.BackColor = colore
            MainForm.Label327.BackColor = colore
            MainForm.Label326.BackColor = colore
            MainForm.Label350.BackColor = colore
            MainForm.Label349.BackColor = colore
            MainForm.Label348.BackColor = colore
            MainForm.Label347.BackColor = colore
            MainForm.Label346.BackColor = colore
            MainForm.Label343.BackColor = colore
            MainForm.Label342.BackColor = colore
            MainForm.Label341.BackColor = colore
            MainForm.Label340.BackColor = colore
            MainForm.Label339.BackColor = colore
            MainForm.Label663.BackColor = colore
            ' The Show list repeats the colour list in the same order, so each label is coloured
            ' before it becomes visible.
            MainForm.Label38.Show()
            MainForm.Label63.Show()
            MainForm.Label213.Show()
            MainForm.Label345.Show()
            MainForm.Label344.Show()
            MainForm.Label332.Show()
            MainForm.Label331.Show()
            MainForm.Label463.Show()
            MainForm.Label513.Show()
            MainForm.Label638.Show()
            MainForm.Label188.Show()
            MainForm.Label338.Show()
            MainForm.Label163.Show()
            MainForm.Label13.Show()
            MainForm.Label88.Show()
            MainForm.Label363.Show()
            MainForm.Label538.Show()
            MainForm.Label63.Show()
            MainForm.Label238.Show()
            MainForm.Label388.Show()
            MainForm.Label563.Show()
            MainForm.Label88.Show()
            MainForm.Label263.Show()
            MainForm.Label413.Show()
            MainForm.Label588.Show()
            MainForm.Label113.Show()
            MainForm.Label288.Show()
            MainForm.Label438.Show()
            MainForm.Label613.Show()
            MainForm.Label138.Show()
            MainForm.Label313.Show()
            MainForm.Label488.Show()
            MainForm.Label188.Show()
            MainForm.Label337.Show()
            MainForm.Label336.Show()
            MainForm.Label335.Show()
            MainForm.Label334.Show()
            MainForm.Label333.Show()
            MainForm.Label330.Show()
            MainForm.Label329.Show()
            MainForm.Label328.Show()
            MainForm.Label327.Show()
            MainForm.Label326.Show()
            MainForm.Label350.Show()
            MainForm.Label349.Show()
            MainForm.Label348.Show()
            MainForm.Label347.Show()
            MainForm.Label346.Show()
            MainForm.Label343.Show()
            MainForm.Label342.Show()
            MainForm.Label341.Show()
            MainForm.Label340.Show()
            MainForm.Label339.Show()
            MainForm.Label663.Show()
        Else
            ' The Hide list mirrors the Show list, so any zoom other than 8 or 3 hides every
            ' Spirit label.
            MainForm.Label38.Hide()
            MainForm.Label63.Hide()
            MainForm.Label213.Hide()
            MainForm.Label345.Hide()
            MainForm.Label344.Hide()
            MainForm.Label332.Hide()
            MainForm.Label331.Hide()
            MainForm.Label463.Hide()
            MainForm.Label513.Hide()
            MainForm.Label638.Hide()
            MainForm.Label188.Hide()
            MainForm.Label338.Hide()
            MainForm.Label163.Hide()
            MainForm.Label13.Hide()
            MainForm.Label88.Hide()
            MainForm.Label363.Hide()
            MainForm.Label538.Hide()
            MainForm.Label63.Hide()
            MainForm.Label238.Hide()
            MainForm.Label388.Hide()
            MainForm.Label563.Hide()
            MainForm.Label88.Hide()
            MainForm.Label263.Hide()
            MainForm.Label413.Hide()
            MainForm.Label588.Hide()
            MainForm.Label113.Hide()
            MainForm.Label288.Hide()
            MainForm.Label438.Hide()
            MainForm.Label613.Hide()
            MainForm.Label138.Hide()
            MainForm.Label313.Hide()
            MainForm.Label488.Hide()
            MainForm.Label188.Hide()
            MainForm.Label337.Hide()
            MainForm.Label336.Hide()
            MainForm.Label335.Hide()
            MainForm.Label334.Hide()
            MainForm.Label333.Hide()
            MainForm.Label330.Hide()
            MainForm.Label329.Hide()
            MainForm.Label328.Hide()
            MainForm.Label327.Hide()
            MainForm.Label326.Hide()
            MainForm.Label350.Hide()
            MainForm.Label349.Hide()
            MainForm.Label348.Hide()
            MainForm.Label347.Hide()
            MainForm.Label346.Hide()
            MainForm.Label343.Hide()
            MainForm.Label342.Hide()
            MainForm.Label341.Hide()
            MainForm.Label340.Hide()
            MainForm.Label339.Hide()
            MainForm.Label663.Hide()
        End If
    End Sub

End Module
