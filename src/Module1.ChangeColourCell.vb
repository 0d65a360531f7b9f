Imports System.Drawing
Imports System.Math
Imports System.Windows.Forms
Partial Module Module1
    ''' <summary>
    ''' Paints one grid cell: the control named LabelN on MainForm gets Col as its BackColor, where
    ''' N equals Number. The numbers handled are 1 to 678, 680, 681 and 683 to 732, which makes 730
    ''' cells. Any other Number, including 0, negatives, 679, 682 and anything above 732, returns
    ''' without touching a control and without raising an error. Col is a Color, which is a
    ''' Structure passed ByVal, so the reassignment on the next line changes only this copy and
    ''' never the caller's variable. Calling twice with the same Number just overwrites the cell, so
    ''' the last call wins.
    ''' </summary>
    Public Sub ChangeColourCell(ByVal Col As Color, ByVal Number As Integer)
        ' The = operator on Color compares more than the four channels. It also compares whether
        ' the value is a named or known colour, so Color.FromArgb(255, 255, 255, 255) =
        ' Color.White is False even though both read A 255, R 255, G 255, B 255. The channel test
        ' catches every fully opaque white, however it was built and whatever name it carries, and
        ' replaces it with the named Color.White. That way every cell painted white holds the same
        ' value. A nearly white colour such as A 254, R 255, G 255, B 255, or A 255, R 255, G 255,
        ' B 254, fails the test and is passed through unchanged.
        If (Col.A = 255 And Col.R = 255 And Col.G = 255 And Col.B = 255) Or Col = Color.White Then Col = Color.White
        ' There is no Case Else, so a Number that matches no case leaves the Select and the Sub
        ' with nothing changed. Any check for an unknown cell has to be done by the caller, since
        ' nothing here reports it.
        Select Case Number
            ' Each case N writes to LabelN and to no other control, so the number a caller uses is
            ' exactly the suffix of the control's name. Adding a cell takes both a LabelN on
            ' MainForm and a matching Case N here. A control with no case is never painted by this
            ' routine, and a case whose control does not exist on MainForm will not compile.
            Case 1
                ' Setting BackColor on a Windows Forms control makes it repaint. Like any access
                ' to a Windows Forms control, it must run on the thread that created MainForm's
                ' controls, so a caller working on another thread has to marshal the call onto
                ' that thread first.
                MainForm.Label1.BackColor = Col
            ' Visual Basic's Select Case has no fall-through, unlike a C switch, and needs no
            ' Break or Exit Select. When Number is 2, only the single statement under this case
            ' runs, and control then goes straight to End Select. Label3 and the cells after it
            ' are never reached from here, so one call changes at most one control.
            Case 2
                ' By this point Col has already been through the white test above the Select, and
                ' every case assigns that same result. For example, Color.FromArgb(255, 255, 255)
                ' builds a colour with A 255 and all channels 255, so it arrives here as the named
                ' Color.White. Color.Red has G 0 and B 0, fails the test, and arrives unchanged.
                MainForm.Label2.BackColor = Col
            ' Number is compared against the cases in the order they are listed, and the first one
            ' that matches wins. Every value in this Select appears exactly once, so the order
            ' only helps a reader. If a value were ever listed twice, only its first case would
            ' run and the later duplicate could never be reached.
            Case 3
                MainForm.Label3.BackColor = Col
            Case 4
                ' No Try block surrounds the Select. If assigning BackColor raises an exception,
                ' it goes straight to the caller, and the code after the Select does not run. Only
                ' one case runs per call, so the most a failure can affect is the single control
                ' that was being painted, and earlier calls stay as they were.
                MainForm.Label4.BackColor = Col
            Case 5
                ' Color.Empty has A 0, R 0, G 0 and B 0, so it fails the white test and is
                ' assigned here as it stands. A Windows Forms control whose BackColor is set to
                ' Color.Empty stops holding a colour of its own and shows its parent's background
                ' again. Passing Color.Empty is therefore how a caller clears a cell's colour
                ' rather than painting it.
                MainForm.Label5.BackColor = Col
            ' Number is declared Integer, so where implicit narrowing is allowed, a Double
            ' argument is converted before the Select runs. Visual Basic rounds a value exactly
            ' halfway between two integers to the even one. So 6.5 arrives as 6, 7.5 arrives as 8,
            ' and both paint a cell rather than being refused.
            Case 6
                MainForm.Label6.BackColor = Col
            ' A Long argument above 2147483647 cannot become an Integer. The conversion raises
            ' OverflowException at the call, so this Sub is never entered and no cell changes.
            ' Values that do fit but are above 732, such as 5000, reach the Select and simply
            ' match nothing.
            Case 7
                MainForm.Label7.BackColor = Col
            ' Cell numbers start at 1, since there is no Case 0. A caller that counts positions
            ' from zero has to add one first: position 0 becomes Number 1 and paints Label1, and
            ' position 7 becomes Number 8 and paints the control assigned on the next line.
            ' Passing the zero-based value unchanged shifts every cell by one and silently skips
            ' the last.
            Case 8
                MainForm.Label8.BackColor = Col
            Case 9
                ' If the LabelN member read on a line like this one is Nothing when the Sub runs,
                ' for example because the form has not yet created its controls, the assignment
                ' raises NullReferenceException. As noted above, nothing here catches that
                ' exception, so it reaches the caller.
                MainForm.Label9.BackColor = Col
            Case 10
                MainForm.Label10.BackColor = Col
            ' If MainForm names a form class rather than a variable, Visual Basic resolves
            ' MainForm to that class's default instance. Only the controls on that one instance
            ' are painted. A second copy of the form created with New MainForm keeps its own
            ' colours, however many calls are made here.
            Case 11
                MainForm.Label11.BackColor = Col
            Case 12
                MainForm.Label12.BackColor = Col
            Case 13
                ' A Windows Forms control raises its BackColorChanged event when the new value
                ' differs from the old one, and any handler for it runs synchronously before this
                ' assignment returns. If such a handler calls ChangeColourCell again, that inner
                ' call runs to completion first, and only then does the outer call leave the
                ' Select.
                MainForm.Label13.BackColor = Col
            Case 14
                MainForm.Label14.BackColor = Col
            Case 15
                MainForm.Label15.BackColor = Col
            Case 16
                MainForm.Label16.BackColor = Col
            Case 17
                MainForm.Label17.BackColor = Col
            Case 18
                MainForm.Label18.BackColor = Col
            Case 19
                ' When a control's BackColor changes, Windows Forms also notifies its child
                ' controls. Any child that has no BackColor of its own shows the parent's colour,
                ' so it takes on the new colour as well. A cell that contains other controls can
                ' therefore change more than one visible area in a single assignment.
                MainForm.Label19.BackColor = Col
            Case 20
                MainForm.Label20.BackColor = Col
            Case 21
                MainForm.Label21.BackColor = Col
            Case 22
                MainForm.Label22.BackColor = Col
            Case 23
                MainForm.Label23.BackColor = Col
            Case 24
                MainForm.Label24.BackColor = Col
            Case 25
                MainForm.Label25.BackColor = Col
            Case 26
                MainForm.Label26.BackColor = Col
            Case 27
                MainForm.Label27.BackColor = Col
            Case 28
                MainForm.Label28.BackColor = Col
            Case 29
                MainForm.Label29.BackColor = Col
            Case 30
                MainForm.Label30.BackColor = Col
            Case 31
                MainForm.Label31.BackColor = Col
            Case 32
                MainForm.Label32.BackColor = Col
            ' A loop running Number from 1 to 732 makes 732 calls. Of these, 730 reach a case. The
            ' two calls with 679 and 682 fall through the Select without effect, so such a loop
            ' needs no special handling for the gaps, but a count of painted cells taken from the
            ' loop counter is two too high.
            Case 33
                MainForm.Label33.BackColor = Col
            Case 34
                MainForm.Label34.BackColor = Col
            Case 35
                MainForm.Label35.BackColor = Col
            Case 36
                MainForm.Label36.BackColor = Col
            Case 37
                MainForm.Label37.BackColor = Col
            Case 38
                MainForm.Label38.BackColor = Col
            Case 39
                MainForm.Label39.BackColor = Col
            Case 40
                MainForm.Label40.BackColor = Col
            Case 41
                MainForm.Label41.BackColor = Col
            Case 42
                MainForm.Label42.BackColor = Col
            Case 43
                MainForm.Label43.BackColor = Col
            Case 44
                MainForm.Label44.BackColor = Col
            Case 45
                MainForm.Label45.BackColor = Col
            Case 46
                MainForm.Label46.BackColor = Col
            Case 47
                MainForm.Label47.BackColor = Col
            Case 48
                MainForm.Label48.BackColor = Col
            Case 49
                MainForm.Label49.BackColor = Col
            Case 50
                MainForm.Label50.BackColor = Col
            Case 51
                ' Color.FromArgb(-1) unpacks the Integer -1 into A 255, R 255, G 255 and B 255. It
                ' passes the white test and arrives here as Color.White, the same value a caller
                ' gets by passing Color.White directly.
                MainForm.Label51.BackColor = Col
            Case 52
                MainForm.Label52.BackColor = Col
            Case 53
                MainForm.Label53.BackColor = Col
            Case 54
                MainForm.Label54.BackColor = Col
            Case 55
                MainForm.Label55.BackColor = Col
            Case 56
                MainForm.Label56.BackColor = Col
            Case 57
                MainForm.Label57.BackColor = Col
            Case 58
                MainForm.Label58.BackColor = Col
            Case 59
                MainForm.Label59.BackColor = Col
            Case 60
                MainForm.Label60.BackColor = Col
            Case 61
                MainForm.Label61.BackColor = Col
            Case 62
                MainForm.Label62.BackColor = Col
            Case 63
                MainForm.Label63.BackColor = Col
            Case 64
                MainForm.Label64.BackColor = Col
            Case 65
                MainForm.Label65.BackColor = Col
            Case 66
                MainForm.Label66.BackColor = Col
            Case 67
                MainForm.Label67.BackColor = Col
            Case 68
                MainForm.Label68.BackColor = Col
            Case 69
                MainForm.Label69.BackColor = Col
            Case 70
                MainForm.Label70.BackColor = Col
            Case 71
                MainForm.Label71.BackColor = Col
            Case 72
                MainForm.Label72.BackColor = Col
            Case 73
                MainForm.Label73.BackColor = Col
            Case 74
                MainForm.Label74.BackColor = Col
            Case 75
                MainForm.Label75.BackColor = Col
            Case 76
                MainForm.Label76.BackColor = Col
            Case 77
                MainForm.Label77.BackColor = Col
            Case 78
                MainForm.Label78.BackColor = Col
            Case 79
                MainForm.Label79.BackColor = Col
            Case 80
                MainForm.Label80.BackColor = Col
            Case 81
                MainForm.Label81.BackColor = Col
            Case 82
                MainForm.Label82.BackColor = Col
            ' Color.Transparent has R, G and B of 255 but A of 0, so the A = 255 part of the white
            ' test fails. It is not turned into Color.White. Whether the control accepts it
            ' depends on whether it supports transparent back colours, and if it does not, the
            ' resulting exception reaches the caller.
            Case 83
                MainForm.Label83.BackColor = Col
            Case 84
                MainForm.Label84.BackColor = Col
            Case 85
                MainForm.Label85.BackColor = Col
            Case 86
                MainForm.Label86.BackColor = Col
            Case 87
                MainForm.Label87.BackColor = Col
            Case 88
                MainForm.Label88.BackColor = Col
            Case 89
                MainForm.Label89.BackColor = Col
            Case 90
                MainForm.Label90.BackColor = Col
            Case 91
                MainForm.Label91.BackColor = Col
            Case 92
                MainForm.Label92.BackColor = Col
            Case 93
                MainForm.Label93.BackColor = Col
            Case 94
                MainForm.Label94.BackColor = Col
            Case 95
                MainForm.Label95.BackColor = Col
            Case 96
                MainForm.Label96.BackColor = Col
            Case 97
                MainForm.Label97.BackColor = Col
            Case 98
                MainForm.Label98.BackColor = Col
            Case 99
                MainForm.Label99.BackColor = Col
            Case 100
                MainForm.Label100.BackColor = Col
            Case 101
                ' Trace for ChangeColourCell(Color.Blue, 100): Blue has A 255, R 0, G 0 and B 255.
                ' The R = 255 check is False, and Blue is not equal to Color.White, so Col stays
                ' Blue. The Select then matches 100 and Label100 is painted blue.
                MainForm.Label101.BackColor = Col
            Case 102
                MainForm.Label102.BackColor = Col
            Case 103
                MainForm.Label103.BackColor = Col
            Case 104
                MainForm.Label104.BackColor = Col
            Case 105
                MainForm.Label105.BackColor = Col
            Case 106
                MainForm.Label106.BackColor = Col
            Case 107
                MainForm.Label107.BackColor = Col
            Case 108
                MainForm.Label108.BackColor = Col
            Case 109
                MainForm.Label109.BackColor = Col
            Case 110
                MainForm.Label110.BackColor = Col
            Case 111
                MainForm.Label111.BackColor = Col
            Case 112
                MainForm.Label112.BackColor = Col
            Case 113
                MainForm.Label113.BackColor = Col
            Case 114
                MainForm.Label114.BackColor = Col
            Case 115
                MainForm.Label115.BackColor = Col
            Case 116
                MainForm.Label116.BackColor = Col
            Case 117
                MainForm.Label117.BackColor = Col
            Case 118
                MainForm.Label118.BackColor = Col
            Case 119
                MainForm.Label119.BackColor = Col
            Case 120
                MainForm.Label120.BackColor = Col
            Case 121
                MainForm.Label121.BackColor = Col
            Case 122
                MainForm.Label122.BackColor = Col
            Case 123
                MainForm.Label123.BackColor = Col
            Case 124
                MainForm.Label124.BackColor = Col
            Case 125
                MainForm.Label125.BackColor = Col
            Case 126
                MainForm.Label126.BackColor = Col
            Case 127
                MainForm.Label127.BackColor = Col
            Case 128
                MainForm.Label128.BackColor = Col
            Case 129
                MainForm.Label129.BackColor = Col
            Case 130
                MainForm.Label130.BackColor = Col
            Case 131
                MainForm.Label131.BackColor = Col
            Case 132
                MainForm.Label132.BackColor = Col
            ' Color.FromKnownColor(KnownColor.Window) reads the current system window colour for
            ' its channels. When that colour is opaque white, it passes the test and is replaced
            ' by the plain named Color.White. The cell then keeps white even if the system colour
            ' later changes, because the link to the system colour was dropped before the
            ' assignment.
            Case 133
                MainForm.Label133.BackColor = Col
            Case 134
                MainForm.Label134.BackColor = Col
            Case 135
                MainForm.Label135.BackColor = Col
            Case 136
                MainForm.Label136.BackColor = Col
            Case 137
                MainForm.Label137.BackColor = Col
            Case 138
                MainForm.Label138.BackColor = Col
            Case 139
                MainForm.Label139.BackColor = Col
            Case 140
                MainForm.Label140.BackColor = Col
            Case 141
                MainForm.Label141.BackColor = Col
            Case 142
                MainForm.Label142.BackColor = Col
            Case 143
                MainForm.Label143.BackColor = Col
            Case 144
                MainForm.Label144.BackColor = Col
            Case 145
                MainForm.Label145.BackColor = Col
            Case 146
                MainForm.Label146.BackColor = Col
            Case 147
                MainForm.Label147.BackColor = Col
            Case 148
                MainForm.Label148.BackColor = Col
            Case 149
                MainForm.Label149.BackColor = Col
            Case 150
                MainForm.Label150.BackColor = Col
            Case 151
                ' SystemColors.Control is a system colour that is normally not pure white, so it
                ' fails the test and reaches this line as the same system colour object. Unlike a
                ' white system colour, it keeps its identity as a system colour once it is stored
                ' in BackColor.
                MainForm.Label151.BackColor = Col
            Case 152
                MainForm.Label152.BackColor = Col
            Case 153
                MainForm.Label153.BackColor = Col
            Case 154
                MainForm.Label154.BackColor = Col
            Case 155
                MainForm.Label155.BackColor = Col
            Case 156
                MainForm.Label156.BackColor = Col
            Case 157
                MainForm.Label157.BackColor = Col
            Case 158
                MainForm.Label158.BackColor = Col
            Case 159
                MainForm.Label159.BackColor = Col
            Case 160
                MainForm.Label160.BackColor = Col
            Case 161
                MainForm.Label161.BackColor = Col
            Case 162
                MainForm.Label162.BackColor = Col
            Case 163
                MainForm.Label163.BackColor = Col
            Case 164
                MainForm.Label164.BackColor = Col
            Case 165
                MainForm.Label165.BackColor = Col
            Case 166
                MainForm.Label166.BackColor = Col
            Case 167
                MainForm.Label167.BackColor = Col
            Case 168
                MainForm.Label168.BackColor = Col
            Case 169
                MainForm.Label169.BackColor = Col
            Case 170
                MainForm.Label170.BackColor = Col
            Case 171
                MainForm.Label171.BackColor = Col
            Case 172
                MainForm.Label172.BackColor = Col
            Case 173
                MainForm.Label173.BackColor = Col
            Case 174
                MainForm.Label174.BackColor = Col
            Case 175
                MainForm.Label175.BackColor = Col
            Case 176
                MainForm.Label176.BackColor = Col
            Case 177
                MainForm.Label177.BackColor = Col
            Case 178
                MainForm.Label178.BackColor = Col
            Case 179
                MainForm.Label179.BackColor = Col
            Case 180
                MainForm.Label180.BackColor = Col
            Case 181
                MainForm.Label181.BackColor = Col
            Case 182
                MainForm.Label182.BackColor = Col
            ' Near-white colours are never folded into White. Color.FromArgb(255, 255, 255, 254)
            ' fails because B is 254. Color.WhiteSmoke, with channels of 245, fails as well. Both
            ' are assigned exactly as given, so a later comparison of this cell with Color.White
            ' is False.
            Case 183
                MainForm.Label183.BackColor = Col
            Case 184
                MainForm.Label184.BackColor = Col
            Case 185
                MainForm.Label185.BackColor = Col
            Case 186
                MainForm.Label186.BackColor = Col
            Case 187
                MainForm.Label187.BackColor = Col
            Case 188
                MainForm.Label188.BackColor = Col
            Case 189
                MainForm.Label189.BackColor = Col
            Case 190
                MainForm.Label190.BackColor = Col
            Case 191
                MainForm.Label191.BackColor = Col
            Case 192
                MainForm.Label192.BackColor = Col
            Case 193
                MainForm.Label193.BackColor = Col
            Case 194
                MainForm.Label194.BackColor = Col
            Case 195
                MainForm.Label195.BackColor = Col
            Case 196
                MainForm.Label196.BackColor = Col
            Case 197
                MainForm.Label197.BackColor = Col
            Case 198
                MainForm.Label198.BackColor = Col
            Case 199
                MainForm.Label199.BackColor = Col
            Case 200
                MainForm.Label200.BackColor = Col
            Case 201
                ' Color.Black has A 255 but R, G and B of 0. The channel test is False at R and
                ' the equality with Color.White is False, so Col is left alone and black is stored
                ' here unchanged.
                MainForm.Label201.BackColor = Col
            Case 202
                MainForm.Label202.BackColor = Col
            Case 203
                MainForm.Label203.BackColor = Col
            Case 204
                MainForm.Label204.BackColor = Col
            Case 205
                MainForm.Label205.BackColor = Col
            Case 206
                MainForm.Label206.BackColor = Col
            Case 207
                MainForm.Label207.BackColor = Col
            Case 208
                MainForm.Label208.BackColor = Col
            Case 209
                MainForm.Label209.BackColor = Col
            Case 210
                MainForm.Label210.BackColor = Col
            Case 211
                MainForm.Label211.BackColor = Col
            Case 212
                MainForm.Label212.BackColor = Col
            Case 213
                MainForm.Label213.BackColor = Col
            Case 214
                MainForm.Label214.BackColor = Col
            Case 215
                MainForm.Label215.BackColor = Col
            Case 216
                MainForm.Label216.BackColor = Col
            Case 217
                MainForm.Label217.BackColor = Col
            Case 218
                MainForm.Label218.BackColor = Col
            Case 219
                MainForm.Label219.BackColor = Col
            Case 220
                MainForm.Label220.BackColor = Col
            Case 221
                MainForm.Label221.BackColor = Col
            Case 222
                MainForm.Label222.BackColor = Col
            Case 223
                MainForm.Label223.BackColor = Col
            Case 224
                MainForm.Label224.BackColor = Col
            Case 225
                MainForm.Label225.BackColor = Col
            Case 226
                MainForm.Label226.BackColor = Col
            Case 227
                MainForm.Label227.BackColor = Col
            Case 228
                MainForm.Label228.BackColor = Col
            Case 229
                MainForm.Label229.BackColor = Col
            Case 230
                MainForm.Label230.BackColor = Col
            Case 231
                MainForm.Label231.BackColor = Col
            Case 232
                MainForm.Label232.BackColor = Col
            ' The white test uses And and Or rather than AndAlso and OrElse, so all four channel
            ' reads and the equality are evaluated on every call, even once an earlier part has
            ' decided the result. Reading properties of a Color has no side effects, so the
            ' outcome is the same either way.
            Case 233
                MainForm.Label233.BackColor = Col
            Case 234
                MainForm.Label234.BackColor = Col
            Case 235
                MainForm.Label235.BackColor = Col
            Case 236
                MainForm.Label236.BackColor = Col
            Case 237
                MainForm.Label237.BackColor = Col
            Case 238
                MainForm.Label238.BackColor = Col
            Case 239
                MainForm.Label239.BackColor = Col
            Case 240
                MainForm.Label240.BackColor = Col
            Case 241
                MainForm.Label241.BackColor = Col
            Case 242
                MainForm.Label242.BackColor = Col
            Case 243
                MainForm.Label243.BackColor = Col
            Case 244
                MainForm.Label244.BackColor = Col
            Case 245
                MainForm.Label245.BackColor = Col
            Case 246
                MainForm.Label246.BackColor = Col
            Case 247
                MainForm.Label247.BackColor = Col
            Case 248
                MainForm.Label248.BackColor = Col
            Case 249
                MainForm.Label249.BackColor = Col
            Case 250
                MainForm.Label250.BackColor = Col
            Case 251
                ' Only fully opaque white is rewritten by the test. A translucent colour such as
                ' Color.FromArgb(128, 255, 0, 0) reaches the setter with A 128. A Windows Forms
                ' control that does not support transparent back colours raises ArgumentException
                ' for it, which, as described above, reaches the caller.
                MainForm.Label251.BackColor = Col
            Case 252
                MainForm.Label252.BackColor = Col
            Case 253
                MainForm.Label253.BackColor = Col
            Case 254
                MainForm.Label254.BackColor = Col
            Case 255
                MainForm.Label255.BackColor = Col
            Case 256
                MainForm.Label256.BackColor = Col
            Case 257
                MainForm.Label257.BackColor = Col
            Case 258
                MainForm.Label258.BackColor = Col
            Case 259
                MainForm.Label259.BackColor = Col
            Case 260
                MainForm.Label260.BackColor = Col
            Case 261
                MainForm.Label261.BackColor = Col
            Case 262
                MainForm.Label262.BackColor = Col
            Case 263
                MainForm.Label263.BackColor = Col
            Case 264
                MainForm.Label264.BackColor = Col
            Case 265
                MainForm.Label265.BackColor = Col
            Case 266
                MainForm.Label266.BackColor = Col
            Case 267
                MainForm.Label267.BackColor = Col
            Case 268
                MainForm.Label268.BackColor = Col
            Case 269
                MainForm.Label269.BackColor = Col
            Case 270
                MainForm.Label270.BackColor = Col
            Case 271
                MainForm.Label271.BackColor = Col
            Case 272
                MainForm.Label272.BackColor = Col
            Case 273
                MainForm.Label273.BackColor = Col
            Case 274
                MainForm.Label274.BackColor = Col
            Case 275
                MainForm.Label275.BackColor = Col
            Case 276
                MainForm.Label276.BackColor = Col
            Case 277
                MainForm.Label277.BackColor = Col
            Case 278
                MainForm.Label278.BackColor = Col
            Case 279
                MainForm.Label279.BackColor = Col
            Case 280
                MainForm.Label280.BackColor = Col
            Case 281
                MainForm.Label281.BackColor = Col
            Case 282
                MainForm.Label282.BackColor = Col
            ' Each call paints at most one cell. Colouring a row, a block or the whole grid is up
            ' to the caller, which makes one call per number. Each of those calls repeats the
            ' white test and a fresh Select, and none shares any state with another.
            Case 283
                MainForm.Label283.BackColor = Col
            Case 284
                MainForm.Label284.BackColor = Col
            Case 285
                MainForm.Label285.BackColor = Col
            Case 286
                MainForm.Label286.BackColor = Col
            Case 287
                MainForm.Label287.BackColor = Col
            Case 288
                MainForm.Label288.BackColor = Col
            Case 289
                MainForm.Label289.BackColor = Col
            Case 290
                MainForm.Label290.BackColor = Col
            Case 291
                MainForm.Label291.BackColor = Col
            Case 292
                MainForm.Label292.BackColor = Col
            Case 293
                MainForm.Label293.BackColor = Col
            Case 294
                MainForm.Label294.BackColor = Col
            Case 295
                MainForm.Label295.BackColor = Col
            Case 296
                MainForm.Label296.BackColor = Col
            Case 297
                MainForm.Label297.BackColor = Col
            Case 298
                MainForm.Label298.BackColor = Col
            Case 299
                MainForm.Label299.BackColor = Col
            Case 300
                MainForm.Label300.BackColor = Col
            Case 301
                ' Because of the white test, a cell painted with Color.FromArgb(255, 255, 255,
                ' 255) afterwards reads back as the named Color.White. Code that compares
                ' Label300.BackColor = Color.White after such a call gets True. Without the test,
                ' that same comparison would be False even though the cell looks identical.
                MainForm.Label301.BackColor = Col
            Case 302
                MainForm.Label302.BackColor = Col
            Case 303
                MainForm.Label303.BackColor = Col
            Case 304
                MainForm.Label304.BackColor = Col
            Case 305
                MainForm.Label305.BackColor = Col
            Case 306
                MainForm.Label306.BackColor = Col
            Case 307
                MainForm.Label307.BackColor = Col
            Case 308
                MainForm.Label308.BackColor = Col
            Case 309
                MainForm.Label309.BackColor = Col
            Case 310
                MainForm.Label310.BackColor = Col
            Case 311
                MainForm.Label311.BackColor = Col
            Case 312
                MainForm.Label312.BackColor = Col
            Case 313
                MainForm.Label313.BackColor = Col
            Case 314
                MainForm.Label314.BackColor = Col
            Case 315
                MainForm.Label315.BackColor = Col
            Case 316
                MainForm.Label316.BackColor = Col
            Case 317
                MainForm.Label317.BackColor = Col
            Case 318
                MainForm.Label318.BackColor = Col
            Case 319
                MainForm.Label319.BackColor = Col
            Case 320
                MainForm.Label320.BackColor = Col
            Case 321
                MainForm.Label321.BackColor = Col
            Case 322
                MainForm.Label322.BackColor = Col
            Case 323
                MainForm.Label323.BackColor = Col
            Case 324
                MainForm.Label324.BackColor = Col
            Case 325
                MainForm.Label325.BackColor = Col
            Case 326
                MainForm.Label326.BackColor = Col
            Case 327
                MainForm.Label327.BackColor = Col
            Case 328
                MainForm.Label328.BackColor = Col
            Case 329
                MainForm.Label329.BackColor = Col
            Case 330
                MainForm.Label330.BackColor = Col
            Case 331
                MainForm.Label331.BackColor = Col
            Case 332
                MainForm.Label332.BackColor = Col
            ' The colour plays no part in choosing the case; only Number does. Any Col, whether
            ' white, translucent or empty, is routed the same way. For example, Number 332 always
            ' lands here, whatever colour is passed.
            Case 333
                MainForm.Label333.BackColor = Col
            Case 334
                MainForm.Label334.BackColor = Col
            Case 335
                MainForm.Label335.BackColor = Col
            Case 336
                MainForm.Label336.BackColor = Col
            Case 337
                MainForm.Label337.BackColor = Col
            Case 338
                MainForm.Label338.BackColor = Col
            Case 339
                MainForm.Label339.BackColor = Col
            Case 340
                MainForm.Label340.BackColor = Col
            Case 341
                MainForm.Label341.BackColor = Col
            Case 342
                MainForm.Label342.BackColor = Col
            Case 343
                MainForm.Label343.BackColor = Col
            Case 344
                MainForm.Label344.BackColor = Col
            Case 345
                MainForm.Label345.BackColor = Col
            Case 346
                MainForm.Label346.BackColor = Col
            Case 347
                MainForm.Label347.BackColor = Col
            Case 348
                MainForm.Label348.BackColor = Col
            Case 349
                MainForm.Label349.BackColor = Col
            Case 350
                MainForm.Label350.BackColor = Col
            Case 351
                ' Full trace for ChangeColourCell(Color.FromArgb(255, 255, 255, 255), 350). A, R,
                ' G and B are all 255, so Col becomes Color.White. The Select compares 350 and
                ' stops at Case 350, and this line stores Color.White in Label350.
                MainForm.Label351.BackColor = Col
            Case 352
                MainForm.Label352.BackColor = Col
            Case 353
                MainForm.Label353.BackColor = Col
            Case 354
                MainForm.Label354.BackColor = Col
            Case 355
                MainForm.Label355.BackColor = Col
            Case 356
                MainForm.Label356.BackColor = Col
            Case 357
                MainForm.Label357.BackColor = Col
            Case 358
                MainForm.Label358.BackColor = Col
            Case 359
                MainForm.Label359.BackColor = Col
            Case 360
                MainForm.Label360.BackColor = Col
            Case 361
                MainForm.Label361.BackColor = Col
            Case 362
                MainForm.Label362.BackColor = Col
            Case 363
                MainForm.Label363.BackColor = Col
            Case 364
                MainForm.Label364.BackColor = Col
            Case 365
                MainForm.Label365.BackColor = Col
            Case 366
                MainForm.Label366.BackColor = Col
            Case 367
                MainForm.Label367.BackColor = Col
            Case 368
                MainForm.Label368.BackColor = Col
            Case 369
                MainForm.Label369.BackColor = Col
            Case 370
                MainForm.Label370.BackColor = Col
            Case 371
                MainForm.Label371.BackColor = Col
            Case 372
                MainForm.Label372.BackColor = Col
            Case 373
                MainForm.Label373.BackColor = Col
            Case 374
                MainForm.Label374.BackColor = Col
            Case 375
                MainForm.Label375.BackColor = Col
            Case 376
                MainForm.Label376.BackColor = Col
            Case 377
                MainForm.Label377.BackColor = Col
            Case 378
                MainForm.Label378.BackColor = Col
            Case 379
                MainForm.Label379.BackColor = Col
            Case 380
                MainForm.Label380.BackColor = Col
            Case 381
                MainForm.Label381.BackColor = Col
            Case 382
                MainForm.Label382.BackColor = Col
            ' Visual Basic also allows Case ranges and lists, such as Case 1 To 678. They cannot
            ' be used here, because each value has to reach a different named control. That is why
            ' every number has a Case of its own, holding exactly one assignment.
            Case 383
                MainForm.Label383.BackColor = Col
            Case 384
                MainForm.Label384.BackColor = Col
            Case 385
                MainForm.Label385.BackColor = Col
            Case 386
                MainForm.Label386.BackColor = Col
            Case 387
                MainForm.Label387.BackColor = Col
            Case 388
                MainForm.Label388.BackColor = Col
            Case 389
                MainForm.Label389.BackColor = Col
            Case 390
                MainForm.Label390.BackColor = Col
            Case 391
                MainForm.Label391.BackColor = Col
            Case 392
                MainForm.Label392.BackColor = Col
            Case 393
                MainForm.Label393.BackColor = Col
            Case 394
                MainForm.Label394.BackColor = Col
            Case 395
                MainForm.Label395.BackColor = Col
            Case 396
                MainForm.Label396.BackColor = Col
            Case 397
                MainForm.Label397.BackColor = Col
            Case 398
                MainForm.Label398.BackColor = Col
            Case 399
                MainForm.Label399.BackColor = Col
            Case 400
                MainForm.Label400.BackColor = Col
            Case 401
                ' Color.FromArgb(255, 255, 254, 255) has A 255, R 255 and B 255, but G is 254. The
                ' And chain is False and the equality with Color.White is False, so it is stored
                ' here as the slightly tinted colour the caller built.
                MainForm.Label401.BackColor = Col
            Case 402
                MainForm.Label402.BackColor = Col
            Case 403
                MainForm.Label403.BackColor = Col
            Case 404
                MainForm.Label404.BackColor = Col
            Case 405
                MainForm.Label405.BackColor = Col
            Case 406
                MainForm.Label406.BackColor = Col
            Case 407
                MainForm.Label407.BackColor = Col
            Case 408
                MainForm.Label408.BackColor = Col
            Case 409
                MainForm.Label409.BackColor = Col
            Case 410
                MainForm.Label410.BackColor = Col
            Case 411
                MainForm.Label411.BackColor = Col
            Case 412
                MainForm.Label412.BackColor = Col
            Case 413
                MainForm.Label413.BackColor = Col
            Case 414
                MainForm.Label414.BackColor = Col
            Case 415
                MainForm.Label415.BackColor = Col
            Case 416
                MainForm.Label416.BackColor = Col
            Case 417
                MainForm.Label417.BackColor = Col
            Case 418
                MainForm.Label418.BackColor = Col
            Case 419
                MainForm.Label419.BackColor = Col
            Case 420
                MainForm.Label420.BackColor = Col
            Case 421
                MainForm.Label421.BackColor = Col
            Case 422
                MainForm.Label422.BackColor = Col
            Case 423
                MainForm.Label423.BackColor = Col
            Case 424
                MainForm.Label424.BackColor = Col
            Case 425
                MainForm.Label425.BackColor = Col
            Case 426
                MainForm.Label426.BackColor = Col
            Case 427
                MainForm.Label427.BackColor = Col
            Case 428
                MainForm.Label428.BackColor = Col
            Case 429
                MainForm.Label429.BackColor = Col
            Case 430
                MainForm.Label430.BackColor = Col
            Case 431
                MainForm.Label431.BackColor = Col
            Case 432
                MainForm.Label432.BackColor = Col
            ' Number is passed ByVal and nothing in the Sub assigns to it. The value that chooses
            ' the case is therefore exactly the one the caller passed, after any conversion to
            ' Integer at the call.
            Case 433
                MainForm.Label433.BackColor = Col
            Case 434
                MainForm.Label434.BackColor = Col
            Case 435
                MainForm.Label435.BackColor = Col
            Case 436
                MainForm.Label436.BackColor = Col
            Case 437
                MainForm.Label437.BackColor = Col
            Case 438
                MainForm.Label438.BackColor = Col
            Case 439
                MainForm.Label439.BackColor = Col
            Case 440
                MainForm.Label440.BackColor = Col
            Case 441
                MainForm.Label441.BackColor = Col
            Case 442
                MainForm.Label442.BackColor = Col
            Case 443
                MainForm.Label443.BackColor = Col
            Case 444
                MainForm.Label444.BackColor = Col
            Case 445
                MainForm.Label445.BackColor = Col
            Case 446
                MainForm.Label446.BackColor = Col
            Case 447
                MainForm.Label447.BackColor = Col
            Case 448
                MainForm.Label448.BackColor = Col
            Case 449
                MainForm.Label449.BackColor = Col
            Case 450
                MainForm.Label450.BackColor = Col
            Case 451
                ' Only BackColor is assigned. ForeColor, Text, size, position and every other
                ' property of the control keep the values they had before the call.
                MainForm.Label451.BackColor = Col
            Case 452
                MainForm.Label452.BackColor = Col
            Case 453
                MainForm.Label453.BackColor = Col
            Case 454
                MainForm.Label454.BackColor = Col
            Case 455
                MainForm.Label455.BackColor = Col
            Case 456
                MainForm.Label456.BackColor = Col
            Case 457
                MainForm.Label457.BackColor = Col
            Case 458
                MainForm.Label458.BackColor = Col
            Case 459
                MainForm.Label459.BackColor = Col
            Case 460
                MainForm.Label460.BackColor = Col
            Case 461
                MainForm.Label461.BackColor = Col
            Case 462
                MainForm.Label462.BackColor = Col
            Case 463
                MainForm.Label463.BackColor = Col
            Case 464
                MainForm.Label464.BackColor = Col
            Case 465
                MainForm.Label465.BackColor = Col
            Case 466
                MainForm.Label466.BackColor = Col
            Case 467
                MainForm.Label467.BackColor = Col
            Case 468
                MainForm.Label468.BackColor = Col
            Case 469
                MainForm.Label469.BackColor = Col
            Case 470
                MainForm.Label470.BackColor = Col
            Case 471
                MainForm.Label471.BackColor = Col
            Case 472
                MainForm.Label472.BackColor = Col
            Case 473
                MainForm.Label473.BackColor = Col
            Case 474
                MainForm.Label474.BackColor = Col
            Case 475
                MainForm.Label475.BackColor = Col
            Case 476
                MainForm.Label476.BackColor = Col
            Case 477
                MainForm.Label477.BackColor = Col
            Case 478
                MainForm.Label478.BackColor = Col
            Case 479
                MainForm.Label479.BackColor = Col
            Case 480
                MainForm.Label480.BackColor = Col
            Case 481
                MainForm.Label481.BackColor = Col
            Case 482
                MainForm.Label482.BackColor = Col
            ' A Byte argument widens to Integer without loss, but a Byte can hold only 0 to 255. A
            ' caller storing cell numbers in a Byte can reach no case beyond this region, so cells
            ' 256 to 732 are out of its reach, and 0 still matches nothing.
            Case 483
                MainForm.Label483.BackColor = Col
            Case 484
                MainForm.Label484.BackColor = Col
            Case 485
                MainForm.Label485.BackColor = Col
            Case 486
                MainForm.Label486.BackColor = Col
            Case 487
                MainForm.Label487.BackColor = Col
            Case 488
                MainForm.Label488.BackColor = Col
            Case 489
                MainForm.Label489.BackColor = Col
            Case 490
                MainForm.Label490.BackColor = Col
            Case 491
                MainForm.Label491.BackColor = Col
            Case 492
                MainForm.Label492.BackColor = Col
            Case 493
                MainForm.Label493.BackColor = Col
            Case 494
                MainForm.Label494.BackColor = Col
            Case 495
                MainForm.Label495.BackColor = Col
            Case 496
                MainForm.Label496.BackColor = Col
            Case 497
                MainForm.Label497.BackColor = Col
            Case 498
                MainForm.Label498.BackColor = Col
            Case 499
                MainForm.Label499.BackColor = Col
            Case 500
                MainForm.Label500.BackColor = Col
            Case 501
                ' Setting BackColor marks the control for repainting, but the pixels are redrawn
                ' when the UI thread next processes paint messages. A long loop of calls running
                ' on that thread shows its colour changes only after it returns control to the
                ' message loop.
                MainForm.Label501.BackColor = Col
            Case 502
                MainForm.Label502.BackColor = Col
            Case 503
                MainForm.Label503.BackColor = Col
            Case 504
                MainForm.Label504.BackColor = Col
            Case 505
                MainForm.Label505.BackColor = Col
            Case 506
                MainForm.Label506.BackColor = Col
            Case 507
                MainForm.Label507.BackColor = Col
            Case 508
                MainForm.Label508.BackColor = Col
            Case 509
                MainForm.Label509.BackColor = Col
            Case 510
                MainForm.Label510.BackColor = Col
            Case 511
                MainForm.Label511.BackColor = Col
            Case 512
                MainForm.Label512.BackColor = Col
            Case 513
                MainForm.Label513.BackColor = Col
            Case 514
                MainForm.Label514.BackColor = Col
            Case 515
                MainForm.Label515.BackColor = Col
            Case 516
                MainForm.Label516.BackColor = Col
            Case 517
                MainForm.Label517.BackColor = Col
            Case 518
                MainForm.Label518.BackColor = Col
            Case 519
                MainForm.Label519.BackColor = Col
            Case 520
                MainForm.Label520.BackColor = Col
            Case 521
                MainForm.Label521.BackColor = Col
            Case 522
                MainForm.Label522.BackColor = Col
            Case 523
                MainForm.Label523.BackColor = Col
            Case 524
                MainForm.Label524.BackColor = Col
            Case 525
                MainForm.Label525.BackColor = Col
            Case 526
                MainForm.Label526.BackColor = Col
            Case 527
                MainForm.Label527.BackColor = Col
            Case 528
                MainForm.Label528.BackColor = Col
            Case 529
                MainForm.Label529.BackColor = Col
            Case 530
                MainForm.Label530.BackColor = Col
            Case 531
                MainForm.Label531.BackColor = Col
            Case 532
                MainForm.Label532.BackColor = Col
            ' Each case body is a single statement. Changing what one cell does, for example also
            ' setting another property, means editing only that case, and the other 729 cases stay
            ' as they are.
            Case 533
                MainForm.Label533.BackColor = Col
            Case 534
                MainForm.Label534.BackColor = Col
            Case 535
                MainForm.Label535.BackColor = Col
            Case 536
                MainForm.Label536.BackColor = Col
            Case 537
                MainForm.Label537.BackColor = Col
            Case 538
                MainForm.Label538.BackColor = Col
            Case 539
                MainForm.Label539.BackColor = Col
            Case 540
                MainForm.Label540.BackColor = Col
            Case 541
                MainForm.Label541.BackColor = Col
            Case 542
                MainForm.Label542.BackColor = Col
            Case 543
                MainForm.Label543.BackColor = Col
            Case 544
                MainForm.Label544.BackColor = Col
            Case 545
                MainForm.Label545.BackColor = Col
            Case 546
                MainForm.Label546.BackColor = Col
            Case 547
                MainForm.Label547.BackColor = Col
            Case 548
                MainForm.Label548.BackColor = Col
            Case 549
                MainForm.Label549.BackColor = Col
            Case 550
                MainForm.Label550.BackColor = Col
            Case 551
                ' Color is a value type, so BackColor stores the colour's value. A caller that
                ' later changes its own Color variable does not change what this cell shows; only
                ' another call does.
                MainForm.Label551.BackColor = Col
            Case 552
                MainForm.Label552.BackColor = Col
            Case 553
                MainForm.Label553.BackColor = Col
            Case 554
                MainForm.Label554.BackColor = Col
            Case 555
                MainForm.Label555.BackColor = Col
            Case 556
                MainForm.Label556.BackColor = Col
            Case 557
                MainForm.Label557.BackColor = Col
            Case 558
                MainForm.Label558.BackColor = Col
            Case 559
                MainForm.Label559.BackColor = Col
            Case 560
                MainForm.Label560.BackColor = Col
            Case 561
                MainForm.Label561.BackColor = Col
            Case 562
                MainForm.Label562.BackColor = Col
            Case 563
                MainForm.Label563.BackColor = Col
            Case 564
                MainForm.Label564.BackColor = Col
            Case 565
                MainForm.Label565.BackColor = Col
            Case 566
                MainForm.Label566.BackColor = Col
            Case 567
                MainForm.Label567.BackColor = Col
            Case 568
                MainForm.Label568.BackColor = Col
            Case 569
                MainForm.Label569.BackColor = Col
            Case 570
                MainForm.Label570.BackColor = Col
            Case 571
                MainForm.Label571.BackColor = Col
            Case 572
                MainForm.Label572.BackColor = Col
            Case 573
                MainForm.Label573.BackColor = Col
            Case 574
                MainForm.Label574.BackColor = Col
            Case 575
                MainForm.Label575.BackColor = Col
            Case 576
                MainForm.Label576.BackColor = Col
            Case 577
                MainForm.Label577.BackColor = Col
            Case 578
                MainForm.Label578.BackColor = Col
            Case 579
                MainForm.Label579.BackColor = Col
            Case 580
                MainForm.Label580.BackColor = Col
            Case 581
                MainForm.Label581.BackColor = Col
            Case 582
                MainForm.Label582.BackColor = Col
            ' Numbers 1 through 678 form an unbroken run, so every value in that range, including
            ' 582, finds its case. The first missing value is 679.
            Case 583
                MainForm.Label583.BackColor = Col
            Case 584
                MainForm.Label584.BackColor = Col
            Case 585
                MainForm.Label585.BackColor = Col
            Case 586
                MainForm.Label586.BackColor = Col
            Case 587
                MainForm.Label587.BackColor = Col
            Case 588
                MainForm.Label588.BackColor = Col
            Case 589
                MainForm.Label589.BackColor = Col
            Case 590
                MainForm.Label590.BackColor = Col
            Case 591
                MainForm.Label591.BackColor = Col
            Case 592
                MainForm.Label592.BackColor = Col
            Case 593
                MainForm.Label593.BackColor = Col
            Case 594
                MainForm.Label594.BackColor = Col
            Case 595
                MainForm.Label595.BackColor = Col
            Case 596
                MainForm.Label596.BackColor = Col
            Case 597
                MainForm.Label597.BackColor = Col
            Case 598
                MainForm.Label598.BackColor = Col
            Case 599
                MainForm.Label599.BackColor = Col
            Case 600
                MainForm.Label600.BackColor = Col
            Case 601
                ' Only white is folded to a named colour. Color.FromArgb(255, 0, 0, 0) and
                ' Color.Black have the same four channels, yet = between them is False. If two
                ' callers paint black in these two ways, the cells look identical but compare as
                ' unequal.
                MainForm.Label601.BackColor = Col
            Case 602
                MainForm.Label602.BackColor = Col
            Case 603
                MainForm.Label603.BackColor = Col
            Case 604
                MainForm.Label604.BackColor = Col
            Case 605
                MainForm.Label605.BackColor = Col
            Case 606
                MainForm.Label606.BackColor = Col
            Case 607
                MainForm.Label607.BackColor = Col
            Case 608
                MainForm.Label608.BackColor = Col
            Case 609
                MainForm.Label609.BackColor = Col
            Case 610
                MainForm.Label610.BackColor = Col
            Case 611
                MainForm.Label611.BackColor = Col
            Case 612
                MainForm.Label612.BackColor = Col
            Case 613
                MainForm.Label613.BackColor = Col
            Case 614
                MainForm.Label614.BackColor = Col
            Case 615
                MainForm.Label615.BackColor = Col
            Case 616
                MainForm.Label616.BackColor = Col
            Case 617
                MainForm.Label617.BackColor = Col
            Case 618
                MainForm.Label618.BackColor = Col
            Case 619
                MainForm.Label619.BackColor = Col
            Case 620
                MainForm.Label620.BackColor = Col
            Case 621
                MainForm.Label621.BackColor = Col
            Case 622
                MainForm.Label622.BackColor = Col
            Case 623
                MainForm.Label623.BackColor = Col
            Case 624
                MainForm.Label624.BackColor = Col
            Case 625
                MainForm.Label625.BackColor = Col
            Case 626
                MainForm.Label626.BackColor = Col
            Case 627
                MainForm.Label627.BackColor = Col
            Case 628
                MainForm.Label628.BackColor = Col
            Case 629
                MainForm.Label629.BackColor = Col
            Case 630
                MainForm.Label630.BackColor = Col
            Case 631
                MainForm.Label631.BackColor = Col
            Case 632
                MainForm.Label632.BackColor = Col
            ' The colour is neither clamped nor checked against a palette. Whatever Col holds
            ' after the white test is what the cell receives, so limiting cells to a set of
            ' colours has to be done by the caller.
            Case 633
                MainForm.Label633.BackColor = Col
            Case 634
                MainForm.Label634.BackColor = Col
            Case 635
                MainForm.Label635.BackColor = Col
            Case 636
                MainForm.Label636.BackColor = Col
            Case 637
                MainForm.Label637.BackColor = Col
            Case 638
                MainForm.Label638.BackColor = Col
            Case 639
                MainForm.Label639.BackColor = Col
            Case 640
                MainForm.Label640.BackColor = Col
            Case 641
                MainForm.Label641.BackColor = Col
            Case 642
                MainForm.Label642.BackColor = Col
            Case 643
                MainForm.Label643.BackColor = Col
            Case 644
                MainForm.Label644.BackColor = Col
            Case 645
                MainForm.Label645.BackColor = Col
            Case 646
                MainForm.Label646.BackColor = Col
            Case 647
                MainForm.Label647.BackColor = Col
            Case 648
                MainForm.Label648.BackColor = Col
            Case 649
                MainForm.Label649.BackColor = Col
            Case 650
                MainForm.Label650.BackColor = Col
            Case 651
                ' Calling twice with the same colour leaves the cell exactly as it was after the
                ' first call. Because BackColorChanged is raised only when the value differs, the
                ' second call does not raise it again.
                MainForm.Label651.BackColor = Col
            Case 652
                MainForm.Label652.BackColor = Col
            Case 653
                MainForm.Label653.BackColor = Col
            Case 654
                MainForm.Label654.BackColor = Col
            Case 655
                MainForm.Label655.BackColor = Col
            Case 656
                MainForm.Label656.BackColor = Col
            Case 657
                MainForm.Label657.BackColor = Col
            Case 658
                MainForm.Label658.BackColor = Col
            Case 659
                MainForm.Label659.BackColor = Col
            Case 660
                MainForm.Label660.BackColor = Col
            Case 661
                MainForm.Label661.BackColor = Col
            Case 662
                MainForm.Label662.BackColor = Col
            Case 663
                MainForm.Label663.BackColor = Col
            Case 664
                MainForm.Label664.BackColor = Col
            Case 665
                MainForm.Label665.BackColor = Col
            Case 666
                MainForm.Label666.BackColor = Col
            Case 667
                MainForm.Label667.BackColor = Col
            Case 668
                MainForm.Label668.BackColor = Col
            Case 669
                MainForm.Label669.BackColor = Col
            Case 670
                MainForm.Label670.BackColor = Col
            Case 671
                MainForm.Label671.BackColor = Col
            Case 672
                MainForm.Label672.BackColor = Col
            Case 673
                MainForm.Label673.BackColor = Col
            Case 674
                MainForm.Label674.BackColor = Col
            Case 675
                MainForm.Label675.BackColor = Col
            Case 676
                MainForm.Label676.BackColor = Col
            ' Cases 677 and 678 are the last two of the unbroken run that starts at 1. After them,
            ' the list skips 679.
            Case 677
                MainForm.Label677.BackColor = Col
            ' Case 678 is followed directly by Case 680. Number 679 matches no case, so a call
            ' with 679 leaves every cell as it was.
            Case 678
                ' 678 is the last number of the run beginning at 1, which covers 678 cases. A call
                ' with 678 stops here, and a call with 679 passes every case without a match.
                MainForm.Label678.BackColor = Col
            ' A loop over 677 to 684 makes eight calls but paints six cells: 677, 678, 680, 681,
            ' 683 and 684. The calls with 679 and 682 change nothing.
            Case 680
                ' Between the two gaps, 680 and 681 are the only numbers handled, and together
                ' they add 2 cases to the 678 before them.
                MainForm.Label680.BackColor = Col
            ' Case 681 is followed directly by Case 683. Number 682 matches no case and changes
            ' nothing, just as 679 does.
            Case 681
                ' 681 is the last number before the second gap. The next number that paints a cell
                ' is 683.
                MainForm.Label681.BackColor = Col
            ' From 683 to 732 inclusive there are 732 - 683 + 1 = 50 cases. Added to the 678 cases
            ' before the first gap and the 2 between the gaps, that gives 678 + 2 + 50 = 730
            ' cells.
            Case 683
                MainForm.Label683.BackColor = Col
            Case 684
                MainForm.Label684.BackColor = Col
            Case 685
                MainForm.Label685.BackColor = Col
            Case 686
                MainForm.Label686.BackColor = Col
            Case 687
                MainForm.Label687.BackColor = Col
            Case 688
                MainForm.Label688.BackColor = Col
            Case 689
                MainForm.Label689.BackColor = Col
            Case 690
                MainForm.Label690.BackColor = Col
            Case 691
                MainForm.Label691.BackColor = Col
            Case 692
                MainForm.Label692.BackColor = Col
            Case 693
                MainForm.Label693.BackColor = Col
            Case 694
                MainForm.Label694.BackColor = Col
            Case 695
                MainForm.Label695.BackColor = Col
            Case 696
                MainForm.Label696.BackColor = Col
            Case 697
                MainForm.Label697.BackColor = Col
            Case 698
                MainForm.Label698.BackColor = Col
            Case 699
                MainForm.Label699.BackColor = Col
            Case 700
                MainForm.Label700.BackColor = Col
            Case 701
                MainForm.Label701.BackColor = Col
            Case 702
                MainForm.Label702.BackColor = Col
            Case 703
                MainForm.Label703.BackColor = Col
            Case 704
                MainForm.Label704.BackColor = Col
            Case 705
                MainForm.Label705.BackColor = Col
            Case 706
                MainForm.Label706.BackColor = Col
            Case 707
                MainForm.Label707.BackColor = Col
            ' Every number from 683 to 732, including 708, has its own case; this final run has no
            ' further gaps.
            Case 708
                MainForm.Label708.BackColor = Col
            Case 709
                MainForm.Label709.BackColor = Col
            Case 710
                MainForm.Label710.BackColor = Col
            Case 711
                MainForm.Label711.BackColor = Col
            Case 712
                MainForm.Label712.BackColor = Col
            Case 713
                MainForm.Label713.BackColor = Col
            Case 714
                MainForm.Label714.BackColor = Col
            Case 715
                MainForm.Label715.BackColor = Col
            Case 716
                MainForm.Label716.BackColor = Col
            Case 717
                MainForm.Label717.BackColor = Col
            Case 718
                MainForm.Label718.BackColor = Col
            Case 719
                MainForm.Label719.BackColor = Col
            Case 720
                MainForm.Label720.BackColor = Col
            Case 721
                MainForm.Label721.BackColor = Col
            Case 722
                MainForm.Label722.BackColor = Col
            Case 723
                MainForm.Label723.BackColor = Col
            Case 724
                MainForm.Label724.BackColor = Col
            Case 725
                MainForm.Label725.BackColor = Col
            Case 726
                MainForm.Label726.BackColor = Col
            Case 727
                MainForm.Label727.BackColor = Col
            Case 728
                MainForm.Label728.BackColor = Col
            Case 729
                MainForm.Label729.BackColor = Col
            Case 730
                MainForm.Label730.BackColor = Col
            ' 731 is the second-highest number handled. Both it and 732 paint a cell, while 733
            ' does not.
            Case 731
                ' Like every case, this one stores the normalised Col in a single control and then
                ' leaves the Select.
                MainForm.Label731.BackColor = Col
            ' This is the highest number handled. Number 733 and above fall through the Select
            ' with no effect, so a grid enlarged past 732 cells needs new cases added after this
            ' one.
            Case 732
                ' This is the last assignment in the Select. After it, control reaches End Select
                ' and End Sub, and the Sub returns to the caller having changed this one cell and
                ' nothing else.
                MainForm.Label732.BackColor = Col
        End Select
    End Sub
End Module
