Partial Module Module1

    ''' <summary>
    ''' Places the numbered label at Pos, shifted by an offset chosen from MainForm.Zoom.Value.
    ''' Number must be 1 to 675 for anything to move. Pos is a Point structure passed ByVal, so the
    ''' offsets below change only this method's copy, and the caller's variable keeps its original
    ''' coordinates. Because each call starts from the caller's point, two calls with the same point
    ''' and zoom put the label in the same place rather than shifting it twice. Passing a label's
    ''' current Location back in does add the offset again. At zoom 7, a label sitting at (130, 140)
    ''' that is sent back in lands at (250, 260). This sets Location on controls of MainForm, so it
    ''' has to run on the thread that created those controls, as Windows Forms requires.
    ''' </summary>
    Public Sub Changepos(ByVal Pos As Point, ByVal Number As Integer)
        ' Zoom is read once, at the moment of the call. Labels placed earlier keep the offset of
        ' the zoom in force when they were moved. Nothing here repositions them when the zoom
        ' later changes, so a zoom change needs a fresh call for each label that should follow it.
        ' Only the exact values 4, 5, 6 and 7 get their own offsets. Zooms 7 and 5 share the same
        ' X shift, as do 6 and 4. Zooms 7 and 6 share the same Y shift, as do 5 and 4. Each of
        ' these shifts is written out as a separate literal in every case, so changing one shift
        ' means editing both cases that use it.
        Select Case MainForm.Zoom.Value
            ' Zoom 7 shifts right and down by 120 each way, so (10, 20) becomes (130, 140).
            Case 7
                ' With Visual Basic's default integer overflow checking, an X within 120 of
                ' Integer.MaxValue makes this addition raise OverflowException. The call then ends
                ' before any label is touched. Every += and -= in this block behaves the same way
                ' near its limit.
                Pos.X += 120
                ' Both shifts act only on the local copy, and no label is assigned until the
                ' second Select runs. So no control ever sits at a point where X is shifted and Y
                ' is not yet shifted.
                Pos.Y += 120
            ' Zoom 6 shifts left by 140 and down by 120, so (10, 20) becomes (-130, 140). Results
            ' can be negative and are not clamped, so a label can end up left of or above the
            ' client area of its container.
            Case 6
                ' The left shift is 140, not the 120 used for the right shift, so zoom 6 and zoom
                ' 7 are not mirror images around the same point.
                Pos.X -= 140
                ' The shift is applied to whatever point comes in, so feeding a label's own
                ' Location back at zoom 6 drifts it further each time. For example, (0, 0) becomes
                ' (-140, 120), then (-280, 240).
                Pos.Y += 120
            ' Zoom 5 shifts right by 120 and up by 160, since Y grows downward in Windows Forms.
            ' For example, (10, 200) becomes (130, 40).
            Case 5
                ' Zooms 7 and 5 share this X shift, so switching between them for the same caller
                ' point moves a label only vertically. For example, (10, 200) lands at (130, 320)
                ' at zoom 7 and at (130, 40) at zoom 5, which is 280 apart.
                Pos.X += 120
                ' The upward shift is 160, larger than the 120 used for the downward shift at
                ' zooms 6 and 7.
                Pos.Y -= 160
            ' Zoom 4 combines the left shift of zoom 6 with the upward shift of zoom 5, so (200,
            ' 300) becomes (60, 140).
            Case 4
                ' Zoom 4 and zoom 7 are the farthest apart of the four handled zooms, 260 in X and
                ' 280 in Y. For example, (200, 300) lands at (60, 140) here and at (320, 420) at
                ' zoom 7.
                Pos.X -= 140
                ' A caller Y below 160 comes out negative here. For example, (200, 100) becomes
                ' (60, -60), which places the label partly or wholly above the top edge of its
                ' container.
                Pos.Y -= 160
            ' Every other zoom value falls here, including anything below 4 or above 7, and gets
            ' only a small nudge of 2 left and 1 down. For example, (50, 50) becomes (48, 51). A
            ' new zoom step that needs its own offset must get its own Case, or it silently lands
            ' here.
            Case Else
                ' Changing the zoom from 7 to an unhandled value such as 3, with the same caller
                ' point, moves a label 122 left and 119 up. For example, (10, 20) goes from (130,
                ' 140) to (8, 21).
                Pos.X -= 2
                ' This nudge compounds like the larger shifts when a label's current Location is
                ' passed back in. Starting at (50, 50), ten such calls at an unhandled zoom leave
                ' the label at (30, 60).
                Pos.Y += 1
        End Select
        ' Number picks the label by its digits, so n goes to MainForm.Label n. There is no Case
        ' Else, so zero, negative numbers and anything above 675 fall through silently. In that
        ' case no label moves, no exception is raised, and the offset worked out above is
        ' discarded.
        Select Case Number
            ' Each Case must name the label with the same number, because a mismatch would move
            ' the wrong marker without any error. Renaming or deleting one of these labels on the
            ' form stops this module from compiling until the matching Case is changed.
            Case 1
                ' Location is assigned as a whole Point, so X and Y change together in a single
                ' move rather than in two separate steps.
                MainForm.Label1.Location = Pos
            ' Visual Basic Case blocks do not fall through, so reaching Case 2 runs only its own
            ' assignment. One call moves exactly one label, and moving several labels takes one
            ' call per number.
            Case 2
                ' For example, Changepos(New Point(40, 60), 2) at zoom 5 puts Label2 at (160,
                ' -100). The same call at zoom 7 puts it at (160, 180).
                MainForm.Label2.Location = Pos
            Case 3
                ' The label is reached as a member of MainForm, not by looking up its Name
                ' property string. Changing a label's Name at run time therefore does not change
                ' which Case moves it.
                MainForm.Label3.Location = Pos
            Case 4
                MainForm.Label4.Location = Pos
            Case 5
                MainForm.Label5.Location = Pos
            Case 6
                MainForm.Label6.Location = Pos
            Case 7
                MainForm.Label7.Location = Pos
            Case 8
                MainForm.Label8.Location = Pos
            Case 9
                MainForm.Label9.Location = Pos
            Case 10
                ' Setting Location raises the label's LocationChanged and Move events. Any
                ' handlers attached to this label run inside this call, before Changepos returns.
                MainForm.Label10.Location = Pos
            Case 11
                MainForm.Label11.Location = Pos
            Case 12
                MainForm.Label12.Location = Pos
            Case 13
                MainForm.Label13.Location = Pos
            Case 14
                MainForm.Label14.Location = Pos
            Case 15
                MainForm.Label15.Location = Pos
            Case 16
                MainForm.Label16.Location = Pos
            Case 17
                MainForm.Label17.Location = Pos
            Case 18
                MainForm.Label18.Location = Pos
            Case 19
                MainForm.Label19.Location = Pos
            Case 20
                ' Location is measured in the client coordinates of the label's parent. Two labels
                ' with different parents that are given the same Pos appear at different places on
                ' screen.
                MainForm.Label20.Location = Pos
            Case 21
                MainForm.Label21.Location = Pos
            Case 22
                MainForm.Label22.Location = Pos
            Case 23
                MainForm.Label23.Location = Pos
            Case 24
                MainForm.Label24.Location = Pos
            Case 25
                MainForm.Label25.Location = Pos
            Case 26
                MainForm.Label26.Location = Pos
            Case 27
                MainForm.Label27.Location = Pos
            Case 28
                MainForm.Label28.Location = Pos
            Case 29
                MainForm.Label29.Location = Pos
            Case 30
                ' For example, Changepos(New Point(500, 500), 30) at zoom 4 leaves Label30 at
                ' (360, 340).
                MainForm.Label30.Location = Pos
            Case 31
                MainForm.Label31.Location = Pos
            Case 32
                MainForm.Label32.Location = Pos
            Case 33
                MainForm.Label33.Location = Pos
            Case 34
                MainForm.Label34.Location = Pos
            Case 35
                MainForm.Label35.Location = Pos
            Case 36
                MainForm.Label36.Location = Pos
            Case 37
                MainForm.Label37.Location = Pos
            Case 38
                MainForm.Label38.Location = Pos
            Case 39
                MainForm.Label39.Location = Pos
            Case 40
                MainForm.Label40.Location = Pos
            Case 41
                MainForm.Label41.Location = Pos
            Case 42
                MainForm.Label42.Location = Pos
            Case 43
                MainForm.Label43.Location = Pos
            Case 44
                MainForm.Label44.Location = Pos
            Case 45
                MainForm.Label45.Location = Pos
            Case 46
                MainForm.Label46.Location = Pos
            Case 47
                MainForm.Label47.Location = Pos
            Case 48
                MainForm.Label48.Location = Pos
            Case 49
                MainForm.Label49.Location = Pos
            Case 50
                ' If the label's parent scrolls, Location is relative to the visible area rather
                ' than the scrolled content. The same Pos then lands at a different point in the
                ' content, depending on how far the view is scrolled when this runs.
                MainForm.Label50.Location = Pos
            Case 51
                MainForm.Label51.Location = Pos
            Case 52
                MainForm.Label52.Location = Pos
            Case 53
                MainForm.Label53.Location = Pos
            Case 54
                MainForm.Label54.Location = Pos
            Case 55
                MainForm.Label55.Location = Pos
            Case 56
                MainForm.Label56.Location = Pos
            Case 57
                MainForm.Label57.Location = Pos
            Case 58
                MainForm.Label58.Location = Pos
            Case 59
                MainForm.Label59.Location = Pos
            Case 60
                MainForm.Label60.Location = Pos
            Case 61
                MainForm.Label61.Location = Pos
            Case 62
                MainForm.Label62.Location = Pos
            Case 63
                MainForm.Label63.Location = Pos
            Case 64
                MainForm.Label64.Location = Pos
            Case 65
                MainForm.Label65.Location = Pos
            Case 66
                MainForm.Label66.Location = Pos
            Case 67
                MainForm.Label67.Location = Pos
            Case 68
                MainForm.Label68.Location = Pos
            Case 69
                MainForm.Label69.Location = Pos
            Case 70
                ' A hidden label still takes the new Location. It appears at that spot once made
                ' visible, with the offset of the zoom that was current at this call, not the zoom
                ' current when it is shown.
                MainForm.Label70.Location = Pos
            Case 71
                MainForm.Label71.Location = Pos
            Case 72
                MainForm.Label72.Location = Pos
            Case 73
                MainForm.Label73.Location = Pos
            Case 74
                MainForm.Label74.Location = Pos
            Case 75
                MainForm.Label75.Location = Pos
            Case 76
                MainForm.Label76.Location = Pos
            Case 77
                MainForm.Label77.Location = Pos
            Case 78
                MainForm.Label78.Location = Pos
            Case 79
                MainForm.Label79.Location = Pos
            Case 80
                MainForm.Label80.Location = Pos
            Case 81
                MainForm.Label81.Location = Pos
            Case 82
                MainForm.Label82.Location = Pos
            Case 83
                MainForm.Label83.Location = Pos
            Case 84
                MainForm.Label84.Location = Pos
            Case 85
                MainForm.Label85.Location = Pos
            Case 86
                MainForm.Label86.Location = Pos
            Case 87
                MainForm.Label87.Location = Pos
            Case 88
                MainForm.Label88.Location = Pos
            Case 89
                MainForm.Label89.Location = Pos
            Case 90
                ' If this label is docked, its container's layout sets its bounds and overrides
                ' the Location written here.
                MainForm.Label90.Location = Pos
            Case 91
                MainForm.Label91.Location = Pos
            Case 92
                MainForm.Label92.Location = Pos
            Case 93
                MainForm.Label93.Location = Pos
            Case 94
                MainForm.Label94.Location = Pos
            Case 95
                MainForm.Label95.Location = Pos
            Case 96
                MainForm.Label96.Location = Pos
            Case 97
                MainForm.Label97.Location = Pos
            Case 98
                MainForm.Label98.Location = Pos
            Case 99
                MainForm.Label99.Location = Pos
            Case 100
                ' At zoom 6, for example, Changepos(New Point(150, 0), 100) gives Label100 the
                ' position (10, 120).
                MainForm.Label100.Location = Pos
            Case 101
                MainForm.Label101.Location = Pos
            Case 102
                MainForm.Label102.Location = Pos
            Case 103
                MainForm.Label103.Location = Pos
            Case 104
                MainForm.Label104.Location = Pos
            Case 105
                MainForm.Label105.Location = Pos
            Case 106
                MainForm.Label106.Location = Pos
            Case 107
                MainForm.Label107.Location = Pos
            Case 108
                MainForm.Label108.Location = Pos
            Case 109
                MainForm.Label109.Location = Pos
            Case 110
                MainForm.Label110.Location = Pos
            Case 111
                MainForm.Label111.Location = Pos
            Case 112
                MainForm.Label112.Location = Pos
            Case 113
                MainForm.Label113.Location = Pos
            Case 114
                MainForm.Label114.Location = Pos
            Case 115
                MainForm.Label115.Location = Pos
            Case 116
                MainForm.Label116.Location = Pos
            Case 117
                MainForm.Label117.Location = Pos
            Case 118
                MainForm.Label118.Location = Pos
            Case 119
                MainForm.Label119.Location = Pos
            Case 120
                ' Moving the label does not change its z-order. Where it overlaps another control,
                ' their order in the parent's Controls collection still decides which one is drawn
                ' on top.
                MainForm.Label120.Location = Pos
            Case 121
                MainForm.Label121.Location = Pos
            Case 122
                MainForm.Label122.Location = Pos
            Case 123
                MainForm.Label123.Location = Pos
            Case 124
                MainForm.Label124.Location = Pos
            Case 125
                MainForm.Label125.Location = Pos
            Case 126
                MainForm.Label126.Location = Pos
            Case 127
                MainForm.Label127.Location = Pos
            Case 128
                MainForm.Label128.Location = Pos
            Case 129
                MainForm.Label129.Location = Pos
            Case 130
                MainForm.Label130.Location = Pos
            Case 131
                MainForm.Label131.Location = Pos
            Case 132
                MainForm.Label132.Location = Pos
            Case 133
                MainForm.Label133.Location = Pos
            Case 134
                MainForm.Label134.Location = Pos
            Case 135
                MainForm.Label135.Location = Pos
            Case 136
                MainForm.Label136.Location = Pos
            Case 137
                MainForm.Label137.Location = Pos
            Case 138
                MainForm.Label138.Location = Pos
            Case 139
                MainForm.Label139.Location = Pos
            Case 140
                ' Passing Label140.Location back in at zoom 5 moves it 120 right and 160 up per
                ' call. For example, it goes from (100, 400) to (220, 240), then to (340, 80).
                MainForm.Label140.Location = Pos
            Case 141
                MainForm.Label141.Location = Pos
            Case 142
                MainForm.Label142.Location = Pos
            Case 143
                MainForm.Label143.Location = Pos
            Case 144
                MainForm.Label144.Location = Pos
            Case 145
                MainForm.Label145.Location = Pos
            Case 146
                MainForm.Label146.Location = Pos
            Case 147
                MainForm.Label147.Location = Pos
            Case 148
                MainForm.Label148.Location = Pos
            Case 149
                MainForm.Label149.Location = Pos
            Case 150
                MainForm.Label150.Location = Pos
            Case 151
                MainForm.Label151.Location = Pos
            Case 152
                MainForm.Label152.Location = Pos
            Case 153
                MainForm.Label153.Location = Pos
            Case 154
                MainForm.Label154.Location = Pos
            Case 155
                MainForm.Label155.Location = Pos
            Case 156
                MainForm.Label156.Location = Pos
            Case 157
                MainForm.Label157.Location = Pos
            Case 158
                MainForm.Label158.Location = Pos
            Case 159
                MainForm.Label159.Location = Pos
            Case 160
                ' At zoom 1, Changepos(New Point(0, 0), 160) puts Label160 at (-2, 1), just past
                ' the left edge of its container.
                MainForm.Label160.Location = Pos
            Case 161
                MainForm.Label161.Location = Pos
            Case 162
                MainForm.Label162.Location = Pos
            Case 163
                MainForm.Label163.Location = Pos
            Case 164
                MainForm.Label164.Location = Pos
            Case 165
                MainForm.Label165.Location = Pos
            Case 166
                MainForm.Label166.Location = Pos
            Case 167
                MainForm.Label167.Location = Pos
            Case 168
                MainForm.Label168.Location = Pos
            Case 169
                MainForm.Label169.Location = Pos
            Case 170
                MainForm.Label170.Location = Pos
            Case 171
                MainForm.Label171.Location = Pos
            Case 172
                MainForm.Label172.Location = Pos
            Case 173
                MainForm.Label173.Location = Pos
            Case 174
                MainForm.Label174.Location = Pos
            Case 175
                MainForm.Label175.Location = Pos
            Case 176
                MainForm.Label176.Location = Pos
            Case 177
                MainForm.Label177.Location = Pos
            Case 178
                MainForm.Label178.Location = Pos
            Case 179
                MainForm.Label179.Location = Pos
            Case 180
                ' Only the label's top-left corner moves, and its size is untouched. A wide label
                ' placed near the right edge can therefore run past its container even when Pos
                ' itself is inside.
                MainForm.Label180.Location = Pos
            Case 181
                MainForm.Label181.Location = Pos
            Case 182
                MainForm.Label182.Location = Pos
            Case 183
                MainForm.Label183.Location = Pos
            Case 184
                MainForm.Label184.Location = Pos
            Case 185
                MainForm.Label185.Location = Pos
            Case 186
                MainForm.Label186.Location = Pos
            Case 187
                MainForm.Label187.Location = Pos
            Case 188
                MainForm.Label188.Location = Pos
            Case 189
                MainForm.Label189.Location = Pos
            Case 190
                MainForm.Label190.Location = Pos
            Case 191
                MainForm.Label191.Location = Pos
            Case 192
                MainForm.Label192.Location = Pos
            Case 193
                MainForm.Label193.Location = Pos
            Case 194
                MainForm.Label194.Location = Pos
            Case 195
                MainForm.Label195.Location = Pos
            Case 196
                MainForm.Label196.Location = Pos
            Case 197
                MainForm.Label197.Location = Pos
            Case 198
                MainForm.Label198.Location = Pos
            Case 199
                MainForm.Label199.Location = Pos
            Case 200
                ' At zoom 7, for example, (880, 600) becomes (1000, 720) for Label200.
                MainForm.Label200.Location = Pos
            Case 201
                MainForm.Label201.Location = Pos
            Case 202
                MainForm.Label202.Location = Pos
            Case 203
                MainForm.Label203.Location = Pos
            Case 204
                MainForm.Label204.Location = Pos
            Case 205
                MainForm.Label205.Location = Pos
            Case 206
                MainForm.Label206.Location = Pos
            Case 207
                MainForm.Label207.Location = Pos
            Case 208
                MainForm.Label208.Location = Pos
            Case 209
                MainForm.Label209.Location = Pos
            Case 210
                MainForm.Label210.Location = Pos
            Case 211
                MainForm.Label211.Location = Pos
            Case 212
                MainForm.Label212.Location = Pos
            Case 213
                MainForm.Label213.Location = Pos
            Case 214
                MainForm.Label214.Location = Pos
            Case 215
                MainForm.Label215.Location = Pos
            Case 216
                MainForm.Label216.Location = Pos
            Case 217
                MainForm.Label217.Location = Pos
            Case 218
                MainForm.Label218.Location = Pos
            Case 219
                MainForm.Label219.Location = Pos
            Case 220
                ' If MainForm has not been shown yet, the Location is stored on the control and
                ' used when the label is laid out. Calling this during form setup still positions
                ' the label.
                MainForm.Label220.Location = Pos
            Case 221
                MainForm.Label221.Location = Pos
            Case 222
                MainForm.Label222.Location = Pos
            Case 223
                MainForm.Label223.Location = Pos
            Case 224
                MainForm.Label224.Location = Pos
            Case 225
                MainForm.Label225.Location = Pos
            Case 226
                MainForm.Label226.Location = Pos
            Case 227
                MainForm.Label227.Location = Pos
            Case 228
                MainForm.Label228.Location = Pos
            Case 229
                MainForm.Label229.Location = Pos
            Case 230
                MainForm.Label230.Location = Pos
            Case 231
                MainForm.Label231.Location = Pos
            Case 232
                MainForm.Label232.Location = Pos
            Case 233
                MainForm.Label233.Location = Pos
            Case 234
                MainForm.Label234.Location = Pos
            Case 235
                MainForm.Label235.Location = Pos
            Case 236
                MainForm.Label236.Location = Pos
            Case 237
                MainForm.Label237.Location = Pos
            Case 238
                MainForm.Label238.Location = Pos
            Case 239
                MainForm.Label239.Location = Pos
            Case 240
                ' At zoom 6, (140, 40) becomes (0, 160). This puts the left edge of Label240
                ' exactly at the left edge of its container.
                MainForm.Label240.Location = Pos
            Case 241
                MainForm.Label241.Location = Pos
            Case 242
                MainForm.Label242.Location = Pos
            Case 243
                MainForm.Label243.Location = Pos
            Case 244
                MainForm.Label244.Location = Pos
            Case 245
                MainForm.Label245.Location = Pos
            Case 246
                MainForm.Label246.Location = Pos
            Case 247
                MainForm.Label247.Location = Pos
            Case 248
                MainForm.Label248.Location = Pos
            Case 249
                MainForm.Label249.Location = Pos
            Case 250
                MainForm.Label250.Location = Pos
            Case 251
                MainForm.Label251.Location = Pos
            Case 252
                MainForm.Label252.Location = Pos
            Case 253
                MainForm.Label253.Location = Pos
            Case 254
                MainForm.Label254.Location = Pos
            Case 255
                MainForm.Label255.Location = Pos
            Case 256
                MainForm.Label256.Location = Pos
            Case 257
                MainForm.Label257.Location = Pos
            Case 258
                MainForm.Label258.Location = Pos
            Case 259
                MainForm.Label259.Location = Pos
            Case 260
                ' Number is an Integer, so a caller holding a label number in another type must
                ' have it converted before the call. If the value cannot be converted, the
                ' exception is raised at the conversion, before this method runs.
                MainForm.Label260.Location = Pos
            Case 261
                MainForm.Label261.Location = Pos
            Case 262
                MainForm.Label262.Location = Pos
            Case 263
                MainForm.Label263.Location = Pos
            Case 264
                MainForm.Label264.Location = Pos
            Case 265
                MainForm.Label265.Location = Pos
            Case 266
                MainForm.Label266.Location = Pos
            Case 267
                MainForm.Label267.Location = Pos
            Case 268
                MainForm.Label268.Location = Pos
            Case 269
                MainForm.Label269.Location = Pos
            Case 270
                MainForm.Label270.Location = Pos
            Case 271
                MainForm.Label271.Location = Pos
            Case 272
                MainForm.Label272.Location = Pos
            Case 273
                MainForm.Label273.Location = Pos
            Case 274
                MainForm.Label274.Location = Pos
            Case 275
                MainForm.Label275.Location = Pos
            Case 276
                MainForm.Label276.Location = Pos
            Case 277
                MainForm.Label277.Location = Pos
            Case 278
                MainForm.Label278.Location = Pos
            Case 279
                MainForm.Label279.Location = Pos
            Case 280
                ' At zoom 4, (140, 160) becomes (0, 0), which places Label280 at the top-left
                ' corner of its container.
                MainForm.Label280.Location = Pos
            Case 281
                MainForm.Label281.Location = Pos
            Case 282
                MainForm.Label282.Location = Pos
            Case 283
                MainForm.Label283.Location = Pos
            Case 284
                MainForm.Label284.Location = Pos
            Case 285
                MainForm.Label285.Location = Pos
            Case 286
                MainForm.Label286.Location = Pos
            Case 287
                MainForm.Label287.Location = Pos
            Case 288
                MainForm.Label288.Location = Pos
            Case 289
                MainForm.Label289.Location = Pos
            Case 290
                MainForm.Label290.Location = Pos
            Case 291
                MainForm.Label291.Location = Pos
            Case 292
                MainForm.Label292.Location = Pos
            Case 293
                MainForm.Label293.Location = Pos
            Case 294
                MainForm.Label294.Location = Pos
            Case 295
                MainForm.Label295.Location = Pos
            Case 296
                MainForm.Label296.Location = Pos
            Case 297
                MainForm.Label297.Location = Pos
            Case 298
                MainForm.Label298.Location = Pos
            Case 299
                MainForm.Label299.Location = Pos
            Case 300
                ' The two mixed zooms send the same point in opposite directions. For example,
                ' (300, 300) becomes (420, 140) at zoom 5 and (160, 420) at zoom 6.
                MainForm.Label300.Location = Pos
            Case 301
                MainForm.Label301.Location = Pos
            Case 302
                MainForm.Label302.Location = Pos
            Case 303
                MainForm.Label303.Location = Pos
            Case 304
                MainForm.Label304.Location = Pos
            Case 305
                MainForm.Label305.Location = Pos
            Case 306
                MainForm.Label306.Location = Pos
            Case 307
                MainForm.Label307.Location = Pos
            Case 308
                MainForm.Label308.Location = Pos
            Case 309
                MainForm.Label309.Location = Pos
            Case 310
                MainForm.Label310.Location = Pos
            Case 311
                MainForm.Label311.Location = Pos
            Case 312
                MainForm.Label312.Location = Pos
            Case 313
                MainForm.Label313.Location = Pos
            Case 314
                MainForm.Label314.Location = Pos
            Case 315
                MainForm.Label315.Location = Pos
            Case 316
                MainForm.Label316.Location = Pos
            Case 317
                MainForm.Label317.Location = Pos
            Case 318
                MainForm.Label318.Location = Pos
            Case 319
                MainForm.Label319.Location = Pos
            Case 320
                ' Only the label's position changes here, and its Text, Size and Visible are left
                ' as they were. A marker that should also change its text or appear needs a
                ' separate step.
                MainForm.Label320.Location = Pos
            Case 321
                MainForm.Label321.Location = Pos
            Case 322
                MainForm.Label322.Location = Pos
            Case 323
                MainForm.Label323.Location = Pos
            Case 324
                MainForm.Label324.Location = Pos
            Case 325
                MainForm.Label325.Location = Pos
            Case 326
                MainForm.Label326.Location = Pos
            Case 327
                MainForm.Label327.Location = Pos
            Case 328
                MainForm.Label328.Location = Pos
            Case 329
                MainForm.Label329.Location = Pos
            Case 330
                MainForm.Label330.Location = Pos
            Case 331
                MainForm.Label331.Location = Pos
            Case 332
                MainForm.Label332.Location = Pos
            Case 333
                MainForm.Label333.Location = Pos
            Case 334
                MainForm.Label334.Location = Pos
            Case 335
                MainForm.Label335.Location = Pos
            Case 336
                MainForm.Label336.Location = Pos
            Case 337
                MainForm.Label337.Location = Pos
            Case 338
                MainForm.Label338.Location = Pos
            Case 339
                MainForm.Label339.Location = Pos
            Case 340
                ' A zoom of 10 takes the small nudge like any other unhandled value, so (100, 100)
                ' becomes (98, 101) for Label340.
                MainForm.Label340.Location = Pos
            Case 341
                MainForm.Label341.Location = Pos
            Case 342
                MainForm.Label342.Location = Pos
            Case 343
                MainForm.Label343.Location = Pos
            Case 344
                MainForm.Label344.Location = Pos
            Case 345
                MainForm.Label345.Location = Pos
            Case 346
                MainForm.Label346.Location = Pos
            Case 347
                MainForm.Label347.Location = Pos
            Case 348
                MainForm.Label348.Location = Pos
            Case 349
                MainForm.Label349.Location = Pos
            Case 350
                MainForm.Label350.Location = Pos
            Case 351
                MainForm.Label351.Location = Pos
            Case 352
                MainForm.Label352.Location = Pos
            Case 353
                MainForm.Label353.Location = Pos
            Case 354
                MainForm.Label354.Location = Pos
            Case 355
                MainForm.Label355.Location = Pos
            Case 356
                MainForm.Label356.Location = Pos
            Case 357
                MainForm.Label357.Location = Pos
            Case 358
                MainForm.Label358.Location = Pos
            Case 359
                MainForm.Label359.Location = Pos
            Case 360
                ' A caller that keeps a label's base point and passes that same point on every
                ' zoom change gets the offset replaced, not added. For example, base (200, 200)
                ' gives (320, 320) at zoom 7, then (60, 40) after a change to zoom 4.
                MainForm.Label360.Location = Pos
            Case 361
                MainForm.Label361.Location = Pos
            Case 362
                MainForm.Label362.Location = Pos
            Case 363
                MainForm.Label363.Location = Pos
            Case 364
                MainForm.Label364.Location = Pos
            Case 365
                MainForm.Label365.Location = Pos
            Case 366
                MainForm.Label366.Location = Pos
            Case 367
                MainForm.Label367.Location = Pos
            Case 368
                MainForm.Label368.Location = Pos
            Case 369
                MainForm.Label369.Location = Pos
            Case 370
                MainForm.Label370.Location = Pos
            Case 371
                MainForm.Label371.Location = Pos
            Case 372
                MainForm.Label372.Location = Pos
            Case 373
                MainForm.Label373.Location = Pos
            Case 374
                MainForm.Label374.Location = Pos
            Case 375
                MainForm.Label375.Location = Pos
            Case 376
                MainForm.Label376.Location = Pos
            Case 377
                MainForm.Label377.Location = Pos
            Case 378
                MainForm.Label378.Location = Pos
            Case 379
                MainForm.Label379.Location = Pos
            Case 380
                ' Feeding Label380's Location back three times at zoom 7, starting from (0, 0),
                ' leaves it at (360, 360).
                MainForm.Label380.Location = Pos
            Case 381
                MainForm.Label381.Location = Pos
            Case 382
                MainForm.Label382.Location = Pos
            Case 383
                MainForm.Label383.Location = Pos
            Case 384
                MainForm.Label384.Location = Pos
            Case 385
                MainForm.Label385.Location = Pos
            Case 386
                MainForm.Label386.Location = Pos
            Case 387
                MainForm.Label387.Location = Pos
            Case 388
                MainForm.Label388.Location = Pos
            Case 389
                MainForm.Label389.Location = Pos
            Case 390
                MainForm.Label390.Location = Pos
            Case 391
                MainForm.Label391.Location = Pos
            Case 392
                MainForm.Label392.Location = Pos
            Case 393
                MainForm.Label393.Location = Pos
            Case 394
                MainForm.Label394.Location = Pos
            Case 395
                MainForm.Label395.Location = Pos
            Case 396
                MainForm.Label396.Location = Pos
            Case 397
                MainForm.Label397.Location = Pos
            Case 398
                MainForm.Label398.Location = Pos
            Case 399
                MainForm.Label399.Location = Pos
            Case 400
                ' At zoom 4, (1000, 800) becomes (860, 640) for Label400.
                MainForm.Label400.Location = Pos
            Case 401
                MainForm.Label401.Location = Pos
            Case 402
                MainForm.Label402.Location = Pos
            Case 403
                MainForm.Label403.Location = Pos
            Case 404
                MainForm.Label404.Location = Pos
            Case 405
                MainForm.Label405.Location = Pos
            Case 406
                MainForm.Label406.Location = Pos
            Case 407
                MainForm.Label407.Location = Pos
            Case 408
                MainForm.Label408.Location = Pos
            Case 409
                MainForm.Label409.Location = Pos
            Case 410
                MainForm.Label410.Location = Pos
            Case 411
                MainForm.Label411.Location = Pos
            Case 412
                MainForm.Label412.Location = Pos
            Case 413
                MainForm.Label413.Location = Pos
            Case 414
                MainForm.Label414.Location = Pos
            Case 415
                MainForm.Label415.Location = Pos
            Case 416
                MainForm.Label416.Location = Pos
            Case 417
                MainForm.Label417.Location = Pos
            Case 418
                MainForm.Label418.Location = Pos
            Case 419
                MainForm.Label419.Location = Pos
            Case 420
                ' The shifts are fixed pixel counts applied as written. Nothing here scales them
                ' for display DPI or font size, so on a scaled form they cover a different share
                ' of the layout.
                MainForm.Label420.Location = Pos
            Case 421
                MainForm.Label421.Location = Pos
            Case 422
                MainForm.Label422.Location = Pos
            Case 423
                MainForm.Label423.Location = Pos
            Case 424
                MainForm.Label424.Location = Pos
            Case 425
                MainForm.Label425.Location = Pos
            Case 426
                MainForm.Label426.Location = Pos
            Case 427
                MainForm.Label427.Location = Pos
            Case 428
                MainForm.Label428.Location = Pos
            Case 429
                MainForm.Label429.Location = Pos
            Case 430
                MainForm.Label430.Location = Pos
            Case 431
                MainForm.Label431.Location = Pos
            Case 432
                MainForm.Label432.Location = Pos
            Case 433
                MainForm.Label433.Location = Pos
            Case 434
                MainForm.Label434.Location = Pos
            Case 435
                MainForm.Label435.Location = Pos
            Case 436
                MainForm.Label436.Location = Pos
            Case 437
                MainForm.Label437.Location = Pos
            Case 438
                MainForm.Label438.Location = Pos
            Case 439
                MainForm.Label439.Location = Pos
            Case 440
                ' At zoom 6, (500, -120) becomes (360, 0), so the upward position the caller gave
                ' is brought back to the container's top edge.
                MainForm.Label440.Location = Pos
            Case 441
                MainForm.Label441.Location = Pos
            Case 442
                MainForm.Label442.Location = Pos
            Case 443
                MainForm.Label443.Location = Pos
            Case 444
                MainForm.Label444.Location = Pos
            Case 445
                MainForm.Label445.Location = Pos
            Case 446
                MainForm.Label446.Location = Pos
            Case 447
                MainForm.Label447.Location = Pos
            Case 448
                MainForm.Label448.Location = Pos
            Case 449
                MainForm.Label449.Location = Pos
            Case 450
                MainForm.Label450.Location = Pos
            Case 451
                MainForm.Label451.Location = Pos
            Case 452
                MainForm.Label452.Location = Pos
            Case 453
                MainForm.Label453.Location = Pos
            Case 454
                MainForm.Label454.Location = Pos
            Case 455
                MainForm.Label455.Location = Pos
            Case 456
                MainForm.Label456.Location = Pos
            Case 457
                MainForm.Label457.Location = Pos
            Case 458
                MainForm.Label458.Location = Pos
            Case 459
                MainForm.Label459.Location = Pos
            Case 460
                ' At zoom 5, (-120, 160) becomes (0, 0). A caller point left of and below the
                ' origin can land Label460 exactly at the top-left corner.
                MainForm.Label460.Location = Pos
            Case 461
                MainForm.Label461.Location = Pos
            Case 462
                MainForm.Label462.Location = Pos
            Case 463
                MainForm.Label463.Location = Pos
            Case 464
                MainForm.Label464.Location = Pos
            Case 465
                MainForm.Label465.Location = Pos
            Case 466
                MainForm.Label466.Location = Pos
            Case 467
                MainForm.Label467.Location = Pos
            Case 468
                MainForm.Label468.Location = Pos
            Case 469
                MainForm.Label469.Location = Pos
            Case 470
                MainForm.Label470.Location = Pos
            Case 471
                MainForm.Label471.Location = Pos
            Case 472
                MainForm.Label472.Location = Pos
            Case 473
                MainForm.Label473.Location = Pos
            Case 474
                MainForm.Label474.Location = Pos
            Case 475
                MainForm.Label475.Location = Pos
            Case 476
                MainForm.Label476.Location = Pos
            Case 477
                MainForm.Label477.Location = Pos
            Case 478
                MainForm.Label478.Location = Pos
            Case 479
                MainForm.Label479.Location = Pos
            Case 480
                ' Setting Location replaces both coordinates at once. A label moved here keeps
                ' nothing of its previous position unless the caller passed that position in as
                ' Pos.
                MainForm.Label480.Location = Pos
            Case 481
                MainForm.Label481.Location = Pos
            Case 482
                MainForm.Label482.Location = Pos
            Case 483
                MainForm.Label483.Location = Pos
            Case 484
                MainForm.Label484.Location = Pos
            Case 485
                MainForm.Label485.Location = Pos
            Case 486
                MainForm.Label486.Location = Pos
            Case 487
                MainForm.Label487.Location = Pos
            Case 488
                MainForm.Label488.Location = Pos
            Case 489
                MainForm.Label489.Location = Pos
            Case 490
                MainForm.Label490.Location = Pos
            Case 491
                MainForm.Label491.Location = Pos
            Case 492
                MainForm.Label492.Location = Pos
            Case 493
                MainForm.Label493.Location = Pos
            Case 494
                MainForm.Label494.Location = Pos
            Case 495
                MainForm.Label495.Location = Pos
            Case 496
                MainForm.Label496.Location = Pos
            Case 497
                MainForm.Label497.Location = Pos
            Case 498
                MainForm.Label498.Location = Pos
            Case 499
                MainForm.Label499.Location = Pos
            Case 500
                ' At zoom 7, (1880, 1880) becomes (2000, 2000) for Label500. There is no upper
                ' clamp, so the label can be placed past the right and bottom edges of its
                ' container.
                MainForm.Label500.Location = Pos
            Case 501
                MainForm.Label501.Location = Pos
            Case 502
                MainForm.Label502.Location = Pos
            Case 503
                MainForm.Label503.Location = Pos
            Case 504
                MainForm.Label504.Location = Pos
            Case 505
                MainForm.Label505.Location = Pos
            Case 506
                MainForm.Label506.Location = Pos
            Case 507
                MainForm.Label507.Location = Pos
            Case 508
                MainForm.Label508.Location = Pos
            Case 509
                MainForm.Label509.Location = Pos
            Case 510
                MainForm.Label510.Location = Pos
            Case 511
                MainForm.Label511.Location = Pos
            Case 512
                MainForm.Label512.Location = Pos
            Case 513
                MainForm.Label513.Location = Pos
            Case 514
                MainForm.Label514.Location = Pos
            Case 515
                MainForm.Label515.Location = Pos
            Case 516
                MainForm.Label516.Location = Pos
            Case 517
                MainForm.Label517.Location = Pos
            Case 518
                MainForm.Label518.Location = Pos
            Case 519
                MainForm.Label519.Location = Pos
            Case 520
                ' At zoom 0, which falls to the unhandled branch, (2, -1) becomes (0, 0) for
                ' Label520.
                MainForm.Label520.Location = Pos
            Case 521
                MainForm.Label521.Location = Pos
            Case 522
                MainForm.Label522.Location = Pos
            Case 523
                MainForm.Label523.Location = Pos
            Case 524
                MainForm.Label524.Location = Pos
            Case 525
                MainForm.Label525.Location = Pos
            Case 526
                MainForm.Label526.Location = Pos
            Case 527
                MainForm.Label527.Location = Pos
            Case 528
                MainForm.Label528.Location = Pos
            Case 529
                MainForm.Label529.Location = Pos
            Case 530
                MainForm.Label530.Location = Pos
            Case 531
                MainForm.Label531.Location = Pos
            Case 532
                MainForm.Label532.Location = Pos
            Case 533
                MainForm.Label533.Location = Pos
            Case 534
                MainForm.Label534.Location = Pos
            Case 535
                MainForm.Label535.Location = Pos
            Case 536
                MainForm.Label536.Location = Pos
            Case 537
                MainForm.Label537.Location = Pos
            Case 538
                MainForm.Label538.Location = Pos
            Case 539
                MainForm.Label539.Location = Pos
            Case 540
                MainForm.Label540.Location = Pos
            Case 541
                MainForm.Label541.Location = Pos
            Case 542
                MainForm.Label542.Location = Pos
            Case 543
                MainForm.Label543.Location = Pos
            Case 544
                MainForm.Label544.Location = Pos
            Case 545
                MainForm.Label545.Location = Pos
            Case 546
                MainForm.Label546.Location = Pos
            Case 547
                MainForm.Label547.Location = Pos
            Case 548
                MainForm.Label548.Location = Pos
            Case 549
                MainForm.Label549.Location = Pos
            Case 550
                MainForm.Label550.Location = Pos
            Case 551
                MainForm.Label551.Location = Pos
            Case 552
                MainForm.Label552.Location = Pos
            Case 553
                MainForm.Label553.Location = Pos
            Case 554
                MainForm.Label554.Location = Pos
            Case 555
                MainForm.Label555.Location = Pos
            Case 556
                MainForm.Label556.Location = Pos
            Case 557
                MainForm.Label557.Location = Pos
            Case 558
                MainForm.Label558.Location = Pos
            Case 559
                MainForm.Label559.Location = Pos
            Case 560
                ' At zoom 6, (1000, 1000) becomes (860, 1120) for Label560.
                MainForm.Label560.Location = Pos
            Case 561
                MainForm.Label561.Location = Pos
            Case 562
                MainForm.Label562.Location = Pos
            Case 563
                MainForm.Label563.Location = Pos
            Case 564
                MainForm.Label564.Location = Pos
            Case 565
                MainForm.Label565.Location = Pos
            Case 566
                MainForm.Label566.Location = Pos
            Case 567
                MainForm.Label567.Location = Pos
            Case 568
                MainForm.Label568.Location = Pos
            Case 569
                MainForm.Label569.Location = Pos
            Case 570
                MainForm.Label570.Location = Pos
            Case 571
                MainForm.Label571.Location = Pos
            Case 572
                MainForm.Label572.Location = Pos
            Case 573
                MainForm.Label573.Location = Pos
            Case 574
                MainForm.Label574.Location = Pos
            Case 575
                MainForm.Label575.Location = Pos
            Case 576
                MainForm.Label576.Location = Pos
            Case 577
                MainForm.Label577.Location = Pos
            Case 578
                MainForm.Label578.Location = Pos
            Case 579
                MainForm.Label579.Location = Pos
            Case 580
                ' Repeated calls at zoom 5 that pass Label580's Location back step it up and
                ' right. For example, from (0, 480) it goes to (120, 320), then (240, 160), then
                ' (360, 0).
                MainForm.Label580.Location = Pos
            Case 581
                MainForm.Label581.Location = Pos
            Case 582
                MainForm.Label582.Location = Pos
            Case 583
                MainForm.Label583.Location = Pos
            Case 584
                MainForm.Label584.Location = Pos
            Case 585
                MainForm.Label585.Location = Pos
            Case 586
                MainForm.Label586.Location = Pos
            Case 587
                MainForm.Label587.Location = Pos
            Case 588
                MainForm.Label588.Location = Pos
            Case 589
                MainForm.Label589.Location = Pos
            Case 590
                MainForm.Label590.Location = Pos
            Case 591
                MainForm.Label591.Location = Pos
            Case 592
                MainForm.Label592.Location = Pos
            Case 593
                MainForm.Label593.Location = Pos
            Case 594
                MainForm.Label594.Location = Pos
            Case 595
                MainForm.Label595.Location = Pos
            Case 596
                MainForm.Label596.Location = Pos
            Case 597
                MainForm.Label597.Location = Pos
            Case 598
                MainForm.Label598.Location = Pos
            Case 599
                MainForm.Label599.Location = Pos
            Case 600
                ' Each pass at zoom 4 with the label's own Location moves it by (-140, -160). From
                ' (420, 480), three passes reach (0, 0).
                MainForm.Label600.Location = Pos
            Case 601
                MainForm.Label601.Location = Pos
            Case 602
                MainForm.Label602.Location = Pos
            Case 603
                MainForm.Label603.Location = Pos
            Case 604
                MainForm.Label604.Location = Pos
            Case 605
                MainForm.Label605.Location = Pos
            Case 606
                MainForm.Label606.Location = Pos
            Case 607
                MainForm.Label607.Location = Pos
            Case 608
                MainForm.Label608.Location = Pos
            Case 609
                MainForm.Label609.Location = Pos
            Case 610
                MainForm.Label610.Location = Pos
            Case 611
                MainForm.Label611.Location = Pos
            Case 612
                MainForm.Label612.Location = Pos
            Case 613
                MainForm.Label613.Location = Pos
            Case 614
                MainForm.Label614.Location = Pos
            Case 615
                MainForm.Label615.Location = Pos
            Case 616
                MainForm.Label616.Location = Pos
            Case 617
                MainForm.Label617.Location = Pos
            Case 618
                MainForm.Label618.Location = Pos
            Case 619
                MainForm.Label619.Location = Pos
            Case 620
                ' At zoom 2, (-8, 9) becomes (-10, 10), so a point already outside the container
                ' on the left is pushed further out.
                MainForm.Label620.Location = Pos
            Case 621
                MainForm.Label621.Location = Pos
            Case 622
                MainForm.Label622.Location = Pos
            Case 623
                MainForm.Label623.Location = Pos
            Case 624
                MainForm.Label624.Location = Pos
            Case 625
                MainForm.Label625.Location = Pos
            Case 626
                MainForm.Label626.Location = Pos
            Case 627
                MainForm.Label627.Location = Pos
            Case 628
                MainForm.Label628.Location = Pos
            Case 629
                MainForm.Label629.Location = Pos
            Case 630
                MainForm.Label630.Location = Pos
            Case 631
                MainForm.Label631.Location = Pos
            Case 632
                MainForm.Label632.Location = Pos
            Case 633
                MainForm.Label633.Location = Pos
            Case 634
                MainForm.Label634.Location = Pos
            Case 635
                MainForm.Label635.Location = Pos
            Case 636
                MainForm.Label636.Location = Pos
            Case 637
                MainForm.Label637.Location = Pos
            Case 638
                MainForm.Label638.Location = Pos
            Case 639
                MainForm.Label639.Location = Pos
            Case 640
                ' The four handled zooms place the same caller point at four corners of a box. For
                ' example, (0, 0) lands at (120, 120), (-140, 120), (120, -160) or (-140, -160)
                ' for zooms 7, 6, 5 and 4.
                MainForm.Label640.Location = Pos
            Case 641
                MainForm.Label641.Location = Pos
            Case 642
                MainForm.Label642.Location = Pos
            Case 643
                MainForm.Label643.Location = Pos
            Case 644
                MainForm.Label644.Location = Pos
            Case 645
                MainForm.Label645.Location = Pos
            Case 646
                MainForm.Label646.Location = Pos
            Case 647
                MainForm.Label647.Location = Pos
            Case 648
                MainForm.Label648.Location = Pos
            Case 649
                MainForm.Label649.Location = Pos
            Case 650
                MainForm.Label650.Location = Pos
            Case 651
                MainForm.Label651.Location = Pos
            Case 652
                MainForm.Label652.Location = Pos
            Case 653
                MainForm.Label653.Location = Pos
            Case 654
                MainForm.Label654.Location = Pos
            Case 655
                MainForm.Label655.Location = Pos
            Case 656
                MainForm.Label656.Location = Pos
            Case 657
                MainForm.Label657.Location = Pos
            Case 658
                MainForm.Label658.Location = Pos
            Case 659
                MainForm.Label659.Location = Pos
            Case 660
                ' At zoom 5, (40, 160) becomes (160, 0), which puts Label660 on the top edge of
                ' its container.
                MainForm.Label660.Location = Pos
            Case 661
                MainForm.Label661.Location = Pos
            Case 662
                MainForm.Label662.Location = Pos
            Case 663
                MainForm.Label663.Location = Pos
            Case 664
                MainForm.Label664.Location = Pos
            Case 665
                MainForm.Label665.Location = Pos
            Case 666
                MainForm.Label666.Location = Pos
            Case 667
                MainForm.Label667.Location = Pos
            Case 668
                MainForm.Label668.Location = Pos
            Case 669
                MainForm.Label669.Location = Pos
            Case 670
                MainForm.Label670.Location = Pos
            Case 671
                MainForm.Label671.Location = Pos
            Case 672
                MainForm.Label672.Location = Pos
            Case 673
                MainForm.Label673.Location = Pos
            Case 674
                ' At zoom 7, Changepos(New Point(-120, -120), 674) puts Label674 at (0, 0).
                MainForm.Label674.Location = Pos
            ' 675 is the highest number handled here. A marker added beyond it needs both a label
            ' on MainForm and its own Case here; otherwise calls for it are ignored, as for any
            ' other number outside the range.
            Case 675
                ' At zoom 4, Changepos(New Point(140, 160), 675) puts Label675 at (0, 0). The same
                ' call with 676 computes the same point but assigns it to no label.
                MainForm.Label675.Location = Pos
        End Select
    End Sub

End Module
