Partial Module Module1

    ''' <summary>
    ''' Resizes one numbered cell on MainForm to Side minus 2 on each axis. Number picks the cell
    ''' and is 1-based: 1 means Label1 and 675 means Label675. Windows Forms controls may only be
    ''' changed from the thread that created them, so call this from the UI thread or marshal the
    ''' call onto it first.
    ''' </summary>
    Public Sub ChangeSize(ByVal Side As Size, ByVal Number As Integer)
        ' Size is a structure passed ByVal, so these two lines change only this method's copy and
        ' the caller's Size stays as it was. Calling twice with the same Size applies the same
        ' result both times rather than shrinking the cell again. For example, 40x40 passed in is
        ' applied as 38x38 on every call.
        Side.Height = Side.Height - 2 'фикс
        ' Width is reduced the same way as Height, and both reductions happen before the Select,
        ' so every branch gets the smaller size. Nothing here clamps the result: a side of 2
        ' becomes 0, and a side of 1 becomes -1.
        Side.Width = Side.Width - 2 'фикс
        ' Number is checked once against 1 through 675, and at most one cell changes per call.
        ' There is no Case Else, so 0, a negative number or anything above 675 falls through: no
        ' cell is resized and no error is raised. Callers that need to know about a bad number
        ' must check it before calling.
        Select Case Number
            ' Case N always writes to LabelN, with no offset. Adding a cell means adding both a
            ' member named LabelN on MainForm and a matching Case here; otherwise that number
            ' stays a silent no-op.
            Case 1
                ' Every branch assigns the same already shrunk Side, so the 2-pixel reduction is
                ' made in one place only and must not be repeated in a branch.
                MainForm.Label1.Size = Side
            ' With Number 2 and Side passed as 30 by 30, both sides are already cut to 28 above,
            ' so Label2 ends up 28 by 28. Label1 and the other cells keep whatever size they had.
            ' Resizing a whole board of cells takes one call per number.
            Case 2
                ' The whole Size is assigned through the property at once. A line such as
                ' MainForm.Label2.Size.Width = 28 is rejected by the Visual Basic compiler,
                ' because the property returns a copy of the structure. To change only one side of
                ' a label, assign its Width or Height property instead.
                MainForm.Label2.Size = Side
            Case 3
                MainForm.Label3.Size = Side
            Case 4
                ' Setting Size keeps the label's Location, so the 2 pixels come off the right and
                ' bottom edges only, not 1 from each side. For example, a label at X 80 given a
                ' Side of 40 spans X 80 through 117. If the next cell starts at X 120, a 2-pixel
                ' strip of the form shows between them.
                MainForm.Label4.Size = Side
            Case 5
                MainForm.Label5.Size = Side
            Case 6
                MainForm.Label6.Size = Side
            Case 7
                MainForm.Label7.Size = Side
            Case 8
                MainForm.Label8.Size = Side
            Case 9
                MainForm.Label9.Size = Side
            Case 10
                ' If Label10 has AutoSize turned on, Windows Forms sizes it from its text and
                ' font, so the Size assigned here may not hold. This method leaves AutoSize as it
                ' is and does not check the result.
                MainForm.Label10.Size = Side
            Case 11
                MainForm.Label11.Size = Side
            Case 12
                MainForm.Label12.Size = Side
            Case 13
                MainForm.Label13.Size = Side
            Case 14
                MainForm.Label14.Size = Side
            Case 15
                MainForm.Label15.Size = Side
            Case 16
                MainForm.Label16.Size = Side
            Case 17
                MainForm.Label17.Size = Side
            Case 18
                MainForm.Label18.Size = Side
            Case 19
                MainForm.Label19.Size = Side
            Case 20
                ' A change of size raises the label's Resize and SizeChanged events. Any handlers
                ' attached to Label20 run inside this assignment, before ChangeSize returns.
                ' Assigning the same Size the label already has is not a change, so repeating a
                ' call with the same arguments does not raise those events again.
                MainForm.Label20.Size = Side
            Case 21
                MainForm.Label21.Size = Side
            Case 22
                MainForm.Label22.Size = Side
            Case 23
                MainForm.Label23.Size = Side
            Case 24
                MainForm.Label24.Size = Side
            Case 25
                MainForm.Label25.Size = Side
            Case 26
                MainForm.Label26.Size = Side
            Case 27
                MainForm.Label27.Size = Side
            Case 28
                MainForm.Label28.Size = Side
            Case 29
                MainForm.Label29.Size = Side
            Case 30
                MainForm.Label30.Size = Side
            Case 31
                MainForm.Label31.Size = Side
            Case 32
                MainForm.Label32.Size = Side
            Case 33
                MainForm.Label33.Size = Side
            Case 34
                MainForm.Label34.Size = Side
            Case 35
                MainForm.Label35.Size = Side
            Case 36
                MainForm.Label36.Size = Side
            Case 37
                MainForm.Label37.Size = Side
            Case 38
                MainForm.Label38.Size = Side
            Case 39
                MainForm.Label39.Size = Side
            Case 40
                MainForm.Label40.Size = Side
            Case 41
                MainForm.Label41.Size = Side
            Case 42
                MainForm.Label42.Size = Side
            Case 43
                MainForm.Label43.Size = Side
            Case 44
                MainForm.Label44.Size = Side
            Case 45
                MainForm.Label45.Size = Side
            Case 46
                MainForm.Label46.Size = Side
            Case 47
                MainForm.Label47.Size = Side
            Case 48
                MainForm.Label48.Size = Side
            Case 49
                MainForm.Label49.Size = Side
            Case 50
                ' With Option Strict Off, a caller may pass a Double for Number. Visual Basic
                ' converts it to Integer by rounding halves to the even neighbour, so 49.5 and
                ' 50.5 both land on Case 50 and resize Label50. With Option Strict On, such a call
                ' needs an explicit conversion first.
                MainForm.Label50.Size = Side
            Case 51
                MainForm.Label51.Size = Side
            Case 52
                MainForm.Label52.Size = Side
            Case 53
                MainForm.Label53.Size = Side
            Case 54
                MainForm.Label54.Size = Side
            Case 55
                MainForm.Label55.Size = Side
            Case 56
                MainForm.Label56.Size = Side
            Case 57
                MainForm.Label57.Size = Side
            Case 58
                MainForm.Label58.Size = Side
            Case 59
                MainForm.Label59.Size = Side
            Case 60
                MainForm.Label60.Size = Side
            Case 61
                MainForm.Label61.Size = Side
            Case 62
                MainForm.Label62.Size = Side
            Case 63
                MainForm.Label63.Size = Side
            Case 64
                MainForm.Label64.Size = Side
            Case 65
                MainForm.Label65.Size = Side
            Case 66
                MainForm.Label66.Size = Side
            Case 67
                MainForm.Label67.Size = Side
            Case 68
                MainForm.Label68.Size = Side
            Case 69
                MainForm.Label69.Size = Side
            Case 70
                MainForm.Label70.Size = Side
            Case 71
                MainForm.Label71.Size = Side
            Case 72
                MainForm.Label72.Size = Side
            Case 73
                MainForm.Label73.Size = Side
            Case 74
                MainForm.Label74.Size = Side
            Case 75
                MainForm.Label75.Size = Side
            Case 76
                MainForm.Label76.Size = Side
            Case 77
                MainForm.Label77.Size = Side
            Case 78
                MainForm.Label78.Size = Side
            Case 79
                MainForm.Label79.Size = Side
            Case 80
                MainForm.Label80.Size = Side
            Case 81
                MainForm.Label81.Size = Side
            Case 82
                MainForm.Label82.Size = Side
            Case 83
                MainForm.Label83.Size = Side
            Case 84
                MainForm.Label84.Size = Side
            Case 85
                MainForm.Label85.Size = Side
            Case 86
                MainForm.Label86.Size = Side
            Case 87
                MainForm.Label87.Size = Side
            Case 88
                MainForm.Label88.Size = Side
            Case 89
                MainForm.Label89.Size = Side
            Case 90
                MainForm.Label90.Size = Side
            Case 91
                MainForm.Label91.Size = Side
            Case 92
                MainForm.Label92.Size = Side
            Case 93
                MainForm.Label93.Size = Side
            Case 94
                MainForm.Label94.Size = Side
            Case 95
                MainForm.Label95.Size = Side
            Case 96
                MainForm.Label96.Size = Side
            Case 97
                MainForm.Label97.Size = Side
            Case 98
                MainForm.Label98.Size = Side
            Case 99
                MainForm.Label99.Size = Side
            Case 100
                ' Width and Height are cut separately, so non-square input stays non-square. A
                ' Side built as New Size(50, 30) has Width 50 and Height 30, and it reaches
                ' Label100 as 48 by 28. The Size constructor takes width first, which matters if a
                ' caller swaps the two values.
                MainForm.Label100.Size = Side
            Case 101
                MainForm.Label101.Size = Side
            Case 102
                MainForm.Label102.Size = Side
            Case 103
                MainForm.Label103.Size = Side
            Case 104
                MainForm.Label104.Size = Side
            Case 105
                MainForm.Label105.Size = Side
            Case 106
                MainForm.Label106.Size = Side
            Case 107
                MainForm.Label107.Size = Side
            Case 108
                MainForm.Label108.Size = Side
            Case 109
                MainForm.Label109.Size = Side
            Case 110
                MainForm.Label110.Size = Side
            Case 111
                MainForm.Label111.Size = Side
            Case 112
                MainForm.Label112.Size = Side
            Case 113
                MainForm.Label113.Size = Side
            Case 114
                MainForm.Label114.Size = Side
            Case 115
                MainForm.Label115.Size = Side
            Case 116
                MainForm.Label116.Size = Side
            Case 117
                MainForm.Label117.Size = Side
            Case 118
                MainForm.Label118.Size = Side
            Case 119
                MainForm.Label119.Size = Side
            Case 120
                MainForm.Label120.Size = Side
            Case 121
                MainForm.Label121.Size = Side
            Case 122
                MainForm.Label122.Size = Side
            Case 123
                MainForm.Label123.Size = Side
            Case 124
                MainForm.Label124.Size = Side
            Case 125
                MainForm.Label125.Size = Side
            Case 126
                MainForm.Label126.Size = Side
            Case 127
                MainForm.Label127.Size = Side
            Case 128
                MainForm.Label128.Size = Side
            Case 129
                MainForm.Label129.Size = Side
            Case 130
                MainForm.Label130.Size = Side
            Case 131
                MainForm.Label131.Size = Side
            Case 132
                MainForm.Label132.Size = Side
            Case 133
                MainForm.Label133.Size = Side
            Case 134
                MainForm.Label134.Size = Side
            Case 135
                MainForm.Label135.Size = Side
            Case 136
                MainForm.Label136.Size = Side
            Case 137
                MainForm.Label137.Size = Side
            Case 138
                MainForm.Label138.Size = Side
            Case 139
                MainForm.Label139.Size = Side
            Case 140
                MainForm.Label140.Size = Side
            Case 141
                MainForm.Label141.Size = Side
            Case 142
                MainForm.Label142.Size = Side
            Case 143
                MainForm.Label143.Size = Side
            Case 144
                MainForm.Label144.Size = Side
            Case 145
                MainForm.Label145.Size = Side
            Case 146
                MainForm.Label146.Size = Side
            Case 147
                MainForm.Label147.Size = Side
            Case 148
                MainForm.Label148.Size = Side
            Case 149
                MainForm.Label149.Size = Side
            ' Visual Basic runs only the first Case whose value matches. If a second Case 150 were
            ' ever added further down, it would never run, and the label it names would never be
            ' resized by this method.
            Case 150
                MainForm.Label150.Size = Side
            Case 151
                MainForm.Label151.Size = Side
            Case 152
                MainForm.Label152.Size = Side
            Case 153
                MainForm.Label153.Size = Side
            Case 154
                MainForm.Label154.Size = Side
            Case 155
                MainForm.Label155.Size = Side
            Case 156
                MainForm.Label156.Size = Side
            Case 157
                MainForm.Label157.Size = Side
            Case 158
                MainForm.Label158.Size = Side
            Case 159
                MainForm.Label159.Size = Side
            Case 160
                MainForm.Label160.Size = Side
            Case 161
                MainForm.Label161.Size = Side
            Case 162
                MainForm.Label162.Size = Side
            Case 163
                MainForm.Label163.Size = Side
            Case 164
                MainForm.Label164.Size = Side
            Case 165
                MainForm.Label165.Size = Side
            Case 166
                MainForm.Label166.Size = Side
            Case 167
                MainForm.Label167.Size = Side
            Case 168
                MainForm.Label168.Size = Side
            Case 169
                MainForm.Label169.Size = Side
            Case 170
                MainForm.Label170.Size = Side
            Case 171
                MainForm.Label171.Size = Side
            Case 172
                MainForm.Label172.Size = Side
            Case 173
                MainForm.Label173.Size = Side
            Case 174
                MainForm.Label174.Size = Side
            Case 175
                MainForm.Label175.Size = Side
            Case 176
                MainForm.Label176.Size = Side
            Case 177
                MainForm.Label177.Size = Side
            Case 178
                MainForm.Label178.Size = Side
            Case 179
                MainForm.Label179.Size = Side
            Case 180
                MainForm.Label180.Size = Side
            Case 181
                MainForm.Label181.Size = Side
            Case 182
                MainForm.Label182.Size = Side
            Case 183
                MainForm.Label183.Size = Side
            Case 184
                MainForm.Label184.Size = Side
            Case 185
                MainForm.Label185.Size = Side
            Case 186
                MainForm.Label186.Size = Side
            Case 187
                MainForm.Label187.Size = Side
            Case 188
                MainForm.Label188.Size = Side
            Case 189
                MainForm.Label189.Size = Side
            Case 190
                MainForm.Label190.Size = Side
            Case 191
                MainForm.Label191.Size = Side
            Case 192
                MainForm.Label192.Size = Side
            Case 193
                MainForm.Label193.Size = Side
            Case 194
                MainForm.Label194.Size = Side
            Case 195
                MainForm.Label195.Size = Side
            Case 196
                MainForm.Label196.Size = Side
            Case 197
                MainForm.Label197.Size = Side
            Case 198
                MainForm.Label198.Size = Side
            Case 199
                MainForm.Label199.Size = Side
            Case 200
                ' Each branch names its label directly. Renaming or deleting Label200 on MainForm
                ' therefore makes this line fail to compile rather than fail at run time, so a
                ' rename must be made here as well.
                MainForm.Label200.Size = Side
            Case 201
                MainForm.Label201.Size = Side
            Case 202
                MainForm.Label202.Size = Side
            Case 203
                MainForm.Label203.Size = Side
            Case 204
                MainForm.Label204.Size = Side
            Case 205
                MainForm.Label205.Size = Side
            Case 206
                MainForm.Label206.Size = Side
            Case 207
                MainForm.Label207.Size = Side
            Case 208
                MainForm.Label208.Size = Side
            Case 209
                MainForm.Label209.Size = Side
            Case 210
                MainForm.Label210.Size = Side
            Case 211
                MainForm.Label211.Size = Side
            Case 212
                MainForm.Label212.Size = Side
            Case 213
                MainForm.Label213.Size = Side
            Case 214
                MainForm.Label214.Size = Side
            Case 215
                MainForm.Label215.Size = Side
            Case 216
                MainForm.Label216.Size = Side
            Case 217
                MainForm.Label217.Size = Side
            Case 218
                MainForm.Label218.Size = Side
            Case 219
                MainForm.Label219.Size = Side
            Case 220
                MainForm.Label220.Size = Side
            Case 221
                MainForm.Label221.Size = Side
            Case 222
                MainForm.Label222.Size = Side
            Case 223
                MainForm.Label223.Size = Side
            Case 224
                MainForm.Label224.Size = Side
            Case 225
                MainForm.Label225.Size = Side
            Case 226
                MainForm.Label226.Size = Side
            Case 227
                MainForm.Label227.Size = Side
            Case 228
                MainForm.Label228.Size = Side
            Case 229
                MainForm.Label229.Size = Side
            Case 230
                MainForm.Label230.Size = Side
            Case 231
                MainForm.Label231.Size = Side
            Case 232
                MainForm.Label232.Size = Side
            Case 233
                MainForm.Label233.Size = Side
            Case 234
                MainForm.Label234.Size = Side
            Case 235
                MainForm.Label235.Size = Side
            Case 236
                MainForm.Label236.Size = Side
            Case 237
                MainForm.Label237.Size = Side
            Case 238
                MainForm.Label238.Size = Side
            Case 239
                MainForm.Label239.Size = Side
            Case 240
                MainForm.Label240.Size = Side
            Case 241
                MainForm.Label241.Size = Side
            Case 242
                MainForm.Label242.Size = Side
            Case 243
                MainForm.Label243.Size = Side
            Case 244
                MainForm.Label244.Size = Side
            Case 245
                MainForm.Label245.Size = Side
            Case 246
                MainForm.Label246.Size = Side
            Case 247
                MainForm.Label247.Size = Side
            Case 248
                MainForm.Label248.Size = Side
            Case 249
                MainForm.Label249.Size = Side
            Case 250
                ' Passing Nothing for Side gives a Size of 0 by 0, which the subtraction above
                ' turns into -2 by -2 before it is assigned here. So a zero-sized cell in the
                ' caller's data does not become a zero-sized label.
                MainForm.Label250.Size = Side
            Case 251
                MainForm.Label251.Size = Side
            Case 252
                MainForm.Label252.Size = Side
            Case 253
                MainForm.Label253.Size = Side
            Case 254
                MainForm.Label254.Size = Side
            Case 255
                MainForm.Label255.Size = Side
            Case 256
                MainForm.Label256.Size = Side
            Case 257
                MainForm.Label257.Size = Side
            Case 258
                MainForm.Label258.Size = Side
            Case 259
                MainForm.Label259.Size = Side
            Case 260
                MainForm.Label260.Size = Side
            Case 261
                MainForm.Label261.Size = Side
            Case 262
                MainForm.Label262.Size = Side
            Case 263
                MainForm.Label263.Size = Side
            Case 264
                MainForm.Label264.Size = Side
            Case 265
                MainForm.Label265.Size = Side
            Case 266
                MainForm.Label266.Size = Side
            Case 267
                MainForm.Label267.Size = Side
            Case 268
                MainForm.Label268.Size = Side
            Case 269
                MainForm.Label269.Size = Side
            Case 270
                MainForm.Label270.Size = Side
            Case 271
                MainForm.Label271.Size = Side
            Case 272
                MainForm.Label272.Size = Side
            Case 273
                MainForm.Label273.Size = Side
            Case 274
                MainForm.Label274.Size = Side
            Case 275
                MainForm.Label275.Size = Side
            Case 276
                MainForm.Label276.Size = Side
            Case 277
                MainForm.Label277.Size = Side
            Case 278
                MainForm.Label278.Size = Side
            Case 279
                MainForm.Label279.Size = Side
            Case 280
                MainForm.Label280.Size = Side
            Case 281
                MainForm.Label281.Size = Side
            Case 282
                MainForm.Label282.Size = Side
            Case 283
                MainForm.Label283.Size = Side
            Case 284
                MainForm.Label284.Size = Side
            Case 285
                MainForm.Label285.Size = Side
            Case 286
                MainForm.Label286.Size = Side
            Case 287
                MainForm.Label287.Size = Side
            Case 288
                MainForm.Label288.Size = Side
            Case 289
                MainForm.Label289.Size = Side
            Case 290
                MainForm.Label290.Size = Side
            Case 291
                MainForm.Label291.Size = Side
            Case 292
                MainForm.Label292.Size = Side
            Case 293
                MainForm.Label293.Size = Side
            Case 294
                MainForm.Label294.Size = Side
            Case 295
                MainForm.Label295.Size = Side
            Case 296
                MainForm.Label296.Size = Side
            Case 297
                MainForm.Label297.Size = Side
            Case 298
                MainForm.Label298.Size = Side
            Case 299
                MainForm.Label299.Size = Side
            Case 300
                ' ChangeSize is a Public member of a Module, so code elsewhere in the project can
                ' call it as ChangeSize(...) without naming Module1. A call such as ChangeSize(New
                ' Size(36, 36), 300) lands on this line and leaves Label300 at 34 by 34.
                MainForm.Label300.Size = Side
            Case 301
                MainForm.Label301.Size = Side
            Case 302
                MainForm.Label302.Size = Side
            Case 303
                MainForm.Label303.Size = Side
            Case 304
                MainForm.Label304.Size = Side
            Case 305
                MainForm.Label305.Size = Side
            Case 306
                MainForm.Label306.Size = Side
            Case 307
                MainForm.Label307.Size = Side
            Case 308
                MainForm.Label308.Size = Side
            Case 309
                MainForm.Label309.Size = Side
            Case 310
                MainForm.Label310.Size = Side
            Case 311
                MainForm.Label311.Size = Side
            Case 312
                MainForm.Label312.Size = Side
            Case 313
                MainForm.Label313.Size = Side
            Case 314
                MainForm.Label314.Size = Side
            Case 315
                MainForm.Label315.Size = Side
            Case 316
                MainForm.Label316.Size = Side
            Case 317
                MainForm.Label317.Size = Side
            Case 318
                MainForm.Label318.Size = Side
            Case 319
                MainForm.Label319.Size = Side
            Case 320
                MainForm.Label320.Size = Side
            Case 321
                MainForm.Label321.Size = Side
            Case 322
                MainForm.Label322.Size = Side
            Case 323
                MainForm.Label323.Size = Side
            Case 324
                MainForm.Label324.Size = Side
            Case 325
                MainForm.Label325.Size = Side
            Case 326
                MainForm.Label326.Size = Side
            Case 327
                MainForm.Label327.Size = Side
            Case 328
                MainForm.Label328.Size = Side
            Case 329
                MainForm.Label329.Size = Side
            Case 330
                MainForm.Label330.Size = Side
            Case 331
                MainForm.Label331.Size = Side
            Case 332
                MainForm.Label332.Size = Side
            Case 333
                MainForm.Label333.Size = Side
            Case 334
                MainForm.Label334.Size = Side
            Case 335
                MainForm.Label335.Size = Side
            Case 336
                MainForm.Label336.Size = Side
            Case 337
                MainForm.Label337.Size = Side
            Case 338
                MainForm.Label338.Size = Side
            Case 339
                MainForm.Label339.Size = Side
            Case 340
                MainForm.Label340.Size = Side
            Case 341
                MainForm.Label341.Size = Side
            Case 342
                MainForm.Label342.Size = Side
            Case 343
                MainForm.Label343.Size = Side
            Case 344
                MainForm.Label344.Size = Side
            Case 345
                MainForm.Label345.Size = Side
            Case 346
                MainForm.Label346.Size = Side
            Case 347
                MainForm.Label347.Size = Side
            Case 348
                MainForm.Label348.Size = Side
            Case 349
                MainForm.Label349.Size = Side
            Case 350
                ' Setting Size also moves the label's Right and Bottom, since Right is Left plus
                ' Width and Bottom is Top plus Height. A label at Left 10 and Top 20 given a Side
                ' of 40 by 40 gets Width 38, Right 48 and Bottom 58.
                MainForm.Label350.Size = Side
            Case 351
                MainForm.Label351.Size = Side
            Case 352
                MainForm.Label352.Size = Side
            Case 353
                MainForm.Label353.Size = Side
            Case 354
                MainForm.Label354.Size = Side
            Case 355
                MainForm.Label355.Size = Side
            Case 356
                MainForm.Label356.Size = Side
            Case 357
                MainForm.Label357.Size = Side
            Case 358
                MainForm.Label358.Size = Side
            Case 359
                MainForm.Label359.Size = Side
            Case 360
                MainForm.Label360.Size = Side
            Case 361
                MainForm.Label361.Size = Side
            Case 362
                MainForm.Label362.Size = Side
            Case 363
                MainForm.Label363.Size = Side
            Case 364
                MainForm.Label364.Size = Side
            Case 365
                MainForm.Label365.Size = Side
            Case 366
                MainForm.Label366.Size = Side
            Case 367
                MainForm.Label367.Size = Side
            Case 368
                MainForm.Label368.Size = Side
            Case 369
                MainForm.Label369.Size = Side
            Case 370
                MainForm.Label370.Size = Side
            Case 371
                MainForm.Label371.Size = Side
            Case 372
                MainForm.Label372.Size = Side
            Case 373
                MainForm.Label373.Size = Side
            Case 374
                MainForm.Label374.Size = Side
            Case 375
                MainForm.Label375.Size = Side
            Case 376
                MainForm.Label376.Size = Side
            Case 377
                MainForm.Label377.Size = Side
            Case 378
                MainForm.Label378.Size = Side
            Case 379
                MainForm.Label379.Size = Side
            Case 380
                MainForm.Label380.Size = Side
            Case 381
                MainForm.Label381.Size = Side
            Case 382
                MainForm.Label382.Size = Side
            Case 383
                MainForm.Label383.Size = Side
            Case 384
                MainForm.Label384.Size = Side
            Case 385
                MainForm.Label385.Size = Side
            Case 386
                MainForm.Label386.Size = Side
            Case 387
                MainForm.Label387.Size = Side
            Case 388
                MainForm.Label388.Size = Side
            Case 389
                MainForm.Label389.Size = Side
            Case 390
                MainForm.Label390.Size = Side
            Case 391
                MainForm.Label391.Size = Side
            Case 392
                MainForm.Label392.Size = Side
            Case 393
                MainForm.Label393.Size = Side
            Case 394
                MainForm.Label394.Size = Side
            Case 395
                MainForm.Label395.Size = Side
            Case 396
                MainForm.Label396.Size = Side
            Case 397
                MainForm.Label397.Size = Side
            Case 398
                MainForm.Label398.Size = Side
            Case 399
                MainForm.Label399.Size = Side
            Case 400
                ' To give a label an exact size, pass that size plus 2 on each axis. For example,
                ' to keep Label400 at 38 by 38, the caller must pass 40 by 40; passing 38 by 38
                ' leaves it at 36 by 36.
                MainForm.Label400.Size = Side
            Case 401
                MainForm.Label401.Size = Side
            Case 402
                MainForm.Label402.Size = Side
            Case 403
                MainForm.Label403.Size = Side
            Case 404
                MainForm.Label404.Size = Side
            Case 405
                MainForm.Label405.Size = Side
            Case 406
                MainForm.Label406.Size = Side
            Case 407
                MainForm.Label407.Size = Side
            Case 408
                MainForm.Label408.Size = Side
            Case 409
                MainForm.Label409.Size = Side
            Case 410
                MainForm.Label410.Size = Side
            Case 411
                MainForm.Label411.Size = Side
            Case 412
                MainForm.Label412.Size = Side
            Case 413
                MainForm.Label413.Size = Side
            Case 414
                MainForm.Label414.Size = Side
            Case 415
                MainForm.Label415.Size = Side
            Case 416
                MainForm.Label416.Size = Side
            Case 417
                MainForm.Label417.Size = Side
            Case 418
                MainForm.Label418.Size = Side
            Case 419
                MainForm.Label419.Size = Side
            Case 420
                MainForm.Label420.Size = Side
            Case 421
                MainForm.Label421.Size = Side
            Case 422
                MainForm.Label422.Size = Side
            Case 423
                MainForm.Label423.Size = Side
            Case 424
                MainForm.Label424.Size = Side
            Case 425
                MainForm.Label425.Size = Side
            Case 426
                MainForm.Label426.Size = Side
            Case 427
                MainForm.Label427.Size = Side
            Case 428
                MainForm.Label428.Size = Side
            Case 429
                MainForm.Label429.Size = Side
            Case 430
                MainForm.Label430.Size = Side
            Case 431
                MainForm.Label431.Size = Side
            Case 432
                MainForm.Label432.Size = Side
            Case 433
                MainForm.Label433.Size = Side
            Case 434
                MainForm.Label434.Size = Side
            Case 435
                MainForm.Label435.Size = Side
            Case 436
                MainForm.Label436.Size = Side
            Case 437
                MainForm.Label437.Size = Side
            Case 438
                MainForm.Label438.Size = Side
            Case 439
                MainForm.Label439.Size = Side
            Case 440
                MainForm.Label440.Size = Side
            Case 441
                MainForm.Label441.Size = Side
            Case 442
                MainForm.Label442.Size = Side
            Case 443
                MainForm.Label443.Size = Side
            Case 444
                MainForm.Label444.Size = Side
            Case 445
                MainForm.Label445.Size = Side
            Case 446
                MainForm.Label446.Size = Side
            Case 447
                MainForm.Label447.Size = Side
            Case 448
                MainForm.Label448.Size = Side
            Case 449
                MainForm.Label449.Size = Side
            Case 450
                ' If Label450 is docked inside its parent, the parent's layout can overwrite the
                ' size assigned here the next time it lays out its children. Labels that are not
                ' docked keep the assigned size until something else changes it.
                MainForm.Label450.Size = Side
            Case 451
                MainForm.Label451.Size = Side
            Case 452
                MainForm.Label452.Size = Side
            Case 453
                MainForm.Label453.Size = Side
            Case 454
                MainForm.Label454.Size = Side
            Case 455
                MainForm.Label455.Size = Side
            Case 456
                MainForm.Label456.Size = Side
            Case 457
                MainForm.Label457.Size = Side
            Case 458
                MainForm.Label458.Size = Side
            Case 459
                MainForm.Label459.Size = Side
            Case 460
                MainForm.Label460.Size = Side
            Case 461
                MainForm.Label461.Size = Side
            Case 462
                MainForm.Label462.Size = Side
            Case 463
                MainForm.Label463.Size = Side
            Case 464
                MainForm.Label464.Size = Side
            Case 465
                MainForm.Label465.Size = Side
            Case 466
                MainForm.Label466.Size = Side
            Case 467
                MainForm.Label467.Size = Side
            Case 468
                MainForm.Label468.Size = Side
            Case 469
                MainForm.Label469.Size = Side
            Case 470
                MainForm.Label470.Size = Side
            Case 471
                MainForm.Label471.Size = Side
            Case 472
                MainForm.Label472.Size = Side
            Case 473
                MainForm.Label473.Size = Side
            Case 474
                MainForm.Label474.Size = Side
            Case 475
                MainForm.Label475.Size = Side
            Case 476
                MainForm.Label476.Size = Side
            Case 477
                MainForm.Label477.Size = Side
            Case 478
                MainForm.Label478.Size = Side
            Case 479
                MainForm.Label479.Size = Side
            Case 480
                MainForm.Label480.Size = Side
            Case 481
                MainForm.Label481.Size = Side
            Case 482
                MainForm.Label482.Size = Side
            Case 483
                MainForm.Label483.Size = Side
            Case 484
                MainForm.Label484.Size = Side
            Case 485
                MainForm.Label485.Size = Side
            Case 486
                MainForm.Label486.Size = Side
            Case 487
                MainForm.Label487.Size = Side
            Case 488
                MainForm.Label488.Size = Side
            Case 489
                MainForm.Label489.Size = Side
            Case 490
                MainForm.Label490.Size = Side
            Case 491
                MainForm.Label491.Size = Side
            Case 492
                MainForm.Label492.Size = Side
            Case 493
                MainForm.Label493.Size = Side
            Case 494
                MainForm.Label494.Size = Side
            Case 495
                MainForm.Label495.Size = Side
            Case 496
                MainForm.Label496.Size = Side
            Case 497
                MainForm.Label497.Size = Side
            Case 498
                MainForm.Label498.Size = Side
            Case 499
                MainForm.Label499.Size = Side
            Case 500
                ' Each call resizes a single label, and a change of size can make MainForm redo
                ' its layout. A caller resizing many cells in a row can bracket the calls with
                ' SuspendLayout and ResumeLayout on MainForm, so the form lays out once after the
                ' batch rather than after each label.
                MainForm.Label500.Size = Side
            Case 501
                MainForm.Label501.Size = Side
            Case 502
                MainForm.Label502.Size = Side
            Case 503
                MainForm.Label503.Size = Side
            Case 504
                MainForm.Label504.Size = Side
            Case 505
                MainForm.Label505.Size = Side
            Case 506
                MainForm.Label506.Size = Side
            Case 507
                MainForm.Label507.Size = Side
            Case 508
                MainForm.Label508.Size = Side
            Case 509
                MainForm.Label509.Size = Side
            Case 510
                MainForm.Label510.Size = Side
            Case 511
                MainForm.Label511.Size = Side
            Case 512
                MainForm.Label512.Size = Side
            Case 513
                MainForm.Label513.Size = Side
            Case 514
                MainForm.Label514.Size = Side
            Case 515
                MainForm.Label515.Size = Side
            Case 516
                MainForm.Label516.Size = Side
            Case 517
                MainForm.Label517.Size = Side
            Case 518
                MainForm.Label518.Size = Side
            Case 519
                MainForm.Label519.Size = Side
            Case 520
                MainForm.Label520.Size = Side
            Case 521
                MainForm.Label521.Size = Side
            Case 522
                MainForm.Label522.Size = Side
            Case 523
                MainForm.Label523.Size = Side
            Case 524
                MainForm.Label524.Size = Side
            Case 525
                MainForm.Label525.Size = Side
            Case 526
                MainForm.Label526.Size = Side
            Case 527
                MainForm.Label527.Size = Side
            Case 528
                MainForm.Label528.Size = Side
            Case 529
                MainForm.Label529.Size = Side
            Case 530
                MainForm.Label530.Size = Side
            Case 531
                MainForm.Label531.Size = Side
            Case 532
                MainForm.Label532.Size = Side
            Case 533
                MainForm.Label533.Size = Side
            Case 534
                MainForm.Label534.Size = Side
            Case 535
                MainForm.Label535.Size = Side
            Case 536
                MainForm.Label536.Size = Side
            Case 537
                MainForm.Label537.Size = Side
            Case 538
                MainForm.Label538.Size = Side
            Case 539
                MainForm.Label539.Size = Side
            Case 540
                MainForm.Label540.Size = Side
            Case 541
                MainForm.Label541.Size = Side
            Case 542
                MainForm.Label542.Size = Side
            Case 543
                MainForm.Label543.Size = Side
            Case 544
                MainForm.Label544.Size = Side
            Case 545
                MainForm.Label545.Size = Side
            Case 546
                MainForm.Label546.Size = Side
            Case 547
                MainForm.Label547.Size = Side
            Case 548
                MainForm.Label548.Size = Side
            Case 549
                MainForm.Label549.Size = Side
            Case 550
                ' Shrinking a label does not shrink its font. Text in Label550 that no longer fits
                ' the new width is cut off at the edge unless the label's AutoEllipsis is on.
                MainForm.Label550.Size = Side
            Case 551
                MainForm.Label551.Size = Side
            Case 552
                MainForm.Label552.Size = Side
            Case 553
                MainForm.Label553.Size = Side
            Case 554
                MainForm.Label554.Size = Side
            Case 555
                MainForm.Label555.Size = Side
            Case 556
                MainForm.Label556.Size = Side
            Case 557
                MainForm.Label557.Size = Side
            Case 558
                MainForm.Label558.Size = Side
            Case 559
                MainForm.Label559.Size = Side
            Case 560
                MainForm.Label560.Size = Side
            Case 561
                MainForm.Label561.Size = Side
            Case 562
                MainForm.Label562.Size = Side
            Case 563
                MainForm.Label563.Size = Side
            Case 564
                MainForm.Label564.Size = Side
            Case 565
                MainForm.Label565.Size = Side
            Case 566
                MainForm.Label566.Size = Side
            Case 567
                MainForm.Label567.Size = Side
            Case 568
                MainForm.Label568.Size = Side
            Case 569
                MainForm.Label569.Size = Side
            Case 570
                MainForm.Label570.Size = Side
            Case 571
                MainForm.Label571.Size = Side
            Case 572
                MainForm.Label572.Size = Side
            Case 573
                MainForm.Label573.Size = Side
            Case 574
                MainForm.Label574.Size = Side
            Case 575
                MainForm.Label575.Size = Side
            Case 576
                MainForm.Label576.Size = Side
            Case 577
                MainForm.Label577.Size = Side
            Case 578
                MainForm.Label578.Size = Side
            Case 579
                MainForm.Label579.Size = Side
            Case 580
                MainForm.Label580.Size = Side
            Case 581
                MainForm.Label581.Size = Side
            Case 582
                MainForm.Label582.Size = Side
            Case 583
                MainForm.Label583.Size = Side
            Case 584
                MainForm.Label584.Size = Side
            Case 585
                MainForm.Label585.Size = Side
            Case 586
                MainForm.Label586.Size = Side
            Case 587
                MainForm.Label587.Size = Side
            Case 588
                MainForm.Label588.Size = Side
            Case 589
                MainForm.Label589.Size = Side
            Case 590
                MainForm.Label590.Size = Side
            Case 591
                MainForm.Label591.Size = Side
            Case 592
                MainForm.Label592.Size = Side
            Case 593
                MainForm.Label593.Size = Side
            Case 594
                MainForm.Label594.Size = Side
            Case 595
                MainForm.Label595.Size = Side
            Case 596
                MainForm.Label596.Size = Side
            Case 597
                MainForm.Label597.Size = Side
            Case 598
                MainForm.Label598.Size = Side
            Case 599
                MainForm.Label599.Size = Side
            Case 600
                ' The cut is a fixed 2 pixels, not a share of the side. A side of 10 becomes 8, a
                ' loss of 20 percent, while a side of 100 becomes 98, a loss of 2 percent. Small
                ' cells therefore shrink visibly more than large ones.
                MainForm.Label600.Size = Side
            Case 601
                MainForm.Label601.Size = Side
            Case 602
                MainForm.Label602.Size = Side
            Case 603
                MainForm.Label603.Size = Side
            Case 604
                MainForm.Label604.Size = Side
            Case 605
                MainForm.Label605.Size = Side
            Case 606
                MainForm.Label606.Size = Side
            Case 607
                MainForm.Label607.Size = Side
            Case 608
                MainForm.Label608.Size = Side
            Case 609
                MainForm.Label609.Size = Side
            Case 610
                MainForm.Label610.Size = Side
            Case 611
                MainForm.Label611.Size = Side
            Case 612
                MainForm.Label612.Size = Side
            Case 613
                MainForm.Label613.Size = Side
            Case 614
                MainForm.Label614.Size = Side
            Case 615
                MainForm.Label615.Size = Side
            Case 616
                MainForm.Label616.Size = Side
            Case 617
                MainForm.Label617.Size = Side
            Case 618
                MainForm.Label618.Size = Side
            Case 619
                MainForm.Label619.Size = Side
            Case 620
                MainForm.Label620.Size = Side
            Case 621
                MainForm.Label621.Size = Side
            Case 622
                MainForm.Label622.Size = Side
            Case 623
                MainForm.Label623.Size = Side
            Case 624
                MainForm.Label624.Size = Side
            Case 625
                MainForm.Label625.Size = Side
            Case 626
                MainForm.Label626.Size = Side
            Case 627
                MainForm.Label627.Size = Side
            Case 628
                MainForm.Label628.Size = Side
            Case 629
                MainForm.Label629.Size = Side
            Case 630
                MainForm.Label630.Size = Side
            Case 631
                MainForm.Label631.Size = Side
            Case 632
                MainForm.Label632.Size = Side
            Case 633
                MainForm.Label633.Size = Side
            Case 634
                MainForm.Label634.Size = Side
            Case 635
                MainForm.Label635.Size = Side
            Case 636
                MainForm.Label636.Size = Side
            Case 637
                MainForm.Label637.Size = Side
            Case 638
                MainForm.Label638.Size = Side
            Case 639
                MainForm.Label639.Size = Side
            Case 640
                MainForm.Label640.Size = Side
            Case 641
                MainForm.Label641.Size = Side
            Case 642
                MainForm.Label642.Size = Side
            Case 643
                MainForm.Label643.Size = Side
            Case 644
                MainForm.Label644.Size = Side
            Case 645
                MainForm.Label645.Size = Side
            Case 646
                MainForm.Label646.Size = Side
            Case 647
                MainForm.Label647.Size = Side
            Case 648
                MainForm.Label648.Size = Side
            Case 649
                MainForm.Label649.Size = Side
            Case 650
                ' A loop For n = 1 To 675 that calls ChangeSize once per n resizes 675 labels, one
                ' per pass. A loop from 0 To 676 makes 677 calls, and the two at 0 and 676 change
                ' nothing.
                MainForm.Label650.Size = Side
            Case 651
                MainForm.Label651.Size = Side
            Case 652
                MainForm.Label652.Size = Side
            Case 653
                MainForm.Label653.Size = Side
            Case 654
                MainForm.Label654.Size = Side
            Case 655
                MainForm.Label655.Size = Side
            Case 656
                MainForm.Label656.Size = Side
            Case 657
                MainForm.Label657.Size = Side
            Case 658
                MainForm.Label658.Size = Side
            Case 659
                MainForm.Label659.Size = Side
            Case 660
                MainForm.Label660.Size = Side
            Case 661
                MainForm.Label661.Size = Side
            Case 662
                MainForm.Label662.Size = Side
            Case 663
                MainForm.Label663.Size = Side
            Case 664
                MainForm.Label664.Size = Side
            Case 665
                MainForm.Label665.Size = Side
            Case 666
                MainForm.Label666.Size = Side
            Case 667
                MainForm.Label667.Size = Side
            Case 668
                MainForm.Label668.Size = Side
            Case 669
                MainForm.Label669.Size = Side
            Case 670
                MainForm.Label670.Size = Side
            Case 671
                MainForm.Label671.Size = Side
            Case 672
                MainForm.Label672.Size = Side
            Case 673
                MainForm.Label673.Size = Side
            Case 674
                ' Number 674 with a Side of 12 by 12 leaves Label674 at 10 by 10. The method then
                ' leaves the Select, because a Visual Basic Case never runs on into the next Case,
                ' so Label675 is not touched.
                MainForm.Label674.Size = Side
            ' 675 is the highest Number handled. A value of 676 or more reaches End Select without
            ' touching any cell.
            Case 675
                ' The Sub returns no value and gives no signal for numbers it does not handle, so
                ' a caller cannot tell from the call alone whether a label changed. With a Side of
                ' 25 by 25, Label675 becomes 23 by 23 and the method ends after End Select.
                MainForm.Label675.Size = Side
        End Select
    End Sub

End Module
