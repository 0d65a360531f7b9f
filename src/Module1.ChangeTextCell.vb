Partial Module Module1


#Region "Game Board"

    ''' <summary>
    ''' Writes Carattere into the Text of the board label whose name ends in Number. For example,
    ''' Number 42 sets MainForm.Label42.Text and leaves every other cell as it was. The string is
    ''' assigned as given, with no check on its length. An empty string clears the cell, a longer
    ''' string is shown whole, and the old text is replaced, not added to. The method sets a Windows
    ''' Forms control property directly and does no Invoke. It must run on the thread that owns
    ''' MainForm's controls, because Windows Forms can raise InvalidOperationException when a
    ''' control is changed from another thread.
    ''' </summary>
    Public Sub ChangeTextCell(ByVal Carattere As String, ByVal Number As Integer)

        ' Each Number value appears in exactly one Case, so a call writes at most one label, and
        ' the order of the Case lines does not change the result. If a value were listed twice,
        ' Visual Basic would run only the first matching Case, and the later one would never run.
        Select Case Number
            ' The only link between a number and a cell is the numeric suffix in the label's name.
            ' No row or column arithmetic is done here. Where a number lands in the grid follows
            ' from where each label is placed on the form. Moving or renaming labels changes which
            ' cell a number writes to without any change to this method.
            Case 1
                MainForm.Label1.Text = Carattere
            Case 2
                MainForm.Label2.Text = Carattere
            Case 3
                MainForm.Label3.Text = Carattere
            Case 4
                MainForm.Label4.Text = Carattere
            Case 5
                MainForm.Label5.Text = Carattere
            Case 6
                MainForm.Label6.Text = Carattere
            Case 7
                MainForm.Label7.Text = Carattere
            Case 8
                MainForm.Label8.Text = Carattere
            Case 9
                MainForm.Label9.Text = Carattere
            Case 10
                ' Number is declared As Integer, so a caller holding a Double has to convert it
                ' first. Where the project lets Visual Basic narrow implicitly, the value is
                ' rounded to the nearest whole number, with ties going to the even one. So 10.4
                ' and 10.5 both arrive as 10 and write Label10, while 11.5 arrives as 12 and
                ' writes Label12.
                MainForm.Label10.Text = Carattere
            Case 11
                MainForm.Label11.Text = Carattere
            Case 12
                MainForm.Label12.Text = Carattere
            Case 13
                MainForm.Label13.Text = Carattere
            Case 14
                MainForm.Label14.Text = Carattere
            Case 15
                MainForm.Label15.Text = Carattere
            Case 16
                MainForm.Label16.Text = Carattere
            Case 17
                MainForm.Label17.Text = Carattere
            Case 18
                MainForm.Label18.Text = Carattere
            Case 19
                MainForm.Label19.Text = Carattere
            Case 20
                MainForm.Label20.Text = Carattere
            Case 21
                MainForm.Label21.Text = Carattere
            Case 22
                MainForm.Label22.Text = Carattere
            Case 23
                MainForm.Label23.Text = Carattere
            Case 24
                MainForm.Label24.Text = Carattere
            Case 25
                MainForm.Label25.Text = Carattere
            Case 26
                MainForm.Label26.Text = Carattere
            Case 27
                MainForm.Label27.Text = Carattere
            Case 28
                MainForm.Label28.Text = Carattere
            Case 29
                MainForm.Label29.Text = Carattere
            Case 30
                MainForm.Label30.Text = Carattere
            Case 31
                MainForm.Label31.Text = Carattere
            Case 32
                MainForm.Label32.Text = Carattere
            Case 33
                MainForm.Label33.Text = Carattere
            Case 34
                MainForm.Label34.Text = Carattere
            Case 35
                MainForm.Label35.Text = Carattere
            Case 36
                MainForm.Label36.Text = Carattere
            Case 37
                MainForm.Label37.Text = Carattere
            ' Setting Text on a Windows Forms control raises that control's TextChanged event when
            ' the new text differs from the old one. Any handler attached to the label runs inside
            ' this assignment, before ChangeTextCell returns. For example, writing X to cell 38
            ' twice in a row raises the event only for the first write. If such a handler throws,
            ' the exception leaves this method at once and reaches the caller of ChangeTextCell.
            Case 38
                ' Passing Nothing as Carattere does not leave the label holding a null, because
                ' the Windows Forms Text setter stores an empty string instead.
                ' ChangeTextCell(Nothing, 38) and ChangeTextCell("", 38) therefore give Label38
                ' the same visible result and the same Text value when read back.
                MainForm.Label38.Text = Carattere
            Case 39
                MainForm.Label39.Text = Carattere
            Case 40
                MainForm.Label40.Text = Carattere
            Case 41
                MainForm.Label41.Text = Carattere
            Case 42
                MainForm.Label42.Text = Carattere
            Case 43
                MainForm.Label43.Text = Carattere
            Case 44
                MainForm.Label44.Text = Carattere
            Case 45
                MainForm.Label45.Text = Carattere
            Case 46
                MainForm.Label46.Text = Carattere
            Case 47
                MainForm.Label47.Text = Carattere
            Case 48
                MainForm.Label48.Text = Carattere
            Case 49
                MainForm.Label49.Text = Carattere
            Case 50
                MainForm.Label50.Text = Carattere
            Case 51
                MainForm.Label51.Text = Carattere
            Case 52
                MainForm.Label52.Text = Carattere
            Case 53
                MainForm.Label53.Text = Carattere
            Case 54
                MainForm.Label54.Text = Carattere
            Case 55
                MainForm.Label55.Text = Carattere
            Case 56
                MainForm.Label56.Text = Carattere
            Case 57
                MainForm.Label57.Text = Carattere
            Case 58
                MainForm.Label58.Text = Carattere
            Case 59
                MainForm.Label59.Text = Carattere
            Case 60
                MainForm.Label60.Text = Carattere
            Case 61
                MainForm.Label61.Text = Carattere
            Case 62
                MainForm.Label62.Text = Carattere
            Case 63
                MainForm.Label63.Text = Carattere
            Case 64
                MainForm.Label64.Text = Carattere
            Case 65
                MainForm.Label65.Text = Carattere
            Case 66
                MainForm.Label66.Text = Carattere
            Case 67
                MainForm.Label67.Text = Carattere
            ' Unless UseMnemonic has been turned off for a label, Windows Forms treats an
            ' ampersand in its Text as an access-key marker. So Carattere "A&B" is displayed as
            ' AB, with the B marked as the access key, and "&&" is needed to show a single
            ' ampersand. Characters other than the ampersand are displayed as written.
            Case 68
                MainForm.Label68.Text = Carattere
            Case 69
                MainForm.Label69.Text = Carattere
            Case 70
                MainForm.Label70.Text = Carattere
            Case 71
                MainForm.Label71.Text = Carattere
            Case 72
                MainForm.Label72.Text = Carattere
            Case 73
                MainForm.Label73.Text = Carattere
            Case 74
                MainForm.Label74.Text = Carattere
            Case 75
                MainForm.Label75.Text = Carattere
            Case 76
                MainForm.Label76.Text = Carattere
            Case 77
                MainForm.Label77.Text = Carattere
            Case 78
                MainForm.Label78.Text = Carattere
            Case 79
                MainForm.Label79.Text = Carattere
            Case 80
                MainForm.Label80.Text = Carattere
            Case 81
                MainForm.Label81.Text = Carattere
            Case 82
                MainForm.Label82.Text = Carattere
            Case 83
                MainForm.Label83.Text = Carattere
            Case 84
                MainForm.Label84.Text = Carattere
            Case 85
                MainForm.Label85.Text = Carattere
            Case 86
                MainForm.Label86.Text = Carattere
            Case 87
                MainForm.Label87.Text = Carattere
            Case 88
                MainForm.Label88.Text = Carattere
            Case 89
                MainForm.Label89.Text = Carattere
            Case 90
                MainForm.Label90.Text = Carattere
            Case 91
                MainForm.Label91.Text = Carattere
            Case 92
                MainForm.Label92.Text = Carattere
            Case 93
                MainForm.Label93.Text = Carattere
            Case 94
                MainForm.Label94.Text = Carattere
            Case 95
                MainForm.Label95.Text = Carattere
            Case 96
                MainForm.Label96.Text = Carattere
            Case 97
                MainForm.Label97.Text = Carattere
            Case 98
                MainForm.Label98.Text = Carattere
            Case 99
                MainForm.Label99.Text = Carattere
            ' This is where the suffixes reach three digits. Because every label is named in full
            ' on its own line, 100 can only write Label100 and never Label10 or Label1.
            Case 100
                ' The new text is not drawn during this assignment. The label is marked for
                ' repainting, and it is drawn the next time the form handles its paint messages. A
                ' caller that writes many cells in one long loop on the UI thread, without letting
                ' the message loop run, may see the board change only after that loop ends.
                MainForm.Label100.Text = Carattere
            Case 101
                MainForm.Label101.Text = Carattere
            Case 102
                MainForm.Label102.Text = Carattere
            Case 103
                MainForm.Label103.Text = Carattere
            Case 104
                MainForm.Label104.Text = Carattere
            Case 105
                MainForm.Label105.Text = Carattere
            Case 106
                MainForm.Label106.Text = Carattere
            Case 107
                MainForm.Label107.Text = Carattere
            Case 108
                MainForm.Label108.Text = Carattere
            Case 109
                MainForm.Label109.Text = Carattere
            Case 110
                MainForm.Label110.Text = Carattere
            Case 111
                MainForm.Label111.Text = Carattere
            Case 112
                MainForm.Label112.Text = Carattere
            Case 113
                MainForm.Label113.Text = Carattere
            Case 114
                MainForm.Label114.Text = Carattere
            Case 115
                MainForm.Label115.Text = Carattere
            Case 116
                MainForm.Label116.Text = Carattere
            Case 117
                MainForm.Label117.Text = Carattere
            Case 118
                MainForm.Label118.Text = Carattere
            Case 119
                MainForm.Label119.Text = Carattere
            Case 120
                MainForm.Label120.Text = Carattere
            Case 121
                MainForm.Label121.Text = Carattere
            Case 122
                MainForm.Label122.Text = Carattere
            Case 123
                MainForm.Label123.Text = Carattere
            Case 124
                MainForm.Label124.Text = Carattere
            Case 125
                MainForm.Label125.Text = Carattere
            Case 126
                MainForm.Label126.Text = Carattere
            Case 127
                MainForm.Label127.Text = Carattere
            Case 128
                MainForm.Label128.Text = Carattere
            Case 129
                MainForm.Label129.Text = Carattere
            Case 130
                MainForm.Label130.Text = Carattere
            Case 131
                MainForm.Label131.Text = Carattere
            Case 132
                MainForm.Label132.Text = Carattere
            Case 133
                MainForm.Label133.Text = Carattere
            Case 134
                MainForm.Label134.Text = Carattere
            Case 135
                MainForm.Label135.Text = Carattere
            Case 136
                MainForm.Label136.Text = Carattere
            Case 137
                MainForm.Label137.Text = Carattere
            ' Only Text is assigned here. How a long Carattere looks depends on the label's own
            ' settings on the form. With AutoSize on, Windows Forms resizes the label to fit the
            ' new text, so a longer string can make the cell grow over its neighbours. With
            ' AutoSize off, the label keeps its size, and text that does not fit is wrapped or cut
            ' off at the label's edge.
            Case 138
                MainForm.Label138.Text = Carattere
            Case 139
                MainForm.Label139.Text = Carattere
            Case 140
                MainForm.Label140.Text = Carattere
            Case 141
                MainForm.Label141.Text = Carattere
            Case 142
                MainForm.Label142.Text = Carattere
            Case 143
                MainForm.Label143.Text = Carattere
            Case 144
                MainForm.Label144.Text = Carattere
            Case 145
                MainForm.Label145.Text = Carattere
            Case 146
                MainForm.Label146.Text = Carattere
            Case 147
                MainForm.Label147.Text = Carattere
            Case 148
                MainForm.Label148.Text = Carattere
            Case 149
                MainForm.Label149.Text = Carattere
            Case 150
                MainForm.Label150.Text = Carattere
            Case 151
                MainForm.Label151.Text = Carattere
            Case 152
                MainForm.Label152.Text = Carattere
            Case 153
                MainForm.Label153.Text = Carattere
            Case 154
                MainForm.Label154.Text = Carattere
            Case 155
                MainForm.Label155.Text = Carattere
            Case 156
                MainForm.Label156.Text = Carattere
            Case 157
                MainForm.Label157.Text = Carattere
            Case 158
                MainForm.Label158.Text = Carattere
            Case 159
                MainForm.Label159.Text = Carattere
            Case 160
                MainForm.Label160.Text = Carattere
            Case 161
                MainForm.Label161.Text = Carattere
            Case 162
                MainForm.Label162.Text = Carattere
            Case 163
                MainForm.Label163.Text = Carattere
            Case 164
                MainForm.Label164.Text = Carattere
            Case 165
                MainForm.Label165.Text = Carattere
            Case 166
                MainForm.Label166.Text = Carattere
            Case 167
                MainForm.Label167.Text = Carattere
            Case 168
                MainForm.Label168.Text = Carattere
            Case 169
                MainForm.Label169.Text = Carattere
            Case 170
                MainForm.Label170.Text = Carattere
            Case 171
                MainForm.Label171.Text = Carattere
            Case 172
                MainForm.Label172.Text = Carattere
            Case 173
                MainForm.Label173.Text = Carattere
            Case 174
                MainForm.Label174.Text = Carattere
            Case 175
                MainForm.Label175.Text = Carattere
            Case 176
                MainForm.Label176.Text = Carattere
            Case 177
                MainForm.Label177.Text = Carattere
            Case 178
                MainForm.Label178.Text = Carattere
            Case 179
                MainForm.Label179.Text = Carattere
            Case 180
                MainForm.Label180.Text = Carattere
            Case 181
                MainForm.Label181.Text = Carattere
            Case 182
                MainForm.Label182.Text = Carattere
            Case 183
                MainForm.Label183.Text = Carattere
            Case 184
                MainForm.Label184.Text = Carattere
            Case 185
                MainForm.Label185.Text = Carattere
            Case 186
                MainForm.Label186.Text = Carattere
            Case 187
                MainForm.Label187.Text = Carattere
            Case 188
                MainForm.Label188.Text = Carattere
            Case 189
                MainForm.Label189.Text = Carattere
            ' MainForm is read only on the Case line that matches. If MainForm is Nothing when
            ' such a line runs, the member access raises a NullReferenceException and no cell
            ' changes. A Number outside 1 to 675 never reaches any MainForm reference, so that
            ' call returns quietly even when MainForm is Nothing.
            Case 190
                MainForm.Label190.Text = Carattere
            Case 191
                MainForm.Label191.Text = Carattere
            Case 192
                MainForm.Label192.Text = Carattere
            Case 193
                MainForm.Label193.Text = Carattere
            Case 194
                MainForm.Label194.Text = Carattere
            Case 195
                MainForm.Label195.Text = Carattere
            Case 196
                MainForm.Label196.Text = Carattere
            Case 197
                MainForm.Label197.Text = Carattere
            Case 198
                MainForm.Label198.Text = Carattere
            Case 199
                MainForm.Label199.Text = Carattere
            Case 200
                MainForm.Label200.Text = Carattere
            Case 201
                MainForm.Label201.Text = Carattere
            Case 202
                MainForm.Label202.Text = Carattere
            Case 203
                MainForm.Label203.Text = Carattere
            Case 204
                MainForm.Label204.Text = Carattere
            Case 205
                MainForm.Label205.Text = Carattere
            Case 206
                MainForm.Label206.Text = Carattere
            Case 207
                MainForm.Label207.Text = Carattere
            Case 208
                MainForm.Label208.Text = Carattere
            Case 209
                MainForm.Label209.Text = Carattere
            Case 210
                MainForm.Label210.Text = Carattere
            Case 211
                MainForm.Label211.Text = Carattere
            Case 212
                MainForm.Label212.Text = Carattere
            Case 213
                MainForm.Label213.Text = Carattere
            Case 214
                MainForm.Label214.Text = Carattere
            Case 215
                MainForm.Label215.Text = Carattere
            Case 216
                MainForm.Label216.Text = Carattere
            Case 217
                MainForm.Label217.Text = Carattere
            Case 218
                MainForm.Label218.Text = Carattere
            Case 219
                MainForm.Label219.Text = Carattere
            Case 220
                MainForm.Label220.Text = Carattere
            Case 221
                MainForm.Label221.Text = Carattere
            Case 222
                MainForm.Label222.Text = Carattere
            ' Every integer from 1 to 675 has its own Case, with no gaps in the range. A loop such
            ' as For i = 1 To 675 calling ChangeTextCell("", i) therefore reaches each of the 675
            ' labels exactly once. A loop that starts at 0 or runs to 676 spends one call at that
            ' end that changes nothing.
            Case 223
                MainForm.Label223.Text = Carattere
            Case 224
                MainForm.Label224.Text = Carattere
            Case 225
                MainForm.Label225.Text = Carattere
            Case 226
                MainForm.Label226.Text = Carattere
            Case 227
                MainForm.Label227.Text = Carattere
            Case 228
                MainForm.Label228.Text = Carattere
            Case 229
                MainForm.Label229.Text = Carattere
            Case 230
                MainForm.Label230.Text = Carattere
            Case 231
                MainForm.Label231.Text = Carattere
            Case 232
                MainForm.Label232.Text = Carattere
            Case 233
                MainForm.Label233.Text = Carattere
            Case 234
                MainForm.Label234.Text = Carattere
            Case 235
                MainForm.Label235.Text = Carattere
            Case 236
                MainForm.Label236.Text = Carattere
            Case 237
                MainForm.Label237.Text = Carattere
            Case 238
                MainForm.Label238.Text = Carattere
            Case 239
                MainForm.Label239.Text = Carattere
            Case 240
                MainForm.Label240.Text = Carattere
            Case 241
                MainForm.Label241.Text = Carattere
            Case 242
                MainForm.Label242.Text = Carattere
            Case 243
                MainForm.Label243.Text = Carattere
            Case 244
                MainForm.Label244.Text = Carattere
            Case 245
                MainForm.Label245.Text = Carattere
            Case 246
                MainForm.Label246.Text = Carattere
            Case 247
                MainForm.Label247.Text = Carattere
            Case 248
                MainForm.Label248.Text = Carattere
            Case 249
                MainForm.Label249.Text = Carattere
            Case 250
                MainForm.Label250.Text = Carattere
            Case 251
                MainForm.Label251.Text = Carattere
            Case 252
                MainForm.Label252.Text = Carattere
            Case 253
                MainForm.Label253.Text = Carattere
            Case 254
                MainForm.Label254.Text = Carattere
            Case 255
                MainForm.Label255.Text = Carattere
            ' If a TextChanged handler on one label calls ChangeTextCell again, the inner call
            ' runs to completion inside the outer assignment. For example, a handler on Label256
            ' that writes cell 257 makes Label257 change before the call that wrote Label256
            ' returns. The order in which cells change then follows the order of those nested
            ' calls, not the order of the outer calls.
            Case 256
                MainForm.Label256.Text = Carattere
            Case 257
                MainForm.Label257.Text = Carattere
            Case 258
                MainForm.Label258.Text = Carattere
            Case 259
                MainForm.Label259.Text = Carattere
            Case 260
                MainForm.Label260.Text = Carattere
            Case 261
                MainForm.Label261.Text = Carattere
            Case 262
                MainForm.Label262.Text = Carattere
            Case 263
                MainForm.Label263.Text = Carattere
            Case 264
                MainForm.Label264.Text = Carattere
            Case 265
                MainForm.Label265.Text = Carattere
            Case 266
                MainForm.Label266.Text = Carattere
            Case 267
                MainForm.Label267.Text = Carattere
            Case 268
                MainForm.Label268.Text = Carattere
            Case 269
                MainForm.Label269.Text = Carattere
            Case 270
                MainForm.Label270.Text = Carattere
            Case 271
                MainForm.Label271.Text = Carattere
            Case 272
                MainForm.Label272.Text = Carattere
            Case 273
                MainForm.Label273.Text = Carattere
            Case 274
                MainForm.Label274.Text = Carattere
            Case 275
                MainForm.Label275.Text = Carattere
            Case 276
                MainForm.Label276.Text = Carattere
            Case 277
                MainForm.Label277.Text = Carattere
            Case 278
                MainForm.Label278.Text = Carattere
            Case 279
                MainForm.Label279.Text = Carattere
            Case 280
                MainForm.Label280.Text = Carattere
            Case 281
                MainForm.Label281.Text = Carattere
            Case 282
                MainForm.Label282.Text = Carattere
            Case 283
                MainForm.Label283.Text = Carattere
            Case 284
                MainForm.Label284.Text = Carattere
            Case 285
                MainForm.Label285.Text = Carattere
            Case 286
                MainForm.Label286.Text = Carattere
            Case 287
                MainForm.Label287.Text = Carattere
            Case 288
                MainForm.Label288.Text = Carattere
            Case 289
                MainForm.Label289.Text = Carattere
            Case 290
                MainForm.Label290.Text = Carattere
            Case 291
                MainForm.Label291.Text = Carattere
            Case 292
                MainForm.Label292.Text = Carattere
            Case 293
                MainForm.Label293.Text = Carattere
            Case 294
                MainForm.Label294.Text = Carattere
            Case 295
                MainForm.Label295.Text = Carattere
            Case 296
                MainForm.Label296.Text = Carattere
            Case 297
                MainForm.Label297.Text = Carattere
            Case 298
                MainForm.Label298.Text = Carattere
            Case 299
                MainForm.Label299.Text = Carattere
            ' Carattere is a String, and Visual Basic widens a Char to String without an explicit
            ' conversion. So ChangeTextCell("X"c, 300) is accepted and writes X into Label300. A
            ' number meant as text, such as 7, should be turned into a string, for example with
            ' CStr(7), before it is passed.
            Case 300
                MainForm.Label300.Text = Carattere
            Case 301
                MainForm.Label301.Text = Carattere
            Case 302
                MainForm.Label302.Text = Carattere
            Case 303
                MainForm.Label303.Text = Carattere
            Case 304
                MainForm.Label304.Text = Carattere
            Case 305
                MainForm.Label305.Text = Carattere
            Case 306
                MainForm.Label306.Text = Carattere
            Case 307
                MainForm.Label307.Text = Carattere
            Case 308
                MainForm.Label308.Text = Carattere
            Case 309
                MainForm.Label309.Text = Carattere
            Case 310
                MainForm.Label310.Text = Carattere
            Case 311
                MainForm.Label311.Text = Carattere
            Case 312
                MainForm.Label312.Text = Carattere
            Case 313
                MainForm.Label313.Text = Carattere
            Case 314
                MainForm.Label314.Text = Carattere
            Case 315
                MainForm.Label315.Text = Carattere
            Case 316
                MainForm.Label316.Text = Carattere
            Case 317
                MainForm.Label317.Text = Carattere
            Case 318
                MainForm.Label318.Text = Carattere
            Case 319
                MainForm.Label319.Text = Carattere
            Case 320
                MainForm.Label320.Text = Carattere
            Case 321
                MainForm.Label321.Text = Carattere
            Case 322
                MainForm.Label322.Text = Carattere
            Case 323
                MainForm.Label323.Text = Carattere
            Case 324
                MainForm.Label324.Text = Carattere
            Case 325
                MainForm.Label325.Text = Carattere
            Case 326
                MainForm.Label326.Text = Carattere
            Case 327
                MainForm.Label327.Text = Carattere
            Case 328
                MainForm.Label328.Text = Carattere
            Case 329
                MainForm.Label329.Text = Carattere
            Case 330
                MainForm.Label330.Text = Carattere
            Case 331
                MainForm.Label331.Text = Carattere
            Case 332
                MainForm.Label332.Text = Carattere
            Case 333
                MainForm.Label333.Text = Carattere
            Case 334
                MainForm.Label334.Text = Carattere
            Case 335
                MainForm.Label335.Text = Carattere
            Case 336
                MainForm.Label336.Text = Carattere
            Case 337
                MainForm.Label337.Text = Carattere
            Case 338
                MainForm.Label338.Text = Carattere
            Case 339
                MainForm.Label339.Text = Carattere
            Case 340
                MainForm.Label340.Text = Carattere
            Case 341
                MainForm.Label341.Text = Carattere
            Case 342
                MainForm.Label342.Text = Carattere
            Case 343
                MainForm.Label343.Text = Carattere
            Case 344
                MainForm.Label344.Text = Carattere
            Case 345
                MainForm.Label345.Text = Carattere
            Case 346
                MainForm.Label346.Text = Carattere
            Case 347
                MainForm.Label347.Text = Carattere
            Case 348
                MainForm.Label348.Text = Carattere
            Case 349
                MainForm.Label349.Text = Carattere
            Case 350
                MainForm.Label350.Text = Carattere
            Case 351
                MainForm.Label351.Text = Carattere
            Case 352
                MainForm.Label352.Text = Carattere
            Case 353
                MainForm.Label353.Text = Carattere
            Case 354
                MainForm.Label354.Text = Carattere
            Case 355
                MainForm.Label355.Text = Carattere
            Case 356
                MainForm.Label356.Text = Carattere
            Case 357
                MainForm.Label357.Text = Carattere
            Case 358
                MainForm.Label358.Text = Carattere
            Case 359
                MainForm.Label359.Text = Carattere
            Case 360
                MainForm.Label360.Text = Carattere
            Case 361
                MainForm.Label361.Text = Carattere
            Case 362
                MainForm.Label362.Text = Carattere
            Case 363
                MainForm.Label363.Text = Carattere
            Case 364
                MainForm.Label364.Text = Carattere
            Case 365
                MainForm.Label365.Text = Carattere
            Case 366
                MainForm.Label366.Text = Carattere
            Case 367
                MainForm.Label367.Text = Carattere
            Case 368
                MainForm.Label368.Text = Carattere
            Case 369
                MainForm.Label369.Text = Carattere
            Case 370
                MainForm.Label370.Text = Carattere
            Case 371
                MainForm.Label371.Text = Carattere
            Case 372
                MainForm.Label372.Text = Carattere
            Case 373
                MainForm.Label373.Text = Carattere
            Case 374
                MainForm.Label374.Text = Carattere
            Case 375
                MainForm.Label375.Text = Carattere
            Case 376
                MainForm.Label376.Text = Carattere
            Case 377
                MainForm.Label377.Text = Carattere
            Case 378
                MainForm.Label378.Text = Carattere
            Case 379
                MainForm.Label379.Text = Carattere
            Case 380
                MainForm.Label380.Text = Carattere
            Case 381
                MainForm.Label381.Text = Carattere
            Case 382
                MainForm.Label382.Text = Carattere
            Case 383
                MainForm.Label383.Text = Carattere
            Case 384
                MainForm.Label384.Text = Carattere
            Case 385
                MainForm.Label385.Text = Carattere
            Case 386
                MainForm.Label386.Text = Carattere
            Case 387
                MainForm.Label387.Text = Carattere
            Case 388
                MainForm.Label388.Text = Carattere
            Case 389
                MainForm.Label389.Text = Carattere
            Case 390
                MainForm.Label390.Text = Carattere
            Case 391
                MainForm.Label391.Text = Carattere
            Case 392
                MainForm.Label392.Text = Carattere
            Case 393
                MainForm.Label393.Text = Carattere
            Case 394
                MainForm.Label394.Text = Carattere
            Case 395
                MainForm.Label395.Text = Carattere
            Case 396
                MainForm.Label396.Text = Carattere
            Case 397
                MainForm.Label397.Text = Carattere
            Case 398
                MainForm.Label398.Text = Carattere
            Case 399
                MainForm.Label399.Text = Carattere
            ' A cell set to a single space looks the same on the board as one set to "", but its
            ' Text is not empty. Any test of the form Label400.Text = "" treats the two
            ' differently. For example, after ChangeTextCell(" ", 400), that test on Label400 is
            ' False even though the cell appears blank.
            Case 400
                MainForm.Label400.Text = Carattere
            Case 401
                MainForm.Label401.Text = Carattere
            Case 402
                MainForm.Label402.Text = Carattere
            Case 403
                MainForm.Label403.Text = Carattere
            Case 404
                MainForm.Label404.Text = Carattere
            Case 405
                MainForm.Label405.Text = Carattere
            Case 406
                MainForm.Label406.Text = Carattere
            Case 407
                MainForm.Label407.Text = Carattere
            Case 408
                MainForm.Label408.Text = Carattere
            Case 409
                MainForm.Label409.Text = Carattere
            Case 410
                MainForm.Label410.Text = Carattere
            Case 411
                MainForm.Label411.Text = Carattere
            ' No label is read before it is written, so this method cannot refuse to write into a
            ' cell that already shows text. ChangeTextCell("X", 412) on a cell showing O simply
            ' replaces the O with X. Any rule against overwriting a cell has to be checked before
            ' the call.
            Case 412
                MainForm.Label412.Text = Carattere
            Case 413
                MainForm.Label413.Text = Carattere
            Case 414
                MainForm.Label414.Text = Carattere
            Case 415
                MainForm.Label415.Text = Carattere
            Case 416
                MainForm.Label416.Text = Carattere
            Case 417
                MainForm.Label417.Text = Carattere
            Case 418
                MainForm.Label418.Text = Carattere
            Case 419
                MainForm.Label419.Text = Carattere
            Case 420
                MainForm.Label420.Text = Carattere
            Case 421
                MainForm.Label421.Text = Carattere
            Case 422
                MainForm.Label422.Text = Carattere
            Case 423
                MainForm.Label423.Text = Carattere
            Case 424
                MainForm.Label424.Text = Carattere
            Case 425
                MainForm.Label425.Text = Carattere
            Case 426
                MainForm.Label426.Text = Carattere
            Case 427
                MainForm.Label427.Text = Carattere
            Case 428
                MainForm.Label428.Text = Carattere
            Case 429
                MainForm.Label429.Text = Carattere
            Case 430
                MainForm.Label430.Text = Carattere
            Case 431
                MainForm.Label431.Text = Carattere
            Case 432
                MainForm.Label432.Text = Carattere
            Case 433
                MainForm.Label433.Text = Carattere
            Case 434
                MainForm.Label434.Text = Carattere
            Case 435
                MainForm.Label435.Text = Carattere
            Case 436
                MainForm.Label436.Text = Carattere
            Case 437
                MainForm.Label437.Text = Carattere
            Case 438
                MainForm.Label438.Text = Carattere
            Case 439
                MainForm.Label439.Text = Carattere
            Case 440
                MainForm.Label440.Text = Carattere
            Case 441
                MainForm.Label441.Text = Carattere
            Case 442
                MainForm.Label442.Text = Carattere
            Case 443
                MainForm.Label443.Text = Carattere
            Case 444
                MainForm.Label444.Text = Carattere
            Case 445
                MainForm.Label445.Text = Carattere
            Case 446
                MainForm.Label446.Text = Carattere
            Case 447
                MainForm.Label447.Text = Carattere
            Case 448
                MainForm.Label448.Text = Carattere
            Case 449
                MainForm.Label449.Text = Carattere
            Case 450
                MainForm.Label450.Text = Carattere
            Case 451
                MainForm.Label451.Text = Carattere
            Case 452
                MainForm.Label452.Text = Carattere
            Case 453
                MainForm.Label453.Text = Carattere
            Case 454
                MainForm.Label454.Text = Carattere
            Case 455
                MainForm.Label455.Text = Carattere
            Case 456
                MainForm.Label456.Text = Carattere
            Case 457
                MainForm.Label457.Text = Carattere
            Case 458
                MainForm.Label458.Text = Carattere
            Case 459
                MainForm.Label459.Text = Carattere
            Case 460
                MainForm.Label460.Text = Carattere
            Case 461
                MainForm.Label461.Text = Carattere
            Case 462
                MainForm.Label462.Text = Carattere
            Case 463
                MainForm.Label463.Text = Carattere
            Case 464
                MainForm.Label464.Text = Carattere
            Case 465
                MainForm.Label465.Text = Carattere
            Case 466
                MainForm.Label466.Text = Carattere
            Case 467
                MainForm.Label467.Text = Carattere
            Case 468
                MainForm.Label468.Text = Carattere
            Case 469
                MainForm.Label469.Text = Carattere
            Case 470
                MainForm.Label470.Text = Carattere
            Case 471
                MainForm.Label471.Text = Carattere
            Case 472
                MainForm.Label472.Text = Carattere
            Case 473
                MainForm.Label473.Text = Carattere
            Case 474
                MainForm.Label474.Text = Carattere
            Case 475
                MainForm.Label475.Text = Carattere
            Case 476
                MainForm.Label476.Text = Carattere
            Case 477
                MainForm.Label477.Text = Carattere
            Case 478
                MainForm.Label478.Text = Carattere
            Case 479
                MainForm.Label479.Text = Carattere
            Case 480
                MainForm.Label480.Text = Carattere
            Case 481
                MainForm.Label481.Text = Carattere
            Case 482
                MainForm.Label482.Text = Carattere
            Case 483
                MainForm.Label483.Text = Carattere
            Case 484
                MainForm.Label484.Text = Carattere
            Case 485
                MainForm.Label485.Text = Carattere
            Case 486
                MainForm.Label486.Text = Carattere
            Case 487
                MainForm.Label487.Text = Carattere
            Case 488
                MainForm.Label488.Text = Carattere
            Case 489
                MainForm.Label489.Text = Carattere
            Case 490
                MainForm.Label490.Text = Carattere
            Case 491
                MainForm.Label491.Text = Carattere
            Case 492
                MainForm.Label492.Text = Carattere
            Case 493
                MainForm.Label493.Text = Carattere
            Case 494
                MainForm.Label494.Text = Carattere
            Case 495
                MainForm.Label495.Text = Carattere
            Case 496
                MainForm.Label496.Text = Carattere
            Case 497
                MainForm.Label497.Text = Carattere
            Case 498
                MainForm.Label498.Text = Carattere
            Case 499
                MainForm.Label499.Text = Carattere
            ' A single call reaches exactly one label, so writing several cells takes one call per
            ' cell. Marking three neighbouring numbers, such as 500, 501 and 502, takes three
            ' separate calls. Each call may raise its own TextChanged and repaint request. If an
            ' exception stops the second call, the first cell is already changed and the third is
            ' not.
            Case 500
                MainForm.Label500.Text = Carattere
            Case 501
                MainForm.Label501.Text = Carattere
            Case 502
                MainForm.Label502.Text = Carattere
            Case 503
                MainForm.Label503.Text = Carattere
            Case 504
                MainForm.Label504.Text = Carattere
            Case 505
                MainForm.Label505.Text = Carattere
            Case 506
                MainForm.Label506.Text = Carattere
            Case 507
                MainForm.Label507.Text = Carattere
            Case 508
                MainForm.Label508.Text = Carattere
            Case 509
                MainForm.Label509.Text = Carattere
            Case 510
                MainForm.Label510.Text = Carattere
            Case 511
                MainForm.Label511.Text = Carattere
            Case 512
                MainForm.Label512.Text = Carattere
            Case 513
                MainForm.Label513.Text = Carattere
            Case 514
                MainForm.Label514.Text = Carattere
            Case 515
                MainForm.Label515.Text = Carattere
            Case 516
                MainForm.Label516.Text = Carattere
            Case 517
                MainForm.Label517.Text = Carattere
            Case 518
                MainForm.Label518.Text = Carattere
            Case 519
                MainForm.Label519.Text = Carattere
            Case 520
                MainForm.Label520.Text = Carattere
            Case 521
                MainForm.Label521.Text = Carattere
            Case 522
                MainForm.Label522.Text = Carattere
            Case 523
                MainForm.Label523.Text = Carattere
            Case 524
                MainForm.Label524.Text = Carattere
            Case 525
                MainForm.Label525.Text = Carattere
            Case 526
                MainForm.Label526.Text = Carattere
            Case 527
                MainForm.Label527.Text = Carattere
            Case 528
                MainForm.Label528.Text = Carattere
            Case 529
                MainForm.Label529.Text = Carattere
            Case 530
                MainForm.Label530.Text = Carattere
            Case 531
                MainForm.Label531.Text = Carattere
            Case 532
                MainForm.Label532.Text = Carattere
            Case 533
                MainForm.Label533.Text = Carattere
            Case 534
                MainForm.Label534.Text = Carattere
            Case 535
                MainForm.Label535.Text = Carattere
            Case 536
                MainForm.Label536.Text = Carattere
            Case 537
                MainForm.Label537.Text = Carattere
            Case 538
                MainForm.Label538.Text = Carattere
            Case 539
                MainForm.Label539.Text = Carattere
            Case 540
                MainForm.Label540.Text = Carattere
            Case 541
                MainForm.Label541.Text = Carattere
            Case 542
                MainForm.Label542.Text = Carattere
            Case 543
                MainForm.Label543.Text = Carattere
            Case 544
                MainForm.Label544.Text = Carattere
            Case 545
                MainForm.Label545.Text = Carattere
            Case 546
                MainForm.Label546.Text = Carattere
            Case 547
                MainForm.Label547.Text = Carattere
            Case 548
                MainForm.Label548.Text = Carattere
            Case 549
                MainForm.Label549.Text = Carattere
            ' This method keeps no record of what it writes and returns nothing. After
            ' ChangeTextCell("O", 550), the only place that holds the O is MainForm.Label550.Text.
            ' Code that later needs a cell's content must read it back from that label or keep its
            ' own copy.
            Case 550
                MainForm.Label550.Text = Carattere
            Case 551
                MainForm.Label551.Text = Carattere
            Case 552
                MainForm.Label552.Text = Carattere
            Case 553
                MainForm.Label553.Text = Carattere
            Case 554
                MainForm.Label554.Text = Carattere
            Case 555
                MainForm.Label555.Text = Carattere
            Case 556
                MainForm.Label556.Text = Carattere
            Case 557
                MainForm.Label557.Text = Carattere
            Case 558
                MainForm.Label558.Text = Carattere
            Case 559
                MainForm.Label559.Text = Carattere
            Case 560
                MainForm.Label560.Text = Carattere
            Case 561
                MainForm.Label561.Text = Carattere
            Case 562
                MainForm.Label562.Text = Carattere
            Case 563
                MainForm.Label563.Text = Carattere
            Case 564
                MainForm.Label564.Text = Carattere
            Case 565
                MainForm.Label565.Text = Carattere
            Case 566
                MainForm.Label566.Text = Carattere
            Case 567
                MainForm.Label567.Text = Carattere
            Case 568
                MainForm.Label568.Text = Carattere
            Case 569
                MainForm.Label569.Text = Carattere
            Case 570
                MainForm.Label570.Text = Carattere
            Case 571
                MainForm.Label571.Text = Carattere
            Case 572
                MainForm.Label572.Text = Carattere
            Case 573
                MainForm.Label573.Text = Carattere
            Case 574
                MainForm.Label574.Text = Carattere
            Case 575
                MainForm.Label575.Text = Carattere
            Case 576
                MainForm.Label576.Text = Carattere
            Case 577
                MainForm.Label577.Text = Carattere
            Case 578
                MainForm.Label578.Text = Carattere
            Case 579
                MainForm.Label579.Text = Carattere
            Case 580
                MainForm.Label580.Text = Carattere
            Case 581
                MainForm.Label581.Text = Carattere
            Case 582
                MainForm.Label582.Text = Carattere
            Case 583
                MainForm.Label583.Text = Carattere
            Case 584
                MainForm.Label584.Text = Carattere
            Case 585
                MainForm.Label585.Text = Carattere
            Case 586
                MainForm.Label586.Text = Carattere
            Case 587
                MainForm.Label587.Text = Carattere
            Case 588
                MainForm.Label588.Text = Carattere
            Case 589
                MainForm.Label589.Text = Carattere
            Case 590
                MainForm.Label590.Text = Carattere
            Case 591
                MainForm.Label591.Text = Carattere
            Case 592
                MainForm.Label592.Text = Carattere
            Case 593
                MainForm.Label593.Text = Carattere
            Case 594
                MainForm.Label594.Text = Carattere
            Case 595
                MainForm.Label595.Text = Carattere
            Case 596
                MainForm.Label596.Text = Carattere
            Case 597
                MainForm.Label597.Text = Carattere
            Case 598
                MainForm.Label598.Text = Carattere
            Case 599
                MainForm.Label599.Text = Carattere
            ' Assigning Text does not change a label's Visible or Enabled state. If Label600 is
            ' hidden, ChangeTextCell("X", 600) still stores X, and the X appears only once the
            ' label is shown.
            Case 600
                MainForm.Label600.Text = Carattere
            Case 601
                MainForm.Label601.Text = Carattere
            Case 602
                MainForm.Label602.Text = Carattere
            Case 603
                MainForm.Label603.Text = Carattere
            Case 604
                MainForm.Label604.Text = Carattere
            Case 605
                MainForm.Label605.Text = Carattere
            Case 606
                MainForm.Label606.Text = Carattere
            Case 607
                MainForm.Label607.Text = Carattere
            Case 608
                MainForm.Label608.Text = Carattere
            Case 609
                MainForm.Label609.Text = Carattere
            Case 610
                MainForm.Label610.Text = Carattere
            Case 611
                MainForm.Label611.Text = Carattere
            Case 612
                MainForm.Label612.Text = Carattere
            Case 613
                MainForm.Label613.Text = Carattere
            Case 614
                MainForm.Label614.Text = Carattere
            Case 615
                MainForm.Label615.Text = Carattere
            Case 616
                MainForm.Label616.Text = Carattere
            Case 617
                MainForm.Label617.Text = Carattere
            Case 618
                MainForm.Label618.Text = Carattere
            Case 619
                MainForm.Label619.Text = Carattere
            Case 620
                MainForm.Label620.Text = Carattere
            Case 621
                MainForm.Label621.Text = Carattere
            Case 622
                MainForm.Label622.Text = Carattere
            Case 623
                MainForm.Label623.Text = Carattere
            Case 624
                MainForm.Label624.Text = Carattere
            Case 625
                MainForm.Label625.Text = Carattere
            Case 626
                MainForm.Label626.Text = Carattere
            Case 627
                MainForm.Label627.Text = Carattere
            Case 628
                MainForm.Label628.Text = Carattere
            Case 629
                MainForm.Label629.Text = Carattere
            Case 630
                MainForm.Label630.Text = Carattere
            Case 631
                MainForm.Label631.Text = Carattere
            Case 632
                MainForm.Label632.Text = Carattere
            Case 633
                MainForm.Label633.Text = Carattere
            Case 634
                MainForm.Label634.Text = Carattere
            Case 635
                MainForm.Label635.Text = Carattere
            Case 636
                MainForm.Label636.Text = Carattere
            Case 637
                MainForm.Label637.Text = Carattere
            Case 638
                MainForm.Label638.Text = Carattere
            Case 639
                MainForm.Label639.Text = Carattere
            Case 640
                MainForm.Label640.Text = Carattere
            Case 641
                MainForm.Label641.Text = Carattere
            Case 642
                MainForm.Label642.Text = Carattere
            Case 643
                MainForm.Label643.Text = Carattere
            Case 644
                MainForm.Label644.Text = Carattere
            Case 645
                MainForm.Label645.Text = Carattere
            Case 646
                MainForm.Label646.Text = Carattere
            Case 647
                MainForm.Label647.Text = Carattere
            Case 648
                MainForm.Label648.Text = Carattere
            Case 649
                MainForm.Label649.Text = Carattere
            ' The label's font, colours, alignment and other properties set on the form stay as
            ' they were. So ChangeTextCell("X", 650) shows X in whatever style Label650 already
            ' has. Code that wants different cells to look different has to set those properties
            ' itself, because Carattere carries only the characters.
            Case 650
                MainForm.Label650.Text = Carattere
            Case 651
                MainForm.Label651.Text = Carattere
            Case 652
                MainForm.Label652.Text = Carattere
            Case 653
                MainForm.Label653.Text = Carattere
            Case 654
                MainForm.Label654.Text = Carattere
            Case 655
                MainForm.Label655.Text = Carattere
            Case 656
                MainForm.Label656.Text = Carattere
            Case 657
                MainForm.Label657.Text = Carattere
            Case 658
                MainForm.Label658.Text = Carattere
            Case 659
                MainForm.Label659.Text = Carattere
            Case 660
                MainForm.Label660.Text = Carattere
            Case 661
                MainForm.Label661.Text = Carattere
            Case 662
                MainForm.Label662.Text = Carattere
            Case 663
                MainForm.Label663.Text = Carattere
            Case 664
                MainForm.Label664.Text = Carattere
            Case 665
                MainForm.Label665.Text = Carattere
            Case 666
                MainForm.Label666.Text = Carattere
            Case 667
                MainForm.Label667.Text = Carattere
            Case 668
                MainForm.Label668.Text = Carattere
            Case 669
                MainForm.Label669.Text = Carattere
            Case 670
                MainForm.Label670.Text = Carattere
            Case 671
                MainForm.Label671.Text = Carattere
            Case 672
                MainForm.Label672.Text = Carattere
            Case 673
                MainForm.Label673.Text = Carattere
            ' Cell numbers here run from 1, not from 0. A caller that starts from a zero-based
            ' index must add 1 before the call. For example, index 0 becomes Number 1, which
            ' writes Label1, and index 674 becomes Number 675, which writes Label675. Passing the
            ' raw index would leave cell 675 unreachable and send index 674 here to Label674.
            Case 674
                ' Number 674 is the second-highest value handled. Its write, like every other, is
                ' a single assignment, after which control goes straight to End Select.
                MainForm.Label674.Text = Carattere
            ' This is the highest number handled. A call with 676 or above, or with 0 or a
            ' negative number, matches no Case. Because there is no Case Else, the Select ends
            ' without touching any label and without raising an error. A caller that computes a
            ' wrong cell number therefore gets no signal that the write was dropped, since the
            ' method returns nothing. A label added to the board after Label675 can't be reached
            ' through this method until a matching Case is added here.
            Case 675
                ' After a write for 675, as after any other matching Case, control passes directly
                ' to End Select and then End Sub. A statement that must run after every write
                ' would have to be placed after End Select. There it would also run for numbers
                ' that matched no Case, because nothing records whether a label was written.
                MainForm.Label675.Text = Carattere

        End Select
    End Sub

#End Region

End Module
