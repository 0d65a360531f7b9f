Partial Module Module1
    ''' <summary>
    ''' Sets the text colour of one grid label, chosen by its number. For example,
    ''' ChangeTextCol(Color.FromArgb(255, 255, 255, 255), 12) leaves Label12 with ForeColor
    ''' Color.White, ChangeTextCol(Color.Red, 3) makes Label3 red, and ChangeTextCol(Color.Red, 676)
    ''' does nothing. Windows Forms controls are meant to be changed only on the thread that created
    ''' them, so this should be called from the UI thread.
    ''' </summary>
    Public Sub ChangeTextCol(ByVal Colour As Color, ByVal Number As Integer)
        ' The test reads the four channels rather than comparing with Color.White, because
        ' System.Drawing's Color equality also checks whether a colour is a named known colour.
        ' Color.FromArgb(255, 255, 255, 255) therefore does not equal Color.White, even though it
        ' draws the same. Swapping it here means a label's ForeColor later tests equal to
        ' Color.White. Any colour whose channels are all 255 is swapped, whatever name it carries.
        ' Color.FromArgb(254, 255, 255, 255) keeps its own value, as does Color.Empty, whose alpha
        ' is 0. All four comparisons are always evaluated because And does not short-circuit; they
        ' have no side effects, so the result is the same as with AndAlso.
        If Colour.A = 255 And Colour.R = 255 And Colour.G = 255 And Colour.B = 255 Then
            ' Color is a structure passed ByVal, so this replaces only the local copy and the
            ' caller's variable keeps its original value. From here on, every branch assigns the
            ' substituted colour.
            Colour = Color.White
        End If
        ' Each Case N sets the ForeColor of the control named LabelN, so the number and the label
        ' name must stay in step. There is no Case Else, so zero, negative numbers and anything
        ' above 675 fall through silently: no label changes and no error is raised. A label added
        ' to the grid gets no colour from this routine until a matching Case is added.
        Select Case Number
            ' The cases run from 1 upward with no gaps, and only one label changes per call.
            Case 1
                ' Number 1 is the lowest value that has a block. Visual Basic's Select Case runs
                ' only the statements under the first Case whose constant equals Number. Execution
                ' never carries on into the next Case block, so after this assignment control
                ' leaves the Select and the Sub returns. Once one Case has matched, no later Case
                ' is tested.
                MainForm.Label1.ForeColor = Colour
            ' Trace of ChangeTextCol(Color.Blue, 2). Color.Blue has A = 255, R = 0, G = 0 and B =
            ' 255, so the all-255 test fails and Colour stays Color.Blue. Number 2 does not equal
            ' 1 but equals 2 here, so Label2.ForeColor becomes Color.Blue. Label1 and every other
            ' label keep the colours they had before the call, because only the block under the
            ' matching Case runs.
            Case 2
                MainForm.Label2.ForeColor = Colour
            Case 3
                MainForm.Label3.ForeColor = Colour
            Case 4
                MainForm.Label4.ForeColor = Colour
            Case 5
                MainForm.Label5.ForeColor = Colour
            Case 6
                MainForm.Label6.ForeColor = Colour
            Case 7
                MainForm.Label7.ForeColor = Colour
            Case 8
                MainForm.Label8.ForeColor = Colour
            Case 9
                MainForm.Label9.ForeColor = Colour
            ' Color.White itself also goes through the channel test and is replaced by
            ' Color.White, so passing it changes nothing. The swap only matters for white that was
            ' built some other way. After ChangeTextCol(Color.White, 10), Label10.ForeColor =
            ' Color.White tests True, just as it does after ChangeTextCol(Color.FromArgb(255, 255,
            ' 255, 255), 10).
            Case 10
                MainForm.Label10.ForeColor = Colour
            Case 11
                MainForm.Label11.ForeColor = Colour
            Case 12
                MainForm.Label12.ForeColor = Colour
            Case 13
                MainForm.Label13.ForeColor = Colour
            Case 14
                MainForm.Label14.ForeColor = Colour
            Case 15
                MainForm.Label15.ForeColor = Colour
            Case 16
                MainForm.Label16.ForeColor = Colour
            Case 17
                MainForm.Label17.ForeColor = Colour
            Case 18
                MainForm.Label18.ForeColor = Colour
            Case 19
                MainForm.Label19.ForeColor = Colour
            Case 20
                MainForm.Label20.ForeColor = Colour
            Case 21
                MainForm.Label21.ForeColor = Colour
            Case 22
                MainForm.Label22.ForeColor = Colour
            Case 23
                MainForm.Label23.ForeColor = Colour
            Case 24
                MainForm.Label24.ForeColor = Colour
            Case 25
                MainForm.Label25.ForeColor = Colour
            ' Only white is normalised. ChangeTextCol(Color.FromArgb(255, 0, 128, 0), 26) keeps
            ' the given value because R is 0, so Label26 gets an unnamed colour with those
            ' channels. It paints like Color.Green, yet Label26.ForeColor = Color.Green is False
            ' afterwards, because Color equality also compares the known-colour identity that
            ' FromArgb does not give. For colours other than white, comparing channels as the
            ' opening test does avoids that mismatch.
            Case 26
                MainForm.Label26.ForeColor = Colour
            Case 27
                MainForm.Label27.ForeColor = Colour
            Case 28
                MainForm.Label28.ForeColor = Colour
            Case 29
                MainForm.Label29.ForeColor = Colour
            Case 30
                MainForm.Label30.ForeColor = Colour
            Case 31
                MainForm.Label31.ForeColor = Colour
            Case 32
                MainForm.Label32.ForeColor = Colour
            Case 33
                MainForm.Label33.ForeColor = Colour
            Case 34
                MainForm.Label34.ForeColor = Colour
            Case 35
                MainForm.Label35.ForeColor = Colour
            Case 36
                MainForm.Label36.ForeColor = Colour
            Case 37
                MainForm.Label37.ForeColor = Colour
            Case 38
                MainForm.Label38.ForeColor = Colour
            Case 39
                MainForm.Label39.ForeColor = Colour
            Case 40
                MainForm.Label40.ForeColor = Colour
            Case 41
                MainForm.Label41.ForeColor = Colour
            Case 42
                MainForm.Label42.ForeColor = Colour
            Case 43
                MainForm.Label43.ForeColor = Colour
            Case 44
                MainForm.Label44.ForeColor = Colour
            Case 45
                MainForm.Label45.ForeColor = Colour
            Case 46
                MainForm.Label46.ForeColor = Colour
            Case 47
                MainForm.Label47.ForeColor = Colour
            Case 48
                MainForm.Label48.ForeColor = Colour
            Case 49
                MainForm.Label49.ForeColor = Colour
            ' A system colour such as SystemColors.Window is swapped to Color.White when its four
            ' channels are all 255 under the current Windows colour settings. The label then holds
            ' plain white and no longer follows later changes to that system colour. If the system
            ' colour resolves to anything else, it is stored unchanged and the label keeps its
            ' system-colour identity.
            Case 50
                MainForm.Label50.ForeColor = Colour
            Case 51
                MainForm.Label51.ForeColor = Colour
            Case 52
                MainForm.Label52.ForeColor = Colour
            Case 53
                MainForm.Label53.ForeColor = Colour
            Case 54
                MainForm.Label54.ForeColor = Colour
            Case 55
                MainForm.Label55.ForeColor = Colour
            Case 56
                MainForm.Label56.ForeColor = Colour
            Case 57
                MainForm.Label57.ForeColor = Colour
            Case 58
                MainForm.Label58.ForeColor = Colour
            Case 59
                MainForm.Label59.ForeColor = Colour
            Case 60
                MainForm.Label60.ForeColor = Colour
            Case 61
                MainForm.Label61.ForeColor = Colour
            Case 62
                MainForm.Label62.ForeColor = Colour
            Case 63
                MainForm.Label63.ForeColor = Colour
            Case 64
                MainForm.Label64.ForeColor = Colour
            Case 65
                MainForm.Label65.ForeColor = Colour
            Case 66
                MainForm.Label66.ForeColor = Colour
            Case 67
                MainForm.Label67.ForeColor = Colour
            Case 68
                MainForm.Label68.ForeColor = Colour
            Case 69
                MainForm.Label69.ForeColor = Colour
            Case 70
                MainForm.Label70.ForeColor = Colour
            Case 71
                MainForm.Label71.ForeColor = Colour
            Case 72
                MainForm.Label72.ForeColor = Colour
            Case 73
                MainForm.Label73.ForeColor = Colour
            Case 74
                MainForm.Label74.ForeColor = Colour
            ' Color.Empty has alpha 0, so it is not swapped, and assigning it clears the label's
            ' own ForeColor. Windows Forms then treats ForeColor as inherited, so the label shows
            ' its parent container's ForeColor. Reading Label75.ForeColor afterwards returns the
            ' parent's colour rather than Color.Empty. Passing Color.Empty is therefore how a
            ' caller returns one label to the container's colour.
            Case 75
                MainForm.Label75.ForeColor = Colour
            Case 76
                MainForm.Label76.ForeColor = Colour
            Case 77
                MainForm.Label77.ForeColor = Colour
            Case 78
                MainForm.Label78.ForeColor = Colour
            Case 79
                MainForm.Label79.ForeColor = Colour
            Case 80
                MainForm.Label80.ForeColor = Colour
            Case 81
                MainForm.Label81.ForeColor = Colour
            Case 82
                MainForm.Label82.ForeColor = Colour
            Case 83
                MainForm.Label83.ForeColor = Colour
            Case 84
                MainForm.Label84.ForeColor = Colour
            Case 85
                MainForm.Label85.ForeColor = Colour
            Case 86
                MainForm.Label86.ForeColor = Colour
            Case 87
                MainForm.Label87.ForeColor = Colour
            Case 88
                MainForm.Label88.ForeColor = Colour
            Case 89
                MainForm.Label89.ForeColor = Colour
            Case 90
                MainForm.Label90.ForeColor = Colour
            Case 91
                MainForm.Label91.ForeColor = Colour
            Case 92
                MainForm.Label92.ForeColor = Colour
            Case 93
                MainForm.Label93.ForeColor = Colour
            Case 94
                MainForm.Label94.ForeColor = Colour
            Case 95
                MainForm.Label95.ForeColor = Colour
            Case 96
                MainForm.Label96.ForeColor = Colour
            Case 97
                MainForm.Label97.ForeColor = Colour
            Case 98
                MainForm.Label98.ForeColor = Colour
            Case 99
                MainForm.Label99.ForeColor = Colour
            ' The ForeColor setter raises the label's ForeColorChanged event, and invalidates the
            ' label for repainting, only when the new value is unequal to the current one under
            ' Color equality. Because FromArgb white is swapped first, a label already holding
            ' Color.White that is sent Color.FromArgb(255, 255, 255, 255) receives an equal value
            ' and is not invalidated. Without the swap, the two values would compare unequal.
            Case 100
                MainForm.Label100.ForeColor = Colour
            Case 101
                MainForm.Label101.ForeColor = Colour
            Case 102
                MainForm.Label102.ForeColor = Colour
            Case 103
                MainForm.Label103.ForeColor = Colour
            Case 104
                MainForm.Label104.ForeColor = Colour
            Case 105
                MainForm.Label105.ForeColor = Colour
            Case 106
                MainForm.Label106.ForeColor = Colour
            Case 107
                MainForm.Label107.ForeColor = Colour
            Case 108
                MainForm.Label108.ForeColor = Colour
            Case 109
                MainForm.Label109.ForeColor = Colour
            Case 110
                MainForm.Label110.ForeColor = Colour
            Case 111
                MainForm.Label111.ForeColor = Colour
            Case 112
                MainForm.Label112.ForeColor = Colour
            Case 113
                MainForm.Label113.ForeColor = Colour
            Case 114
                MainForm.Label114.ForeColor = Colour
            Case 115
                MainForm.Label115.ForeColor = Colour
            Case 116
                MainForm.Label116.ForeColor = Colour
            Case 117
                MainForm.Label117.ForeColor = Colour
            Case 118
                MainForm.Label118.ForeColor = Colour
            Case 119
                MainForm.Label119.ForeColor = Colour
            Case 120
                MainForm.Label120.ForeColor = Colour
            Case 121
                MainForm.Label121.ForeColor = Colour
            Case 122
                MainForm.Label122.ForeColor = Colour
            Case 123
                MainForm.Label123.ForeColor = Colour
            Case 124
                MainForm.Label124.ForeColor = Colour
            Case 125
                MainForm.Label125.ForeColor = Colour
            Case 126
                MainForm.Label126.ForeColor = Colour
            Case 127
                MainForm.Label127.ForeColor = Colour
            ' Repeated calls for the same number simply overwrite. ChangeTextCol(Color.Red, 128)
            ' followed by ChangeTextCol(Color.Blue, 128) leaves Label128 blue, and nothing records
            ' the earlier colour. The routine returns nothing and keeps no state of its own, so a
            ' caller that needs to restore a previous colour must read Label128.ForeColor before
            ' calling.
            Case 128
                MainForm.Label128.ForeColor = Colour
            Case 129
                MainForm.Label129.ForeColor = Colour
            Case 130
                MainForm.Label130.ForeColor = Colour
            Case 131
                MainForm.Label131.ForeColor = Colour
            Case 132
                MainForm.Label132.ForeColor = Colour
            Case 133
                MainForm.Label133.ForeColor = Colour
            Case 134
                MainForm.Label134.ForeColor = Colour
            Case 135
                MainForm.Label135.ForeColor = Colour
            Case 136
                MainForm.Label136.ForeColor = Colour
            Case 137
                MainForm.Label137.ForeColor = Colour
            Case 138
                MainForm.Label138.ForeColor = Colour
            Case 139
                MainForm.Label139.ForeColor = Colour
            Case 140
                MainForm.Label140.ForeColor = Colour
            Case 141
                MainForm.Label141.ForeColor = Colour
            Case 142
                MainForm.Label142.ForeColor = Colour
            Case 143
                MainForm.Label143.ForeColor = Colour
            Case 144
                MainForm.Label144.ForeColor = Colour
            Case 145
                MainForm.Label145.ForeColor = Colour
            Case 146
                MainForm.Label146.ForeColor = Colour
            Case 147
                MainForm.Label147.ForeColor = Colour
            Case 148
                MainForm.Label148.ForeColor = Colour
            Case 149
                MainForm.Label149.ForeColor = Colour
            ' No Refresh or Update call follows the assignment, so the label is normally repainted
            ' when the UI thread next processes paint messages. A caller that colours many labels
            ' in one loop on the UI thread sees them change together after the loop returns, not
            ' one by one.
            Case 150
                MainForm.Label150.ForeColor = Colour
            Case 151
                MainForm.Label151.ForeColor = Colour
            Case 152
                MainForm.Label152.ForeColor = Colour
            Case 153
                MainForm.Label153.ForeColor = Colour
            Case 154
                MainForm.Label154.ForeColor = Colour
            Case 155
                MainForm.Label155.ForeColor = Colour
            Case 156
                MainForm.Label156.ForeColor = Colour
            Case 157
                MainForm.Label157.ForeColor = Colour
            Case 158
                MainForm.Label158.ForeColor = Colour
            Case 159
                MainForm.Label159.ForeColor = Colour
            Case 160
                MainForm.Label160.ForeColor = Colour
            Case 161
                MainForm.Label161.ForeColor = Colour
            Case 162
                MainForm.Label162.ForeColor = Colour
            Case 163
                MainForm.Label163.ForeColor = Colour
            Case 164
                MainForm.Label164.ForeColor = Colour
            Case 165
                MainForm.Label165.ForeColor = Colour
            Case 166
                MainForm.Label166.ForeColor = Colour
            Case 167
                MainForm.Label167.ForeColor = Colour
            Case 168
                MainForm.Label168.ForeColor = Colour
            Case 169
                MainForm.Label169.ForeColor = Colour
            Case 170
                MainForm.Label170.ForeColor = Colour
            Case 171
                MainForm.Label171.ForeColor = Colour
            Case 172
                MainForm.Label172.ForeColor = Colour
            Case 173
                MainForm.Label173.ForeColor = Colour
            Case 174
                MainForm.Label174.ForeColor = Colour
            Case 175
                MainForm.Label175.ForeColor = Colour
            Case 176
                MainForm.Label176.ForeColor = Colour
            Case 177
                MainForm.Label177.ForeColor = Colour
            Case 178
                MainForm.Label178.ForeColor = Colour
            Case 179
                MainForm.Label179.ForeColor = Colour
            Case 180
                MainForm.Label180.ForeColor = Colour
            Case 181
                MainForm.Label181.ForeColor = Colour
            Case 182
                MainForm.Label182.ForeColor = Colour
            Case 183
                MainForm.Label183.ForeColor = Colour
            Case 184
                MainForm.Label184.ForeColor = Colour
            Case 185
                MainForm.Label185.ForeColor = Colour
            Case 186
                MainForm.Label186.ForeColor = Colour
            Case 187
                MainForm.Label187.ForeColor = Colour
            Case 188
                MainForm.Label188.ForeColor = Colour
            Case 189
                MainForm.Label189.ForeColor = Colour
            Case 190
                MainForm.Label190.ForeColor = Colour
            Case 191
                MainForm.Label191.ForeColor = Colour
            Case 192
                MainForm.Label192.ForeColor = Colour
            Case 193
                MainForm.Label193.ForeColor = Colour
            Case 194
                MainForm.Label194.ForeColor = Colour
            Case 195
                MainForm.Label195.ForeColor = Colour
            Case 196
                MainForm.Label196.ForeColor = Colour
            Case 197
                MainForm.Label197.ForeColor = Colour
            Case 198
                MainForm.Label198.ForeColor = Colour
            Case 199
                MainForm.Label199.ForeColor = Colour
            ' Every Case constant is a distinct literal, so the order of the blocks does not
            ' change which label is chosen. If a value were listed twice, only the first matching
            ' block would run and the second would be unreachable. A copied pair of lines whose
            ' Case value was left unchanged would therefore compile without error and leave its
            ' intended label uncoloured.
            Case 200
                MainForm.Label200.ForeColor = Colour
            Case 201
                MainForm.Label201.ForeColor = Colour
            Case 202
                MainForm.Label202.ForeColor = Colour
            Case 203
                MainForm.Label203.ForeColor = Colour
            Case 204
                MainForm.Label204.ForeColor = Colour
            Case 205
                MainForm.Label205.ForeColor = Colour
            Case 206
                MainForm.Label206.ForeColor = Colour
            Case 207
                MainForm.Label207.ForeColor = Colour
            Case 208
                MainForm.Label208.ForeColor = Colour
            Case 209
                MainForm.Label209.ForeColor = Colour
            Case 210
                MainForm.Label210.ForeColor = Colour
            Case 211
                MainForm.Label211.ForeColor = Colour
            Case 212
                MainForm.Label212.ForeColor = Colour
            Case 213
                MainForm.Label213.ForeColor = Colour
            Case 214
                MainForm.Label214.ForeColor = Colour
            Case 215
                MainForm.Label215.ForeColor = Colour
            Case 216
                MainForm.Label216.ForeColor = Colour
            Case 217
                MainForm.Label217.ForeColor = Colour
            Case 218
                MainForm.Label218.ForeColor = Colour
            Case 219
                MainForm.Label219.ForeColor = Colour
            Case 220
                MainForm.Label220.ForeColor = Colour
            Case 221
                MainForm.Label221.ForeColor = Colour
            Case 222
                MainForm.Label222.ForeColor = Colour
            Case 223
                MainForm.Label223.ForeColor = Colour
            Case 224
                MainForm.Label224.ForeColor = Colour
            ' The caller supplies the label number directly; this routine does no conversion from
            ' a row, column or other position. Whatever arithmetic a caller uses, its result must
            ' land in 1 to 675 to reach a label. A computed value of 225 colours Label225, while a
            ' result of 0 or 676 from an off-by-one slip changes nothing and gives no sign that it
            ' did.
            Case 225
                MainForm.Label225.ForeColor = Colour
            Case 226
                MainForm.Label226.ForeColor = Colour
            Case 227
                MainForm.Label227.ForeColor = Colour
            Case 228
                MainForm.Label228.ForeColor = Colour
            Case 229
                MainForm.Label229.ForeColor = Colour
            Case 230
                MainForm.Label230.ForeColor = Colour
            Case 231
                MainForm.Label231.ForeColor = Colour
            Case 232
                MainForm.Label232.ForeColor = Colour
            Case 233
                MainForm.Label233.ForeColor = Colour
            Case 234
                MainForm.Label234.ForeColor = Colour
            Case 235
                MainForm.Label235.ForeColor = Colour
            Case 236
                MainForm.Label236.ForeColor = Colour
            Case 237
                MainForm.Label237.ForeColor = Colour
            Case 238
                MainForm.Label238.ForeColor = Colour
            Case 239
                MainForm.Label239.ForeColor = Colour
            Case 240
                MainForm.Label240.ForeColor = Colour
            Case 241
                MainForm.Label241.ForeColor = Colour
            Case 242
                MainForm.Label242.ForeColor = Colour
            Case 243
                MainForm.Label243.ForeColor = Colour
            Case 244
                MainForm.Label244.ForeColor = Colour
            Case 245
                MainForm.Label245.ForeColor = Colour
            Case 246
                MainForm.Label246.ForeColor = Colour
            Case 247
                MainForm.Label247.ForeColor = Colour
            Case 248
                MainForm.Label248.ForeColor = Colour
            Case 249
                MainForm.Label249.ForeColor = Colour
            Case 250
                MainForm.Label250.ForeColor = Colour
            Case 251
                MainForm.Label251.ForeColor = Colour
            Case 252
                MainForm.Label252.ForeColor = Colour
            Case 253
                MainForm.Label253.ForeColor = Colour
            Case 254
                MainForm.Label254.ForeColor = Colour
            Case 255
                MainForm.Label255.ForeColor = Colour
            ' The swapped white is Color.White itself, so it carries the known-colour identity.
            ' After ChangeTextCol(Color.FromArgb(255, 255, 255, 255), 256),
            ' Label256.ForeColor.IsKnownColor is True and its Name is "White". Any other colour
            ' passed in keeps whatever name or lack of name it had. Color.FromArgb(255, 10, 20,
            ' 30), for example, stays an unnamed colour with those channels.
            Case 256
                MainForm.Label256.ForeColor = Colour
            Case 257
                MainForm.Label257.ForeColor = Colour
            Case 258
                MainForm.Label258.ForeColor = Colour
            Case 259
                MainForm.Label259.ForeColor = Colour
            Case 260
                MainForm.Label260.ForeColor = Colour
            Case 261
                MainForm.Label261.ForeColor = Colour
            Case 262
                MainForm.Label262.ForeColor = Colour
            Case 263
                MainForm.Label263.ForeColor = Colour
            Case 264
                MainForm.Label264.ForeColor = Colour
            Case 265
                MainForm.Label265.ForeColor = Colour
            Case 266
                MainForm.Label266.ForeColor = Colour
            Case 267
                MainForm.Label267.ForeColor = Colour
            Case 268
                MainForm.Label268.ForeColor = Colour
            Case 269
                MainForm.Label269.ForeColor = Colour
            Case 270
                MainForm.Label270.ForeColor = Colour
            Case 271
                MainForm.Label271.ForeColor = Colour
            Case 272
                MainForm.Label272.ForeColor = Colour
            Case 273
                MainForm.Label273.ForeColor = Colour
            Case 274
                MainForm.Label274.ForeColor = Colour
            Case 275
                MainForm.Label275.ForeColor = Colour
            Case 276
                MainForm.Label276.ForeColor = Colour
            Case 277
                MainForm.Label277.ForeColor = Colour
            Case 278
                MainForm.Label278.ForeColor = Colour
            Case 279
                MainForm.Label279.ForeColor = Colour
            Case 280
                MainForm.Label280.ForeColor = Colour
            Case 281
                MainForm.Label281.ForeColor = Colour
            Case 282
                MainForm.Label282.ForeColor = Colour
            Case 283
                MainForm.Label283.ForeColor = Colour
            Case 284
                MainForm.Label284.ForeColor = Colour
            Case 285
                MainForm.Label285.ForeColor = Colour
            Case 286
                MainForm.Label286.ForeColor = Colour
            Case 287
                MainForm.Label287.ForeColor = Colour
            Case 288
                MainForm.Label288.ForeColor = Colour
            Case 289
                MainForm.Label289.ForeColor = Colour
            Case 290
                MainForm.Label290.ForeColor = Colour
            Case 291
                MainForm.Label291.ForeColor = Colour
            Case 292
                MainForm.Label292.ForeColor = Colour
            Case 293
                MainForm.Label293.ForeColor = Colour
            Case 294
                MainForm.Label294.ForeColor = Colour
            Case 295
                MainForm.Label295.ForeColor = Colour
            Case 296
                MainForm.Label296.ForeColor = Colour
            Case 297
                MainForm.Label297.ForeColor = Colour
            Case 298
                MainForm.Label298.ForeColor = Colour
            Case 299
                MainForm.Label299.ForeColor = Colour
            ' Only ForeColor is assigned; BackColor is neither read nor changed. If the chosen
            ' colour equals the label's BackColor, its text becomes invisible.
            ' ChangeTextCol(Color.White, 300) on a label with a white background is one such case,
            ' and nothing here checks for it.
            Case 300
                MainForm.Label300.ForeColor = Colour
            Case 301
                MainForm.Label301.ForeColor = Colour
            Case 302
                MainForm.Label302.ForeColor = Colour
            Case 303
                MainForm.Label303.ForeColor = Colour
            Case 304
                MainForm.Label304.ForeColor = Colour
            Case 305
                MainForm.Label305.ForeColor = Colour
            Case 306
                MainForm.Label306.ForeColor = Colour
            Case 307
                MainForm.Label307.ForeColor = Colour
            Case 308
                MainForm.Label308.ForeColor = Colour
            Case 309
                MainForm.Label309.ForeColor = Colour
            Case 310
                MainForm.Label310.ForeColor = Colour
            Case 311
                MainForm.Label311.ForeColor = Colour
            Case 312
                MainForm.Label312.ForeColor = Colour
            Case 313
                MainForm.Label313.ForeColor = Colour
            Case 314
                MainForm.Label314.ForeColor = Colour
            Case 315
                MainForm.Label315.ForeColor = Colour
            Case 316
                MainForm.Label316.ForeColor = Colour
            Case 317
                MainForm.Label317.ForeColor = Colour
            Case 318
                MainForm.Label318.ForeColor = Colour
            Case 319
                MainForm.Label319.ForeColor = Colour
            Case 320
                MainForm.Label320.ForeColor = Colour
            Case 321
                MainForm.Label321.ForeColor = Colour
            Case 322
                MainForm.Label322.ForeColor = Colour
            Case 323
                MainForm.Label323.ForeColor = Colour
            Case 324
                MainForm.Label324.ForeColor = Colour
            Case 325
                MainForm.Label325.ForeColor = Colour
            Case 326
                MainForm.Label326.ForeColor = Colour
            Case 327
                MainForm.Label327.ForeColor = Colour
            Case 328
                MainForm.Label328.ForeColor = Colour
            Case 329
                MainForm.Label329.ForeColor = Colour
            Case 330
                MainForm.Label330.ForeColor = Colour
            Case 331
                MainForm.Label331.ForeColor = Colour
            Case 332
                MainForm.Label332.ForeColor = Colour
            Case 333
                MainForm.Label333.ForeColor = Colour
            Case 334
                MainForm.Label334.ForeColor = Colour
            Case 335
                MainForm.Label335.ForeColor = Colour
            Case 336
                MainForm.Label336.ForeColor = Colour
            ' The label's Enabled and Visible states are not checked. A standard Label with
            ' Enabled set to False paints its text in the disabled style. In that case the new
            ' ForeColor is stored but does not show until the label is enabled again. A hidden
            ' label likewise keeps the colour and shows it the next time it becomes visible.
            Case 337
                MainForm.Label337.ForeColor = Colour
            Case 338
                MainForm.Label338.ForeColor = Colour
            Case 339
                MainForm.Label339.ForeColor = Colour
            Case 340
                MainForm.Label340.ForeColor = Colour
            Case 341
                MainForm.Label341.ForeColor = Colour
            Case 342
                MainForm.Label342.ForeColor = Colour
            Case 343
                MainForm.Label343.ForeColor = Colour
            Case 344
                MainForm.Label344.ForeColor = Colour
            Case 345
                MainForm.Label345.ForeColor = Colour
            Case 346
                MainForm.Label346.ForeColor = Colour
            Case 347
                MainForm.Label347.ForeColor = Colour
            Case 348
                MainForm.Label348.ForeColor = Colour
            Case 349
                MainForm.Label349.ForeColor = Colour
            Case 350
                MainForm.Label350.ForeColor = Colour
            Case 351
                MainForm.Label351.ForeColor = Colour
            Case 352
                MainForm.Label352.ForeColor = Colour
            Case 353
                MainForm.Label353.ForeColor = Colour
            Case 354
                MainForm.Label354.ForeColor = Colour
            Case 355
                MainForm.Label355.ForeColor = Colour
            Case 356
                MainForm.Label356.ForeColor = Colour
            Case 357
                MainForm.Label357.ForeColor = Colour
            Case 358
                MainForm.Label358.ForeColor = Colour
            Case 359
                MainForm.Label359.ForeColor = Colour
            Case 360
                MainForm.Label360.ForeColor = Colour
            Case 361
                MainForm.Label361.ForeColor = Colour
            Case 362
                MainForm.Label362.ForeColor = Colour
            Case 363
                MainForm.Label363.ForeColor = Colour
            Case 364
                MainForm.Label364.ForeColor = Colour
            Case 365
                MainForm.Label365.ForeColor = Colour
            Case 366
                MainForm.Label366.ForeColor = Colour
            Case 367
                MainForm.Label367.ForeColor = Colour
            Case 368
                MainForm.Label368.ForeColor = Colour
            Case 369
                MainForm.Label369.ForeColor = Colour
            Case 370
                MainForm.Label370.ForeColor = Colour
            Case 371
                MainForm.Label371.ForeColor = Colour
            Case 372
                MainForm.Label372.ForeColor = Colour
            Case 373
                MainForm.Label373.ForeColor = Colour
            Case 374
                MainForm.Label374.ForeColor = Colour
            Case 375
                MainForm.Label375.ForeColor = Colour
            Case 376
                MainForm.Label376.ForeColor = Colour
            Case 377
                MainForm.Label377.ForeColor = Colour
            Case 378
                MainForm.Label378.ForeColor = Colour
            Case 379
                MainForm.Label379.ForeColor = Colour
            Case 380
                MainForm.Label380.ForeColor = Colour
            Case 381
                MainForm.Label381.ForeColor = Colour
            Case 382
                MainForm.Label382.ForeColor = Colour
            Case 383
                MainForm.Label383.ForeColor = Colour
            Case 384
                MainForm.Label384.ForeColor = Colour
            Case 385
                MainForm.Label385.ForeColor = Colour
            Case 386
                MainForm.Label386.ForeColor = Colour
            Case 387
                MainForm.Label387.ForeColor = Colour
            Case 388
                MainForm.Label388.ForeColor = Colour
            Case 389
                MainForm.Label389.ForeColor = Colour
            Case 390
                MainForm.Label390.ForeColor = Colour
            Case 391
                MainForm.Label391.ForeColor = Colour
            Case 392
                MainForm.Label392.ForeColor = Colour
            Case 393
                MainForm.Label393.ForeColor = Colour
            Case 394
                MainForm.Label394.ForeColor = Colour
            Case 395
                MainForm.Label395.ForeColor = Colour
            Case 396
                MainForm.Label396.ForeColor = Colour
            Case 397
                MainForm.Label397.ForeColor = Colour
            Case 398
                MainForm.Label398.ForeColor = Colour
            Case 399
                MainForm.Label399.ForeColor = Colour
            ' The white test needs all four channels at exactly 255.
            ' ChangeTextCol(Color.FromArgb(255, 255, 255, 254), 400) fails on B, so Label400
            ' receives that near-white value unchanged. Afterwards Label400.ForeColor =
            ' Color.White is False, even though the text looks almost identical.
            Case 400
                MainForm.Label400.ForeColor = Colour
            Case 401
                MainForm.Label401.ForeColor = Colour
            Case 402
                MainForm.Label402.ForeColor = Colour
            Case 403
                MainForm.Label403.ForeColor = Colour
            Case 404
                MainForm.Label404.ForeColor = Colour
            Case 405
                MainForm.Label405.ForeColor = Colour
            Case 406
                MainForm.Label406.ForeColor = Colour
            Case 407
                MainForm.Label407.ForeColor = Colour
            Case 408
                MainForm.Label408.ForeColor = Colour
            Case 409
                MainForm.Label409.ForeColor = Colour
            Case 410
                MainForm.Label410.ForeColor = Colour
            Case 411
                MainForm.Label411.ForeColor = Colour
            Case 412
                MainForm.Label412.ForeColor = Colour
            Case 413
                MainForm.Label413.ForeColor = Colour
            Case 414
                MainForm.Label414.ForeColor = Colour
            Case 415
                MainForm.Label415.ForeColor = Colour
            Case 416
                MainForm.Label416.ForeColor = Colour
            Case 417
                MainForm.Label417.ForeColor = Colour
            Case 418
                MainForm.Label418.ForeColor = Colour
            Case 419
                MainForm.Label419.ForeColor = Colour
            Case 420
                MainForm.Label420.ForeColor = Colour
            Case 421
                MainForm.Label421.ForeColor = Colour
            Case 422
                MainForm.Label422.ForeColor = Colour
            Case 423
                MainForm.Label423.ForeColor = Colour
            Case 424
                MainForm.Label424.ForeColor = Colour
            Case 425
                MainForm.Label425.ForeColor = Colour
            Case 426
                MainForm.Label426.ForeColor = Colour
            Case 427
                MainForm.Label427.ForeColor = Colour
            Case 428
                MainForm.Label428.ForeColor = Colour
            Case 429
                MainForm.Label429.ForeColor = Colour
            Case 430
                MainForm.Label430.ForeColor = Colour
            Case 431
                MainForm.Label431.ForeColor = Colour
            Case 432
                MainForm.Label432.ForeColor = Colour
            Case 433
                MainForm.Label433.ForeColor = Colour
            Case 434
                MainForm.Label434.ForeColor = Colour
            Case 435
                MainForm.Label435.ForeColor = Colour
            Case 436
                MainForm.Label436.ForeColor = Colour
            Case 437
                MainForm.Label437.ForeColor = Colour
            Case 438
                MainForm.Label438.ForeColor = Colour
            Case 439
                MainForm.Label439.ForeColor = Colour
            Case 440
                MainForm.Label440.ForeColor = Colour
            Case 441
                MainForm.Label441.ForeColor = Colour
            Case 442
                MainForm.Label442.ForeColor = Colour
            Case 443
                MainForm.Label443.ForeColor = Colour
            Case 444
                MainForm.Label444.ForeColor = Colour
            Case 445
                MainForm.Label445.ForeColor = Colour
            Case 446
                MainForm.Label446.ForeColor = Colour
            Case 447
                MainForm.Label447.ForeColor = Colour
            Case 448
                MainForm.Label448.ForeColor = Colour
            Case 449
                MainForm.Label449.ForeColor = Colour
            ' Once this routine gives a label an explicit colour, the label stops inheriting its
            ' container's ForeColor. A later change to the container's ForeColor leaves Label450
            ' as set here. The label follows its container again only after a call with
            ' Color.Empty or another reset of its own ForeColor.
            Case 450
                MainForm.Label450.ForeColor = Colour
            Case 451
                MainForm.Label451.ForeColor = Colour
            Case 452
                MainForm.Label452.ForeColor = Colour
            Case 453
                MainForm.Label453.ForeColor = Colour
            Case 454
                MainForm.Label454.ForeColor = Colour
            Case 455
                MainForm.Label455.ForeColor = Colour
            Case 456
                MainForm.Label456.ForeColor = Colour
            Case 457
                MainForm.Label457.ForeColor = Colour
            Case 458
                MainForm.Label458.ForeColor = Colour
            Case 459
                MainForm.Label459.ForeColor = Colour
            Case 460
                MainForm.Label460.ForeColor = Colour
            Case 461
                MainForm.Label461.ForeColor = Colour
            Case 462
                MainForm.Label462.ForeColor = Colour
            Case 463
                MainForm.Label463.ForeColor = Colour
            Case 464
                MainForm.Label464.ForeColor = Colour
            Case 465
                MainForm.Label465.ForeColor = Colour
            Case 466
                MainForm.Label466.ForeColor = Colour
            Case 467
                MainForm.Label467.ForeColor = Colour
            Case 468
                MainForm.Label468.ForeColor = Colour
            Case 469
                MainForm.Label469.ForeColor = Colour
            Case 470
                MainForm.Label470.ForeColor = Colour
            Case 471
                MainForm.Label471.ForeColor = Colour
            Case 472
                MainForm.Label472.ForeColor = Colour
            Case 473
                MainForm.Label473.ForeColor = Colour
            Case 474
                MainForm.Label474.ForeColor = Colour
            Case 475
                MainForm.Label475.ForeColor = Colour
            Case 476
                MainForm.Label476.ForeColor = Colour
            Case 477
                MainForm.Label477.ForeColor = Colour
            Case 478
                MainForm.Label478.ForeColor = Colour
            Case 479
                MainForm.Label479.ForeColor = Colour
            Case 480
                MainForm.Label480.ForeColor = Colour
            Case 481
                MainForm.Label481.ForeColor = Colour
            Case 482
                MainForm.Label482.ForeColor = Colour
            Case 483
                MainForm.Label483.ForeColor = Colour
            Case 484
                MainForm.Label484.ForeColor = Colour
            Case 485
                MainForm.Label485.ForeColor = Colour
            Case 486
                MainForm.Label486.ForeColor = Colour
            Case 487
                MainForm.Label487.ForeColor = Colour
            Case 488
                MainForm.Label488.ForeColor = Colour
            Case 489
                MainForm.Label489.ForeColor = Colour
            Case 490
                MainForm.Label490.ForeColor = Colour
            Case 491
                MainForm.Label491.ForeColor = Colour
            Case 492
                MainForm.Label492.ForeColor = Colour
            Case 493
                MainForm.Label493.ForeColor = Colour
            Case 494
                MainForm.Label494.ForeColor = Colour
            Case 495
                MainForm.Label495.ForeColor = Colour
            Case 496
                MainForm.Label496.ForeColor = Colour
            Case 497
                MainForm.Label497.ForeColor = Colour
            Case 498
                MainForm.Label498.ForeColor = Colour
            Case 499
                MainForm.Label499.ForeColor = Colour
            ' The Sub has no return value and there is no Case Else, so a caller cannot tell from
            ' the call whether a label changed. Code that needs to know must check that Number
            ' lies between 1 and 675 before calling. ChangeTextCol(Color.Red, 500) reaches this
            ' block and returns normally, and ChangeTextCol(Color.Red, -500) returns in exactly
            ' the same way.
            Case 500
                MainForm.Label500.ForeColor = Colour
            Case 501
                MainForm.Label501.ForeColor = Colour
            Case 502
                MainForm.Label502.ForeColor = Colour
            Case 503
                MainForm.Label503.ForeColor = Colour
            Case 504
                MainForm.Label504.ForeColor = Colour
            Case 505
                MainForm.Label505.ForeColor = Colour
            Case 506
                MainForm.Label506.ForeColor = Colour
            Case 507
                MainForm.Label507.ForeColor = Colour
            Case 508
                MainForm.Label508.ForeColor = Colour
            Case 509
                MainForm.Label509.ForeColor = Colour
            Case 510
                MainForm.Label510.ForeColor = Colour
            Case 511
                MainForm.Label511.ForeColor = Colour
            ' Number is an Integer compared with Integer constants, so each Case is an exact
            ' whole-number match with no range or rounding. 512 selects only Label512, and 511 and
            ' 513 select their own blocks above and below it.
            Case 512
                MainForm.Label512.ForeColor = Colour
            Case 513
                MainForm.Label513.ForeColor = Colour
            Case 514
                MainForm.Label514.ForeColor = Colour
            Case 515
                MainForm.Label515.ForeColor = Colour
            Case 516
                MainForm.Label516.ForeColor = Colour
            Case 517
                MainForm.Label517.ForeColor = Colour
            Case 518
                MainForm.Label518.ForeColor = Colour
            Case 519
                MainForm.Label519.ForeColor = Colour
            Case 520
                MainForm.Label520.ForeColor = Colour
            Case 521
                MainForm.Label521.ForeColor = Colour
            Case 522
                MainForm.Label522.ForeColor = Colour
            Case 523
                MainForm.Label523.ForeColor = Colour
            Case 524
                MainForm.Label524.ForeColor = Colour
            Case 525
                MainForm.Label525.ForeColor = Colour
            Case 526
                MainForm.Label526.ForeColor = Colour
            Case 527
                MainForm.Label527.ForeColor = Colour
            Case 528
                MainForm.Label528.ForeColor = Colour
            Case 529
                MainForm.Label529.ForeColor = Colour
            Case 530
                MainForm.Label530.ForeColor = Colour
            Case 531
                MainForm.Label531.ForeColor = Colour
            Case 532
                MainForm.Label532.ForeColor = Colour
            Case 533
                MainForm.Label533.ForeColor = Colour
            Case 534
                MainForm.Label534.ForeColor = Colour
            Case 535
                MainForm.Label535.ForeColor = Colour
            Case 536
                MainForm.Label536.ForeColor = Colour
            Case 537
                MainForm.Label537.ForeColor = Colour
            Case 538
                MainForm.Label538.ForeColor = Colour
            Case 539
                MainForm.Label539.ForeColor = Colour
            Case 540
                MainForm.Label540.ForeColor = Colour
            Case 541
                MainForm.Label541.ForeColor = Colour
            Case 542
                MainForm.Label542.ForeColor = Colour
            Case 543
                MainForm.Label543.ForeColor = Colour
            Case 544
                MainForm.Label544.ForeColor = Colour
            Case 545
                MainForm.Label545.ForeColor = Colour
            Case 546
                MainForm.Label546.ForeColor = Colour
            Case 547
                MainForm.Label547.ForeColor = Colour
            Case 548
                MainForm.Label548.ForeColor = Colour
            Case 549
                MainForm.Label549.ForeColor = Colour
            ' Any handlers attached to a label's ForeColorChanged event run synchronously inside
            ' this assignment, before ChangeTextCol returns. This happens only when the value
            ' actually changes under Color equality. Sending Label550 the colour it already holds
            ' raises no event.
            Case 550
                MainForm.Label550.ForeColor = Colour
            Case 551
                MainForm.Label551.ForeColor = Colour
            Case 552
                MainForm.Label552.ForeColor = Colour
            Case 553
                MainForm.Label553.ForeColor = Colour
            Case 554
                MainForm.Label554.ForeColor = Colour
            Case 555
                MainForm.Label555.ForeColor = Colour
            Case 556
                MainForm.Label556.ForeColor = Colour
            Case 557
                MainForm.Label557.ForeColor = Colour
            Case 558
                MainForm.Label558.ForeColor = Colour
            Case 559
                MainForm.Label559.ForeColor = Colour
            Case 560
                MainForm.Label560.ForeColor = Colour
            Case 561
                MainForm.Label561.ForeColor = Colour
            Case 562
                MainForm.Label562.ForeColor = Colour
            Case 563
                MainForm.Label563.ForeColor = Colour
            Case 564
                MainForm.Label564.ForeColor = Colour
            Case 565
                MainForm.Label565.ForeColor = Colour
            Case 566
                MainForm.Label566.ForeColor = Colour
            Case 567
                MainForm.Label567.ForeColor = Colour
            Case 568
                MainForm.Label568.ForeColor = Colour
            Case 569
                MainForm.Label569.ForeColor = Colour
            Case 570
                MainForm.Label570.ForeColor = Colour
            Case 571
                MainForm.Label571.ForeColor = Colour
            Case 572
                MainForm.Label572.ForeColor = Colour
            Case 573
                MainForm.Label573.ForeColor = Colour
            Case 574
                MainForm.Label574.ForeColor = Colour
            Case 575
                MainForm.Label575.ForeColor = Colour
            Case 576
                MainForm.Label576.ForeColor = Colour
            Case 577
                MainForm.Label577.ForeColor = Colour
            Case 578
                MainForm.Label578.ForeColor = Colour
            Case 579
                MainForm.Label579.ForeColor = Colour
            Case 580
                MainForm.Label580.ForeColor = Colour
            Case 581
                MainForm.Label581.ForeColor = Colour
            Case 582
                MainForm.Label582.ForeColor = Colour
            Case 583
                MainForm.Label583.ForeColor = Colour
            Case 584
                MainForm.Label584.ForeColor = Colour
            Case 585
                MainForm.Label585.ForeColor = Colour
            Case 586
                MainForm.Label586.ForeColor = Colour
            Case 587
                MainForm.Label587.ForeColor = Colour
            Case 588
                MainForm.Label588.ForeColor = Colour
            Case 589
                MainForm.Label589.ForeColor = Colour
            Case 590
                MainForm.Label590.ForeColor = Colour
            Case 591
                MainForm.Label591.ForeColor = Colour
            Case 592
                MainForm.Label592.ForeColor = Colour
            Case 593
                MainForm.Label593.ForeColor = Colour
            Case 594
                MainForm.Label594.ForeColor = Colour
            Case 595
                MainForm.Label595.ForeColor = Colour
            Case 596
                MainForm.Label596.ForeColor = Colour
            Case 597
                MainForm.Label597.ForeColor = Colour
            Case 598
                MainForm.Label598.ForeColor = Colour
            Case 599
                MainForm.Label599.ForeColor = Colour
            ' Full trace of ChangeTextCol(Color.FromArgb(255, 255, 255, 255), 600). All four
            ' channels are 255, so Colour becomes Color.White. None of the constants 1 to 599
            ' equals 600, and this one does, so Label600.ForeColor is set to Color.White. The
            ' Select then ends and the Sub returns, leaving labels 1 to 599 and 601 to 675 as they
            ' were.
            Case 600
                MainForm.Label600.ForeColor = Colour
            Case 601
                MainForm.Label601.ForeColor = Colour
            Case 602
                MainForm.Label602.ForeColor = Colour
            Case 603
                MainForm.Label603.ForeColor = Colour
            Case 604
                MainForm.Label604.ForeColor = Colour
            Case 605
                MainForm.Label605.ForeColor = Colour
            Case 606
                MainForm.Label606.ForeColor = Colour
            Case 607
                MainForm.Label607.ForeColor = Colour
            Case 608
                MainForm.Label608.ForeColor = Colour
            Case 609
                MainForm.Label609.ForeColor = Colour
            Case 610
                MainForm.Label610.ForeColor = Colour
            Case 611
                MainForm.Label611.ForeColor = Colour
            Case 612
                MainForm.Label612.ForeColor = Colour
            Case 613
                MainForm.Label613.ForeColor = Colour
            Case 614
                MainForm.Label614.ForeColor = Colour
            Case 615
                MainForm.Label615.ForeColor = Colour
            Case 616
                MainForm.Label616.ForeColor = Colour
            Case 617
                MainForm.Label617.ForeColor = Colour
            Case 618
                MainForm.Label618.ForeColor = Colour
            Case 619
                MainForm.Label619.ForeColor = Colour
            Case 620
                MainForm.Label620.ForeColor = Colour
            Case 621
                MainForm.Label621.ForeColor = Colour
            Case 622
                MainForm.Label622.ForeColor = Colour
            Case 623
                MainForm.Label623.ForeColor = Colour
            Case 624
                MainForm.Label624.ForeColor = Colour
            ' Each call changes one label and repeats the white test. Colouring labels 601 to 625
            ' therefore takes 25 calls, each choosing its block independently. Nothing is shared
            ' between calls, so they can be made in any order with the same final result, provided
            ' no two calls target the same number with different colours.
            Case 625
                MainForm.Label625.ForeColor = Colour
            Case 626
                MainForm.Label626.ForeColor = Colour
            Case 627
                MainForm.Label627.ForeColor = Colour
            Case 628
                MainForm.Label628.ForeColor = Colour
            Case 629
                MainForm.Label629.ForeColor = Colour
            Case 630
                MainForm.Label630.ForeColor = Colour
            Case 631
                MainForm.Label631.ForeColor = Colour
            Case 632
                MainForm.Label632.ForeColor = Colour
            Case 633
                MainForm.Label633.ForeColor = Colour
            Case 634
                MainForm.Label634.ForeColor = Colour
            Case 635
                MainForm.Label635.ForeColor = Colour
            Case 636
                MainForm.Label636.ForeColor = Colour
            Case 637
                MainForm.Label637.ForeColor = Colour
            Case 638
                MainForm.Label638.ForeColor = Colour
            Case 639
                MainForm.Label639.ForeColor = Colour
            Case 640
                MainForm.Label640.ForeColor = Colour
            Case 641
                MainForm.Label641.ForeColor = Colour
            Case 642
                MainForm.Label642.ForeColor = Colour
            Case 643
                MainForm.Label643.ForeColor = Colour
            Case 644
                MainForm.Label644.ForeColor = Colour
            Case 645
                MainForm.Label645.ForeColor = Colour
            Case 646
                MainForm.Label646.ForeColor = Colour
            Case 647
                MainForm.Label647.ForeColor = Colour
            Case 648
                MainForm.Label648.ForeColor = Colour
            Case 649
                MainForm.Label649.ForeColor = Colour
            ' The colour chosen for one number never affects another label.
            ' ChangeTextCol(Color.Red, 650) followed by ChangeTextCol(Color.Blue, 651) leaves
            ' Label650 red and Label651 blue, whatever order the two calls come in.
            Case 650
                MainForm.Label650.ForeColor = Colour
            Case 651
                MainForm.Label651.ForeColor = Colour
            Case 652
                MainForm.Label652.ForeColor = Colour
            Case 653
                MainForm.Label653.ForeColor = Colour
            Case 654
                MainForm.Label654.ForeColor = Colour
            Case 655
                MainForm.Label655.ForeColor = Colour
            Case 656
                MainForm.Label656.ForeColor = Colour
            Case 657
                MainForm.Label657.ForeColor = Colour
            Case 658
                MainForm.Label658.ForeColor = Colour
            Case 659
                MainForm.Label659.ForeColor = Colour
            Case 660
                MainForm.Label660.ForeColor = Colour
            Case 661
                MainForm.Label661.ForeColor = Colour
            Case 662
                MainForm.Label662.ForeColor = Colour
            Case 663
                MainForm.Label663.ForeColor = Colour
            Case 664
                MainForm.Label664.ForeColor = Colour
            Case 665
                MainForm.Label665.ForeColor = Colour
            Case 666
                MainForm.Label666.ForeColor = Colour
            Case 667
                MainForm.Label667.ForeColor = Colour
            Case 668
                MainForm.Label668.ForeColor = Colour
            Case 669
                MainForm.Label669.ForeColor = Colour
            Case 670
                MainForm.Label670.ForeColor = Colour
            Case 671
                MainForm.Label671.ForeColor = Colour
            Case 672
                MainForm.Label672.ForeColor = Colour
            Case 673
                MainForm.Label673.ForeColor = Colour
            ' Trace of ChangeTextCol(Color.Red, 674). Color.Red has A = 255 and R = 255 but G = 0
            ' and B = 0, so the white test fails and Colour stays Color.Red. Number 674 matches
            ' here, and Label674.ForeColor becomes Color.Red. Label674.ForeColor = Color.Red then
            ' tests True, because the known-colour identity travels with the value.
            Case 674
                MainForm.Label674.ForeColor = Colour
            ' 675 is the highest number handled; raising the range means adding Case lines after
            ' this one.
            Case 675
                ' ChangeTextCol(Color.FromArgb(255, 255, 255, 255), 675) swaps the colour to
                ' Color.White. None of the 674 earlier constants equals 675, so this block runs
                ' and Label675.ForeColor becomes Color.White. This is the last assignment
                ' reachable in the routine; any Number above 675 leaves the Select without
                ' executing a statement.
                MainForm.Label675.ForeColor = Colour
        End Select
    End Sub
End Module
