Partial Module Module1

    ''' <summary>
    ''' Colours one category's labels on the default MainForm instance according to the current zoom
    ''' level. Call it on the UI thread: My.Forms keeps a separate default form per thread, so a
    ''' call from another thread would create and change a MainForm that is never shown.
    ''' </summary>
    Public Sub SpiritText(ByVal colore As Color)
        ' Only zoom values 8 and 3 apply colore. Every other value, including 0, takes the Else
        ' branch and ignores colore. VB's Or evaluates both comparisons, which is harmless here
        ' because reading Zoom.Value has no side effects.
        If My.Forms.MainForm.Zoom.Value = 8 Or My.Forms.MainForm.Zoom.Value = 3 Then
            ' Only ForeColor changes in this branch. BackColor keeps whatever value it already
            ' had, so a label that an earlier call turned white keeps a white background after
            ' switching back to zoom 3 or 8.
            My.Forms.MainForm.Label38.ForeColor = colore
            ' Together with Label38 above, this branch sets the cells of grid column 13, one per
            ' row in steps of 25 from 13 to 663, and the cells of row 14, which run from 326 to
            ' 350. These make up the cross between the four quarters that StrictGoldenDawn never
            ' colours, so this routine alone sets its text colour.
            My.Forms.MainForm.Label213.ForeColor = colore
            My.Forms.MainForm.Label345.ForeColor = colore
            My.Forms.MainForm.Label344.ForeColor = colore
            My.Forms.MainForm.Label332.ForeColor = colore
            My.Forms.MainForm.Label331.ForeColor = colore
            My.Forms.MainForm.Label463.ForeColor = colore
            My.Forms.MainForm.Label513.ForeColor = colore
            My.Forms.MainForm.Label638.ForeColor = colore
            ' Label338 is where the two lines meet: (14 - 1) * 25 + 13 = 338, the centre cell of
            ' the 25 by 27 grid. It lies on both lines, yet one assignment covers it. Animate
            ' treats this cell as special and fills Animatron from all 97 regions instead of one.
            My.Forms.MainForm.Label338.ForeColor = colore
            My.Forms.MainForm.Label163.ForeColor = colore
            ' Label13 is the top of column 13, (1 - 1) * 25 + 13, and Label663 is the bottom, (27
            ' - 1) * 25 + 13. StrictGoldenDawn mirrors columns with tmpx = 26 - X, so column 13
            ' maps to itself and stays in the middle either way.
            My.Forms.MainForm.Label13.ForeColor = colore
            My.Forms.MainForm.Label88.ForeColor = colore
            My.Forms.MainForm.Label363.ForeColor = colore
            My.Forms.MainForm.Label538.ForeColor = colore
            My.Forms.MainForm.Label63.ForeColor = colore
            My.Forms.MainForm.Label238.ForeColor = colore
            My.Forms.MainForm.Label388.ForeColor = colore
            My.Forms.MainForm.Label563.ForeColor = colore
            My.Forms.MainForm.Label88.ForeColor = colore
            My.Forms.MainForm.Label263.ForeColor = colore
            My.Forms.MainForm.Label413.ForeColor = colore
            My.Forms.MainForm.Label588.ForeColor = colore
            My.Forms.MainForm.Label113.ForeColor = colore
            My.Forms.MainForm.Label288.ForeColor = colore
            My.Forms.MainForm.Label438.ForeColor = colore
            My.Forms.MainForm.Label613.ForeColor = colore
            My.Forms.MainForm.Label138.ForeColor = colore
            My.Forms.MainForm.Label313.ForeColor = colore
            My.Forms.MainForm.Label488.ForeColor = colore
            My.Forms.MainForm.Label188.ForeColor = colore
            ' From here the rest of row 14 follows, where 326 is (14 - 1) * 25 + 1 and 350 is (14
            ' - 1) * 25 + 25. Cells 331, 332, 344 and 345 were already set above, so they are
            ' skipped. Each assignment stands alone, so the order of the lines has no effect.
            My.Forms.MainForm.Label337.ForeColor = colore
            My.Forms.MainForm.Label336.ForeColor = colore
            My.Forms.MainForm.Label335.ForeColor = colore
            My.Forms.MainForm.Label334.ForeColor = colore
            My.Forms.MainForm.Label333.ForeColor = colore
            My.Forms.MainForm.Label330.ForeColor = colore
            My.Forms.MainForm.Label329.ForeColor = colore
            My.Forms.MainForm.Label328.ForeColor = colore
            My.Forms.MainForm.Label327.ForeColor = colore
            My.Forms.MainForm.Label326.ForeColor = colore
            My.Forms.MainForm.Label350.ForeColor = colore
            My.Forms.MainForm.Label349.ForeColor = colore
            My.Forms.MainForm.Label348.ForeColor = colore
            My.Forms.MainForm.Label347.ForeColor = colore
            My.Forms.MainForm.Label346.ForeColor = colore
            My.Forms.MainForm.Label343.ForeColor = colore
            My.Forms.MainForm.Label342.ForeColor = colore
            My.Forms.MainForm.Label341.ForeColor = colore
            My.Forms.MainForm.Label340.ForeColor = colore
            My.Forms.MainForm.Label339.ForeColor = colore
            My.Forms.MainForm.Label663.ForeColor = colore
        Else
            ' Hides the group by making each label's background and text the same colour: white
            ' text on white. Run this first pass together with the ForeColor pass below; either
            ' pass alone leaves the text readable.
            My.Forms.MainForm.Label38.BackColor = Color.White
            ' At zooms 7, 6, 5 and 4, which StrictGoldenDawn uses for a single quarter each, the
            ' cross is blanked whatever colore holds. This pass covers the same 51 cells as the If
            ' branch, 27 in column 13 plus 25 in row 14 less the shared centre, and starts again
            ' from the top of the column.
            My.Forms.MainForm.Label63.BackColor = Color.White
            My.Forms.MainForm.Label213.BackColor = Color.White
            My.Forms.MainForm.Label345.BackColor = Color.White
            My.Forms.MainForm.Label344.BackColor = Color.White
            My.Forms.MainForm.Label332.BackColor = Color.White
            My.Forms.MainForm.Label331.BackColor = Color.White
            My.Forms.MainForm.Label463.BackColor = Color.White
            My.Forms.MainForm.Label513.BackColor = Color.White
            My.Forms.MainForm.Label638.BackColor = Color.White
            My.Forms.MainForm.Label188.BackColor = Color.White
            ' The centre cell 338 is blanked like the rest, so at these zooms the cell that
            ' Animate uses to load every region shows no readable text.
            My.Forms.MainForm.Label338.BackColor = Color.White
            My.Forms.MainForm.Label163.BackColor = Color.White
            My.Forms.MainForm.Label13.BackColor = Color.White
            My.Forms.MainForm.Label88.BackColor = Color.White
            My.Forms.MainForm.Label363.BackColor = Color.White
            My.Forms.MainForm.Label538.BackColor = Color.White
            My.Forms.MainForm.Label63.BackColor = Color.White
            My.Forms.MainForm.Label238.BackColor = Color.White
            My.Forms.MainForm.Label388.BackColor = Color.White
            My.Forms.MainForm.Label563.BackColor = Color.White
            My.Forms.MainForm.Label88.BackColor = Color.White
            My.Forms.MainForm.Label263.BackColor = Color.White
            My.Forms.MainForm.Label413.BackColor = Color.White
            My.Forms.MainForm.Label588.BackColor = Color.White
            My.Forms.MainForm.Label113.BackColor = Color.White
            My.Forms.MainForm.Label288.BackColor = Color.White
            My.Forms.MainForm.Label438.BackColor = Color.White
            My.Forms.MainForm.Label613.BackColor = Color.White
            My.Forms.MainForm.Label138.BackColor = Color.White
            My.Forms.MainForm.Label313.BackColor = Color.White
            My.Forms.MainForm.Label488.BackColor = Color.White
            My.Forms.MainForm.Label188.BackColor = Color.White
            ' Row 14 runs here from 337 down to 326, skipping 331 and 332, which were set above;
            ' 350 down to 339 follows, skipping 344 and 345.
            My.Forms.MainForm.Label337.BackColor = Color.White
            My.Forms.MainForm.Label336.BackColor = Color.White
            My.Forms.MainForm.Label335.BackColor = Color.White
            My.Forms.MainForm.Label334.BackColor = Color.White
            My.Forms.MainForm.Label333.BackColor = Color.White
            My.Forms.MainForm.Label330.BackColor = Color.White
            My.Forms.MainForm.Label329.BackColor = Color.White
            My.Forms.MainForm.Label328.BackColor = Color.White
            My.Forms.MainForm.Label327.BackColor = Color.White
            My.Forms.MainForm.Label326.BackColor = Color.White
            ' Cell 350 is the last cell of row 14. With mirrored columns it is drawn at the left
            ' edge: the tests' GridPoint gives (350 - 1) Mod 25 = 24 and so x = 12.
            My.Forms.MainForm.Label350.BackColor = Color.White
            My.Forms.MainForm.Label349.BackColor = Color.White
            My.Forms.MainForm.Label348.BackColor = Color.White
            My.Forms.MainForm.Label347.BackColor = Color.White
            My.Forms.MainForm.Label346.BackColor = Color.White
            My.Forms.MainForm.Label343.BackColor = Color.White
            My.Forms.MainForm.Label342.BackColor = Color.White
            My.Forms.MainForm.Label341.BackColor = Color.White
            My.Forms.MainForm.Label340.BackColor = Color.White
            My.Forms.MainForm.Label339.BackColor = Color.White
            My.Forms.MainForm.Label663.BackColor = Color.White

            ' Keep this list in step with the BackColor list above. A label that gets only one of
            ' the two assignments stays visible at this zoom level.
            My.Forms.MainForm.Label38.ForeColor = Color.White
            ' The second pass sets text to the same white as the background, giving the
            ' white-on-white state. Because the If branch later restores only ForeColor, leaving
            ' zooms 4 to 7 for 3 or 8 brings the text back while the background stays white.
            My.Forms.MainForm.Label63.ForeColor = Color.White
            My.Forms.MainForm.Label213.ForeColor = Color.White
            My.Forms.MainForm.Label345.ForeColor = Color.White
            My.Forms.MainForm.Label344.ForeColor = Color.White
            My.Forms.MainForm.Label332.ForeColor = Color.White
            My.Forms.MainForm.Label331.ForeColor = Color.White
            My.Forms.MainForm.Label463.ForeColor = Color.White
            My.Forms.MainForm.Label513.ForeColor = Color.White
            My.Forms.MainForm.Label638.ForeColor = Color.White
            My.Forms.MainForm.Label188.ForeColor = Color.White
            My.Forms.MainForm.Label338.ForeColor = Color.White
            My.Forms.MainForm.Label163.ForeColor = Color.White
            ' Cell 13 is the Spirit cell the board tests probe: they expect it shown at zooms 8
            ' and 3 and hidden at 7, which matches the two branches of this routine.
            My.Forms.MainForm.Label13.ForeColor = Color.White
            My.Forms.MainForm.Label88.ForeColor = Color.White
            My.Forms.MainForm.Label363.ForeColor = Color.White
            My.Forms.MainForm.Label538.ForeColor = Color.White
            My.Forms.MainForm.Label63.ForeColor = Color.White
            My.Forms.MainForm.Label238.ForeColor = Color.White
            My.Forms.MainForm.Label388.ForeColor = Color.White
            My.Forms.MainForm.Label563.ForeColor = Color.White
            My.Forms.MainForm.Label88.ForeColor = Color.White
            My.Forms.MainForm.Label263.ForeColor = Color.White
            My.Forms.MainForm.Label413.ForeColor = Color.White
            My.Forms.MainForm.Label588.ForeColor = Color.White
            My.Forms.MainForm.Label113.ForeColor = Color.White
            My.Forms.MainForm.Label288.ForeColor = Color.White
            My.Forms.MainForm.Label438.ForeColor = Color.White
            My.Forms.MainForm.Label613.ForeColor = Color.White
            My.Forms.MainForm.Label138.ForeColor = Color.White
            My.Forms.MainForm.Label313.ForeColor = Color.White
            My.Forms.MainForm.Label488.ForeColor = Color.White
            My.Forms.MainForm.Label188.ForeColor = Color.White
            My.Forms.MainForm.Label337.ForeColor = Color.White
            My.Forms.MainForm.Label336.ForeColor = Color.White
            My.Forms.MainForm.Label335.ForeColor = Color.White
            My.Forms.MainForm.Label334.ForeColor = Color.White
            My.Forms.MainForm.Label333.ForeColor = Color.White
            My.Forms.MainForm.Label330.ForeColor = Color.White
            My.Forms.MainForm.Label329.ForeColor = Color.White
            My.Forms.MainForm.Label328.ForeColor = Color.White
            My.Forms.MainForm.Label327.ForeColor = Color.White
            My.Forms.MainForm.Label326.ForeColor = Color.White
            My.Forms.MainForm.Label350.ForeColor = Color.White
            My.Forms.MainForm.Label349.ForeColor = Color.White
            My.Forms.MainForm.Label348.ForeColor = Color.White
            My.Forms.MainForm.Label347.ForeColor = Color.White
            My.Forms.MainForm.Label346.ForeColor = Color.White
            My.Forms.MainForm.Label343.ForeColor = Color.White
            My.Forms.MainForm.Label342.ForeColor = Color.White
            My.Forms.MainForm.Label341.ForeColor = Color.White
            My.Forms.MainForm.Label340.ForeColor = Color.White
            My.Forms.MainForm.Label339.ForeColor = Color.White
            My.Forms.MainForm.Label638.ForeColor = Color.White
            My.Forms.MainForm.Label663.ForeColor = Color.White
        End If
    End Sub

End Module
