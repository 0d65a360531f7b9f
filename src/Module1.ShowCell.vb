Partial Module Module1

    ''' <summary>
    ''' Maps a cell number straight to the label with the same suffix: ShowCell(1) shows Label1 and
    ''' ShowCell(675) shows Label675. The mapping has no offset, so numbering starts at 1, not 0.
    ''' Each Case is a single distinct constant, so one call shows at most one label. The order of
    ''' the Case lines does not change the result.
    ''' </summary>
    Public Sub ShowCell(ByVal Number As Integer)

        ' The Select has no Case Else, so any Number outside 1 to 675 (0, negatives, 676 and
        ' above) matches nothing and the call returns without showing anything or raising an
        ' error. A caller that needs to know whether a cell was shown has to check the range
        ' itself before calling.
        Select Case Number

            ' Every Case below follows the same pattern: Case n shows MainForm.Labeln. A new cell
            ' needs both a Case here and a control with the matching name on MainForm. Otherwise
            ' the reference does not compile, or the cell can never be reached.
            Case 1
                ' Control.Show sets Visible to True. It never hides anything, and this method
                ' touches no other label, so cells shown by earlier calls stay visible. Calling it
                ' twice with the same number has no further effect. Windows Forms controls should
                ' be reached from the thread that created them. A call from another thread can
                ' raise InvalidOperationException when the cross-thread check is on.
                MainForm.Label1.Show()
            ' Nothing ties the constant after Case to the label on the next line. A Case 2 that
            ' called Label3.Show() would still compile, and then ShowCell(2) and ShowCell(3) would
            ' both show Label3 while Label2 stayed hidden. When you edit any block here, check by
            ' eye that the number after Case matches the suffix on the label below it, because
            ' neither the compiler nor the Select compares them.
            Case 2
                ' Worked trace: ShowCell(2) does not match 1, matches this Case, makes this one
                ' call and leaves the Select. Visual Basic cases never fall through into the next
                ' block, so Label3 and every later label keep whatever Visible state they already
                ' had.
                MainForm.Label2.Show()
            Case 3
                MainForm.Label3.Show()
            Case 4
                MainForm.Label4.Show()
            Case 5
                MainForm.Label5.Show()
            Case 6
                MainForm.Label6.Show()
            Case 7
                MainForm.Label7.Show()
            Case 8
                MainForm.Label8.Show()
            Case 9
                MainForm.Label9.Show()
            ' Number is declared Integer, so any conversion happens at the call site before this
            ' Select runs. With Option Strict Off, a Double of 9.5 rounds to the even neighbour 10
            ' and lands here, and 10.5 also becomes 10 rather than 11. A caller that passes
            ' fractional values and wants another rounding rule has to round them itself.
            Case 10
                MainForm.Label10.Show()
            Case 11
                MainForm.Label11.Show()
            Case 12
                MainForm.Label12.Show()
            Case 13
                MainForm.Label13.Show()
            Case 14
                MainForm.Label14.Show()
            Case 15
                MainForm.Label15.Show()
            Case 16
                MainForm.Label16.Show()
            Case 17
                MainForm.Label17.Show()
            Case 18
                MainForm.Label18.Show()
            Case 19
                MainForm.Label19.Show()
            Case 20
                MainForm.Label20.Show()
            Case 21
                MainForm.Label21.Show()
            Case 22
                MainForm.Label22.Show()
            Case 23
                MainForm.Label23.Show()
            Case 24
                MainForm.Label24.Show()
            Case 25
                MainForm.Label25.Show()
            ' The conversion to Integer can also fail before any Case is tested. With Option
            ' Strict Off, a Long or Decimal above Integer.MaxValue raises OverflowException at the
            ' call, instead of quietly matching nothing the way 676 does. Passing Nothing converts
            ' to 0, which falls through every Case.
            Case 26
                MainForm.Label26.Show()
            Case 27
                MainForm.Label27.Show()
            Case 28
                MainForm.Label28.Show()
            Case 29
                MainForm.Label29.Show()
            Case 30
                MainForm.Label30.Show()
            Case 31
                MainForm.Label31.Show()
            Case 32
                MainForm.Label32.Show()
            Case 33
                MainForm.Label33.Show()
            Case 34
                MainForm.Label34.Show()
            Case 35
                MainForm.Label35.Show()
            Case 36
                MainForm.Label36.Show()
            Case 37
                MainForm.Label37.Show()
            Case 38
                MainForm.Label38.Show()
            Case 39
                MainForm.Label39.Show()
            Case 40
                MainForm.Label40.Show()
            Case 41
                MainForm.Label41.Show()
            Case 42
                MainForm.Label42.Show()
            Case 43
                MainForm.Label43.Show()
            Case 44
                MainForm.Label44.Show()
            Case 45
                MainForm.Label45.Show()
            Case 46
                MainForm.Label46.Show()
            Case 47
                MainForm.Label47.Show()
            Case 48
                MainForm.Label48.Show()
            Case 49
                MainForm.Label49.Show()
            Case 50
                MainForm.Label50.Show()
            Case 51
                MainForm.Label51.Show()
            Case 52
                MainForm.Label52.Show()
            Case 53
                MainForm.Label53.Show()
            Case 54
                MainForm.Label54.Show()
            Case 55
                MainForm.Label55.Show()
            Case 56
                MainForm.Label56.Show()
            Case 57
                MainForm.Label57.Show()
            Case 58
                MainForm.Label58.Show()
            Case 59
                MainForm.Label59.Show()
            Case 60
                MainForm.Label60.Show()
            Case 61
                MainForm.Label61.Show()
            ' MainForm is reached by name here rather than passed in, so every call acts on the
            ' one object that name resolves to at the time of the call. When MainForm names a form
            ' class, Visual Basic resolves it through the form's default instance. That instance
            ' is created on first use and created again if the previous one was disposed, so a
            ' call made after the window has closed shows a label on a new form that has not been
            ' displayed.
            Case 62
                MainForm.Label62.Show()
            Case 63
                MainForm.Label63.Show()
            Case 64
                MainForm.Label64.Show()
            Case 65
                MainForm.Label65.Show()
            Case 66
                MainForm.Label66.Show()
            Case 67
                MainForm.Label67.Show()
            Case 68
                MainForm.Label68.Show()
            Case 69
                MainForm.Label69.Show()
            Case 70
                MainForm.Label70.Show()
            Case 71
                MainForm.Label71.Show()
            Case 72
                MainForm.Label72.Show()
            Case 73
                MainForm.Label73.Show()
            Case 74
                MainForm.Label74.Show()
            Case 75
                MainForm.Label75.Show()
            Case 76
                MainForm.Label76.Show()
            Case 77
                MainForm.Label77.Show()
            Case 78
                MainForm.Label78.Show()
            Case 79
                MainForm.Label79.Show()
            Case 80
                MainForm.Label80.Show()
            Case 81
                MainForm.Label81.Show()
            Case 82
                MainForm.Label82.Show()
            Case 83
                MainForm.Label83.Show()
            Case 84
                MainForm.Label84.Show()
            Case 85
                MainForm.Label85.Show()
            Case 86
                MainForm.Label86.Show()
            Case 87
                MainForm.Label87.Show()
            Case 88
                MainForm.Label88.Show()
            Case 89
                MainForm.Label89.Show()
            Case 90
                MainForm.Label90.Show()
            Case 91
                MainForm.Label91.Show()
            Case 92
                MainForm.Label92.Show()
            Case 93
                MainForm.Label93.Show()
            Case 94
                MainForm.Label94.Show()
            Case 95
                MainForm.Label95.Show()
            Case 96
                MainForm.Label96.Show()
            Case 97
                MainForm.Label97.Show()
            Case 98
                MainForm.Label98.Show()
            Case 99
                MainForm.Label99.Show()
            ' Show sets only the label's own flag. If MainForm, or a container that holds
            ' Label100, is still hidden, reading Label100.Visible returns False even after this
            ' call, because Windows Forms reports a control as visible only when all its parents
            ' are. The label appears once they are shown. Code that reads Visible to learn which
            ' cells have been shown must allow for this.
            Case 100
                ' Calling ShowCell before MainForm is first displayed is allowed. The flag set
                ' here is kept, and Label100 appears together with the form when the form is
                ' shown.
                MainForm.Label100.Show()
            Case 101
                MainForm.Label101.Show()
            Case 102
                MainForm.Label102.Show()
            Case 103
                MainForm.Label103.Show()
            Case 104
                MainForm.Label104.Show()
            Case 105
                MainForm.Label105.Show()
            Case 106
                MainForm.Label106.Show()
            Case 107
                MainForm.Label107.Show()
            Case 108
                MainForm.Label108.Show()
            Case 109
                MainForm.Label109.Show()
            Case 110
                MainForm.Label110.Show()
            Case 111
                MainForm.Label111.Show()
            Case 112
                MainForm.Label112.Show()
            Case 113
                MainForm.Label113.Show()
            Case 114
                MainForm.Label114.Show()
            Case 115
                MainForm.Label115.Show()
            Case 116
                MainForm.Label116.Show()
            Case 117
                MainForm.Label117.Show()
            Case 118
                MainForm.Label118.Show()
            Case 119
                MainForm.Label119.Show()
            Case 120
                MainForm.Label120.Show()
            Case 121
                MainForm.Label121.Show()
            Case 122
                MainForm.Label122.Show()
            Case 123
                MainForm.Label123.Show()
            Case 124
                MainForm.Label124.Show()
            Case 125
                MainForm.Label125.Show()
            Case 126
                MainForm.Label126.Show()
            Case 127
                MainForm.Label127.Show()
            Case 128
                MainForm.Label128.Show()
            Case 129
                MainForm.Label129.Show()
            Case 130
                MainForm.Label130.Show()
            Case 131
                MainForm.Label131.Show()
            Case 132
                MainForm.Label132.Show()
            Case 133
                MainForm.Label133.Show()
            Case 134
                MainForm.Label134.Show()
            Case 135
                MainForm.Label135.Show()
            Case 136
                MainForm.Label136.Show()
            Case 137
                MainForm.Label137.Show()
            Case 138
                MainForm.Label138.Show()
            Case 139
                MainForm.Label139.Show()
            Case 140
                MainForm.Label140.Show()
            Case 141
                MainForm.Label141.Show()
            Case 142
                MainForm.Label142.Show()
            Case 143
                MainForm.Label143.Show()
            Case 144
                MainForm.Label144.Show()
            Case 145
                MainForm.Label145.Show()
            Case 146
                MainForm.Label146.Show()
            Case 147
                MainForm.Label147.Show()
            Case 148
                MainForm.Label148.Show()
            Case 149
                MainForm.Label149.Show()
            ' Show leaves the stacking order unchanged. If Label150 overlaps another control that
            ' sits above it, the label becomes visible but can stay covered. Bringing it to the
            ' front needs a separate BringToFront call, and this method never makes one.
            Case 150
                ' Until this call a hidden Label150 receives no mouse input, because hidden
                ' controls get none. Once it is shown, any Click or mouse handler attached to it
                ' can start firing. Labels cannot take keyboard focus, so showing one leaves focus
                ' on whichever control had it before.
                MainForm.Label150.Show()
            Case 151
                MainForm.Label151.Show()
            Case 152
                MainForm.Label152.Show()
            Case 153
                MainForm.Label153.Show()
            Case 154
                MainForm.Label154.Show()
            Case 155
                MainForm.Label155.Show()
            Case 156
                MainForm.Label156.Show()
            Case 157
                MainForm.Label157.Show()
            Case 158
                MainForm.Label158.Show()
            Case 159
                MainForm.Label159.Show()
            Case 160
                MainForm.Label160.Show()
            Case 161
                MainForm.Label161.Show()
            Case 162
                MainForm.Label162.Show()
            Case 163
                MainForm.Label163.Show()
            Case 164
                MainForm.Label164.Show()
            Case 165
                MainForm.Label165.Show()
            Case 166
                MainForm.Label166.Show()
            Case 167
                MainForm.Label167.Show()
            Case 168
                MainForm.Label168.Show()
            Case 169
                MainForm.Label169.Show()
            Case 170
                MainForm.Label170.Show()
            Case 171
                MainForm.Label171.Show()
            Case 172
                MainForm.Label172.Show()
            Case 173
                MainForm.Label173.Show()
            Case 174
                MainForm.Label174.Show()
            Case 175
                MainForm.Label175.Show()
            Case 176
                MainForm.Label176.Show()
            Case 177
                MainForm.Label177.Show()
            Case 178
                MainForm.Label178.Show()
            Case 179
                MainForm.Label179.Show()
            Case 180
                MainForm.Label180.Show()
            Case 181
                MainForm.Label181.Show()
            Case 182
                MainForm.Label182.Show()
            Case 183
                MainForm.Label183.Show()
            Case 184
                MainForm.Label184.Show()
            Case 185
                MainForm.Label185.Show()
            Case 186
                MainForm.Label186.Show()
            Case 187
                MainForm.Label187.Show()
            Case 188
                MainForm.Label188.Show()
            Case 189
                MainForm.Label189.Show()
            Case 190
                MainForm.Label190.Show()
            Case 191
                MainForm.Label191.Show()
            Case 192
                MainForm.Label192.Show()
            Case 193
                MainForm.Label193.Show()
            Case 194
                MainForm.Label194.Show()
            Case 195
                MainForm.Label195.Show()
            Case 196
                MainForm.Label196.Show()
            Case 197
                MainForm.Label197.Show()
            Case 198
                MainForm.Label198.Show()
            Case 199
                MainForm.Label199.Show()
            ' Only visibility changes here. The label's text, colours, Enabled state, size and
            ' position stay as they were, so ShowCell(200) displays Label200 exactly as the
            ' designer or earlier code left it.
            Case 200
                MainForm.Label200.Show()
            Case 201
                MainForm.Label201.Show()
            Case 202
                MainForm.Label202.Show()
            Case 203
                MainForm.Label203.Show()
            Case 204
                MainForm.Label204.Show()
            Case 205
                MainForm.Label205.Show()
            Case 206
                MainForm.Label206.Show()
            Case 207
                MainForm.Label207.Show()
            Case 208
                MainForm.Label208.Show()
            Case 209
                MainForm.Label209.Show()
            Case 210
                MainForm.Label210.Show()
            Case 211
                MainForm.Label211.Show()
            Case 212
                MainForm.Label212.Show()
            Case 213
                MainForm.Label213.Show()
            Case 214
                MainForm.Label214.Show()
            Case 215
                MainForm.Label215.Show()
            Case 216
                MainForm.Label216.Show()
            Case 217
                MainForm.Label217.Show()
            Case 218
                MainForm.Label218.Show()
            Case 219
                MainForm.Label219.Show()
            Case 220
                MainForm.Label220.Show()
            Case 221
                MainForm.Label221.Show()
            Case 222
                MainForm.Label222.Show()
            Case 223
                MainForm.Label223.Show()
            Case 224
                MainForm.Label224.Show()
            Case 225
                MainForm.Label225.Show()
            Case 226
                MainForm.Label226.Show()
            Case 227
                MainForm.Label227.Show()
            Case 228
                MainForm.Label228.Show()
            Case 229
                MainForm.Label229.Show()
            Case 230
                MainForm.Label230.Show()
            Case 231
                MainForm.Label231.Show()
            Case 232
                MainForm.Label232.Show()
            Case 233
                MainForm.Label233.Show()
            Case 234
                MainForm.Label234.Show()
            Case 235
                MainForm.Label235.Show()
            Case 236
                MainForm.Label236.Show()
            Case 237
                MainForm.Label237.Show()
            Case 238
                MainForm.Label238.Show()
            Case 239
                MainForm.Label239.Show()
            Case 240
                MainForm.Label240.Show()
            Case 241
                MainForm.Label241.Show()
            Case 242
                MainForm.Label242.Show()
            Case 243
                MainForm.Label243.Show()
            Case 244
                MainForm.Label244.Show()
            Case 245
                MainForm.Label245.Show()
            Case 246
                MainForm.Label246.Show()
            Case 247
                MainForm.Label247.Show()
            Case 248
                MainForm.Label248.Show()
            Case 249
                MainForm.Label249.Show()
            ' When this call turns Label250 from hidden to shown on a visible form, Show raises
            ' the label's VisibleChanged event before it returns. Any handler attached to that
            ' event therefore runs inside ShowCell, on the caller's thread. A handler that calls
            ' ShowCell itself re-enters this Select before the outer call has finished.
            Case 250
                MainForm.Label250.Show()
            Case 251
                MainForm.Label251.Show()
            Case 252
                MainForm.Label252.Show()
            Case 253
                MainForm.Label253.Show()
            Case 254
                MainForm.Label254.Show()
            Case 255
                MainForm.Label255.Show()
            Case 256
                MainForm.Label256.Show()
            Case 257
                MainForm.Label257.Show()
            Case 258
                MainForm.Label258.Show()
            Case 259
                MainForm.Label259.Show()
            Case 260
                MainForm.Label260.Show()
            Case 261
                MainForm.Label261.Show()
            Case 262
                MainForm.Label262.Show()
            Case 263
                MainForm.Label263.Show()
            Case 264
                MainForm.Label264.Show()
            Case 265
                MainForm.Label265.Show()
            Case 266
                MainForm.Label266.Show()
            Case 267
                MainForm.Label267.Show()
            Case 268
                MainForm.Label268.Show()
            Case 269
                MainForm.Label269.Show()
            Case 270
                MainForm.Label270.Show()
            Case 271
                MainForm.Label271.Show()
            Case 272
                MainForm.Label272.Show()
            Case 273
                MainForm.Label273.Show()
            Case 274
                MainForm.Label274.Show()
            Case 275
                MainForm.Label275.Show()
            Case 276
                MainForm.Label276.Show()
            Case 277
                MainForm.Label277.Show()
            Case 278
                MainForm.Label278.Show()
            Case 279
                MainForm.Label279.Show()
            Case 280
                MainForm.Label280.Show()
            Case 281
                MainForm.Label281.Show()
            Case 282
                MainForm.Label282.Show()
            Case 283
                MainForm.Label283.Show()
            Case 284
                MainForm.Label284.Show()
            Case 285
                MainForm.Label285.Show()
            Case 286
                MainForm.Label286.Show()
            Case 287
                MainForm.Label287.Show()
            Case 288
                MainForm.Label288.Show()
            Case 289
                MainForm.Label289.Show()
            Case 290
                MainForm.Label290.Show()
            Case 291
                MainForm.Label291.Show()
            Case 292
                MainForm.Label292.Show()
            Case 293
                MainForm.Label293.Show()
            Case 294
                MainForm.Label294.Show()
            Case 295
                MainForm.Label295.Show()
            Case 296
                MainForm.Label296.Show()
            Case 297
                MainForm.Label297.Show()
            Case 298
                MainForm.Label298.Show()
            Case 299
                MainForm.Label299.Show()
            ' If the labels sit in a FlowLayoutPanel, a hidden label takes up no space there.
            ' Showing Label300 then makes the panel lay out its children again and can move every
            ' cell placed after it. On a plain form or Panel, where each label has a fixed
            ' Location, nothing else moves.
            Case 300
                ' Drawing does not happen inside Show. The label is marked for painting, and the
                ' painting waits for the message loop. If the caller goes on to run a long loop on
                ' the UI thread without returning, Label300 may not appear on screen until that
                ' loop ends.
                MainForm.Label300.Show()
            Case 301
                MainForm.Label301.Show()
            Case 302
                MainForm.Label302.Show()
            Case 303
                MainForm.Label303.Show()
            Case 304
                MainForm.Label304.Show()
            Case 305
                MainForm.Label305.Show()
            Case 306
                MainForm.Label306.Show()
            Case 307
                MainForm.Label307.Show()
            Case 308
                MainForm.Label308.Show()
            Case 309
                MainForm.Label309.Show()
            Case 310
                MainForm.Label310.Show()
            Case 311
                MainForm.Label311.Show()
            Case 312
                MainForm.Label312.Show()
            Case 313
                MainForm.Label313.Show()
            Case 314
                MainForm.Label314.Show()
            Case 315
                MainForm.Label315.Show()
            Case 316
                MainForm.Label316.Show()
            Case 317
                MainForm.Label317.Show()
            Case 318
                MainForm.Label318.Show()
            Case 319
                MainForm.Label319.Show()
            Case 320
                MainForm.Label320.Show()
            Case 321
                MainForm.Label321.Show()
            Case 322
                MainForm.Label322.Show()
            Case 323
                MainForm.Label323.Show()
            Case 324
                MainForm.Label324.Show()
            Case 325
                MainForm.Label325.Show()
            Case 326
                MainForm.Label326.Show()
            Case 327
                MainForm.Label327.Show()
            Case 328
                MainForm.Label328.Show()
            Case 329
                MainForm.Label329.Show()
            Case 330
                MainForm.Label330.Show()
            Case 331
                MainForm.Label331.Show()
            Case 332
                MainForm.Label332.Show()
            Case 333
                MainForm.Label333.Show()
            Case 334
                MainForm.Label334.Show()
            Case 335
                MainForm.Label335.Show()
            Case 336
                MainForm.Label336.Show()
            Case 337
                MainForm.Label337.Show()
            Case 338
                MainForm.Label338.Show()
            Case 339
                MainForm.Label339.Show()
            Case 340
                MainForm.Label340.Show()
            Case 341
                MainForm.Label341.Show()
            Case 342
                MainForm.Label342.Show()
            Case 343
                MainForm.Label343.Show()
            Case 344
                MainForm.Label344.Show()
            Case 345
                MainForm.Label345.Show()
            Case 346
                MainForm.Label346.Show()
            Case 347
                MainForm.Label347.Show()
            Case 348
                MainForm.Label348.Show()
            Case 349
                MainForm.Label349.Show()
            ' Each call that turns a hidden label visible makes its parent redo layout. Showing a
            ' long run of cells one call at a time repeats that work once per cell. Calling
            ' SuspendLayout and ResumeLayout on the parent around such a run lets the layout
            ' happen once.
            Case 350
                MainForm.Label350.Show()
            Case 351
                MainForm.Label351.Show()
            Case 352
                MainForm.Label352.Show()
            Case 353
                MainForm.Label353.Show()
            Case 354
                MainForm.Label354.Show()
            Case 355
                MainForm.Label355.Show()
            Case 356
                MainForm.Label356.Show()
            Case 357
                MainForm.Label357.Show()
            Case 358
                MainForm.Label358.Show()
            Case 359
                MainForm.Label359.Show()
            Case 360
                MainForm.Label360.Show()
            Case 361
                MainForm.Label361.Show()
            Case 362
                MainForm.Label362.Show()
            Case 363
                MainForm.Label363.Show()
            Case 364
                MainForm.Label364.Show()
            Case 365
                MainForm.Label365.Show()
            Case 366
                MainForm.Label366.Show()
            Case 367
                MainForm.Label367.Show()
            Case 368
                MainForm.Label368.Show()
            Case 369
                MainForm.Label369.Show()
            Case 370
                MainForm.Label370.Show()
            Case 371
                MainForm.Label371.Show()
            Case 372
                MainForm.Label372.Show()
            Case 373
                MainForm.Label373.Show()
            Case 374
                MainForm.Label374.Show()
            Case 375
                MainForm.Label375.Show()
            Case 376
                MainForm.Label376.Show()
            Case 377
                MainForm.Label377.Show()
            Case 378
                MainForm.Label378.Show()
            Case 379
                MainForm.Label379.Show()
            Case 380
                MainForm.Label380.Show()
            Case 381
                MainForm.Label381.Show()
            Case 382
                MainForm.Label382.Show()
            Case 383
                MainForm.Label383.Show()
            Case 384
                MainForm.Label384.Show()
            Case 385
                MainForm.Label385.Show()
            Case 386
                MainForm.Label386.Show()
            Case 387
                MainForm.Label387.Show()
            Case 388
                MainForm.Label388.Show()
            Case 389
                MainForm.Label389.Show()
            Case 390
                MainForm.Label390.Show()
            Case 391
                MainForm.Label391.Show()
            Case 392
                MainForm.Label392.Show()
            Case 393
                MainForm.Label393.Show()
            Case 394
                MainForm.Label394.Show()
            Case 395
                MainForm.Label395.Show()
            Case 396
                MainForm.Label396.Show()
            Case 397
                MainForm.Label397.Show()
            Case 398
                MainForm.Label398.Show()
            Case 399
                MainForm.Label399.Show()
            ' ShowCell is a Sub, so it reports back neither a match nor a miss. The only visible
            ' effect of ShowCell(400) is Label400 becoming visible. A caller that needs a record
            ' of which numbers were shown has to keep that record itself.
            Case 400
                MainForm.Label400.Show()
            Case 401
                MainForm.Label401.Show()
            Case 402
                MainForm.Label402.Show()
            Case 403
                MainForm.Label403.Show()
            Case 404
                MainForm.Label404.Show()
            Case 405
                MainForm.Label405.Show()
            Case 406
                MainForm.Label406.Show()
            Case 407
                MainForm.Label407.Show()
            Case 408
                MainForm.Label408.Show()
            Case 409
                MainForm.Label409.Show()
            Case 410
                MainForm.Label410.Show()
            Case 411
                MainForm.Label411.Show()
            Case 412
                MainForm.Label412.Show()
            Case 413
                MainForm.Label413.Show()
            Case 414
                MainForm.Label414.Show()
            Case 415
                MainForm.Label415.Show()
            Case 416
                MainForm.Label416.Show()
            Case 417
                MainForm.Label417.Show()
            Case 418
                MainForm.Label418.Show()
            Case 419
                MainForm.Label419.Show()
            Case 420
                MainForm.Label420.Show()
            Case 421
                MainForm.Label421.Show()
            Case 422
                MainForm.Label422.Show()
            Case 423
                MainForm.Label423.Show()
            Case 424
                MainForm.Label424.Show()
            Case 425
                MainForm.Label425.Show()
            Case 426
                MainForm.Label426.Show()
            Case 427
                MainForm.Label427.Show()
            Case 428
                MainForm.Label428.Show()
            Case 429
                MainForm.Label429.Show()
            Case 430
                MainForm.Label430.Show()
            Case 431
                MainForm.Label431.Show()
            Case 432
                MainForm.Label432.Show()
            Case 433
                MainForm.Label433.Show()
            Case 434
                MainForm.Label434.Show()
            Case 435
                MainForm.Label435.Show()
            Case 436
                MainForm.Label436.Show()
            Case 437
                MainForm.Label437.Show()
            Case 438
                MainForm.Label438.Show()
            Case 439
                MainForm.Label439.Show()
            Case 440
                MainForm.Label440.Show()
            Case 441
                MainForm.Label441.Show()
            Case 442
                MainForm.Label442.Show()
            Case 443
                MainForm.Label443.Show()
            Case 444
                MainForm.Label444.Show()
            Case 445
                MainForm.Label445.Show()
            Case 446
                MainForm.Label446.Show()
            Case 447
                MainForm.Label447.Show()
            Case 448
                MainForm.Label448.Show()
            Case 449
                MainForm.Label449.Show()
            ' Visual Basic accepts the same constant in two Case clauses and runs only the first
            ' one that matches. If a copy-and-paste edit ever gave this block the number of an
            ' earlier one, ShowCell with that number would keep showing the earlier label, and
            ' this label could no longer be reached through ShowCell.
            Case 450
                MainForm.Label450.Show()
            Case 451
                MainForm.Label451.Show()
            Case 452
                MainForm.Label452.Show()
            Case 453
                MainForm.Label453.Show()
            Case 454
                MainForm.Label454.Show()
            Case 455
                MainForm.Label455.Show()
            Case 456
                MainForm.Label456.Show()
            Case 457
                MainForm.Label457.Show()
            Case 458
                MainForm.Label458.Show()
            Case 459
                MainForm.Label459.Show()
            Case 460
                MainForm.Label460.Show()
            Case 461
                MainForm.Label461.Show()
            Case 462
                MainForm.Label462.Show()
            Case 463
                MainForm.Label463.Show()
            Case 464
                MainForm.Label464.Show()
            Case 465
                MainForm.Label465.Show()
            Case 466
                MainForm.Label466.Show()
            Case 467
                MainForm.Label467.Show()
            Case 468
                MainForm.Label468.Show()
            Case 469
                MainForm.Label469.Show()
            Case 470
                MainForm.Label470.Show()
            Case 471
                MainForm.Label471.Show()
            Case 472
                MainForm.Label472.Show()
            Case 473
                MainForm.Label473.Show()
            Case 474
                MainForm.Label474.Show()
            Case 475
                MainForm.Label475.Show()
            Case 476
                MainForm.Label476.Show()
            Case 477
                MainForm.Label477.Show()
            Case 478
                MainForm.Label478.Show()
            Case 479
                MainForm.Label479.Show()
            Case 480
                MainForm.Label480.Show()
            Case 481
                MainForm.Label481.Show()
            Case 482
                MainForm.Label482.Show()
            Case 483
                MainForm.Label483.Show()
            Case 484
                MainForm.Label484.Show()
            Case 485
                MainForm.Label485.Show()
            Case 486
                MainForm.Label486.Show()
            Case 487
                MainForm.Label487.Show()
            Case 488
                MainForm.Label488.Show()
            Case 489
                MainForm.Label489.Show()
            Case 490
                MainForm.Label490.Show()
            Case 491
                MainForm.Label491.Show()
            Case 492
                MainForm.Label492.Show()
            Case 493
                MainForm.Label493.Show()
            Case 494
                MainForm.Label494.Show()
            Case 495
                MainForm.Label495.Show()
            Case 496
                MainForm.Label496.Show()
            Case 497
                MainForm.Label497.Show()
            Case 498
                MainForm.Label498.Show()
            Case 499
                MainForm.Label499.Show()
            ' No arithmetic is done on Number. There is no row and column split, no offset and no
            ' wrap-around. ShowCell(500) runs only this Case and shows Label500, and
            ' ShowCell(1175) does not wrap round to any label.
            Case 500
                MainForm.Label500.Show()
            Case 501
                MainForm.Label501.Show()
            Case 502
                MainForm.Label502.Show()
            Case 503
                MainForm.Label503.Show()
            Case 504
                MainForm.Label504.Show()
            Case 505
                MainForm.Label505.Show()
            Case 506
                MainForm.Label506.Show()
            Case 507
                MainForm.Label507.Show()
            Case 508
                MainForm.Label508.Show()
            Case 509
                MainForm.Label509.Show()
            Case 510
                MainForm.Label510.Show()
            Case 511
                MainForm.Label511.Show()
            Case 512
                MainForm.Label512.Show()
            Case 513
                MainForm.Label513.Show()
            Case 514
                MainForm.Label514.Show()
            Case 515
                MainForm.Label515.Show()
            Case 516
                MainForm.Label516.Show()
            Case 517
                MainForm.Label517.Show()
            Case 518
                MainForm.Label518.Show()
            Case 519
                MainForm.Label519.Show()
            Case 520
                MainForm.Label520.Show()
            Case 521
                MainForm.Label521.Show()
            Case 522
                MainForm.Label522.Show()
            Case 523
                MainForm.Label523.Show()
            Case 524
                MainForm.Label524.Show()
            Case 525
                MainForm.Label525.Show()
            Case 526
                MainForm.Label526.Show()
            Case 527
                MainForm.Label527.Show()
            Case 528
                MainForm.Label528.Show()
            Case 529
                MainForm.Label529.Show()
            Case 530
                MainForm.Label530.Show()
            Case 531
                MainForm.Label531.Show()
            Case 532
                MainForm.Label532.Show()
            Case 533
                MainForm.Label533.Show()
            Case 534
                MainForm.Label534.Show()
            Case 535
                MainForm.Label535.Show()
            Case 536
                MainForm.Label536.Show()
            Case 537
                MainForm.Label537.Show()
            Case 538
                MainForm.Label538.Show()
            Case 539
                MainForm.Label539.Show()
            Case 540
                MainForm.Label540.Show()
            Case 541
                MainForm.Label541.Show()
            Case 542
                MainForm.Label542.Show()
            Case 543
                MainForm.Label543.Show()
            Case 544
                MainForm.Label544.Show()
            Case 545
                MainForm.Label545.Show()
            Case 546
                MainForm.Label546.Show()
            Case 547
                MainForm.Label547.Show()
            Case 548
                MainForm.Label548.Show()
            Case 549
                MainForm.Label549.Show()
            ' Nothing in this method catches exceptions. If a VisibleChanged or layout handler on
            ' Label550 throws, the exception passes out through Show and out of ShowCell to the
            ' caller. Labels shown by earlier calls stay shown, because nothing is undone.
            Case 550
                MainForm.Label550.Show()
            Case 551
                MainForm.Label551.Show()
            Case 552
                MainForm.Label552.Show()
            Case 553
                MainForm.Label553.Show()
            Case 554
                MainForm.Label554.Show()
            Case 555
                MainForm.Label555.Show()
            Case 556
                MainForm.Label556.Show()
            Case 557
                MainForm.Label557.Show()
            Case 558
                MainForm.Label558.Show()
            Case 559
                MainForm.Label559.Show()
            Case 560
                MainForm.Label560.Show()
            Case 561
                MainForm.Label561.Show()
            Case 562
                MainForm.Label562.Show()
            Case 563
                MainForm.Label563.Show()
            Case 564
                MainForm.Label564.Show()
            Case 565
                MainForm.Label565.Show()
            Case 566
                MainForm.Label566.Show()
            Case 567
                MainForm.Label567.Show()
            Case 568
                MainForm.Label568.Show()
            Case 569
                MainForm.Label569.Show()
            Case 570
                MainForm.Label570.Show()
            Case 571
                MainForm.Label571.Show()
            Case 572
                MainForm.Label572.Show()
            Case 573
                MainForm.Label573.Show()
            Case 574
                MainForm.Label574.Show()
            Case 575
                MainForm.Label575.Show()
            Case 576
                MainForm.Label576.Show()
            Case 577
                MainForm.Label577.Show()
            Case 578
                MainForm.Label578.Show()
            Case 579
                MainForm.Label579.Show()
            Case 580
                MainForm.Label580.Show()
            Case 581
                MainForm.Label581.Show()
            Case 582
                MainForm.Label582.Show()
            Case 583
                MainForm.Label583.Show()
            Case 584
                MainForm.Label584.Show()
            Case 585
                MainForm.Label585.Show()
            Case 586
                MainForm.Label586.Show()
            Case 587
                MainForm.Label587.Show()
            Case 588
                MainForm.Label588.Show()
            Case 589
                MainForm.Label589.Show()
            Case 590
                MainForm.Label590.Show()
            Case 591
                MainForm.Label591.Show()
            Case 592
                MainForm.Label592.Show()
            Case 593
                MainForm.Label593.Show()
            Case 594
                MainForm.Label594.Show()
            Case 595
                MainForm.Label595.Show()
            Case 596
                MainForm.Label596.Show()
            Case 597
                MainForm.Label597.Show()
            Case 598
                MainForm.Label598.Show()
            Case 599
                MainForm.Label599.Show()
            ' This Select reads no stored state and writes only the chosen label's Visible flag.
            ' ShowCell(600) therefore gives the same result whatever calls came before it, and a
            ' batch of cell numbers can be shown in any order with the same final board.
            Case 600
                MainForm.Label600.Show()
            Case 601
                MainForm.Label601.Show()
            Case 602
                MainForm.Label602.Show()
            Case 603
                MainForm.Label603.Show()
            Case 604
                MainForm.Label604.Show()
            Case 605
                MainForm.Label605.Show()
            Case 606
                MainForm.Label606.Show()
            Case 607
                MainForm.Label607.Show()
            Case 608
                MainForm.Label608.Show()
            Case 609
                MainForm.Label609.Show()
            Case 610
                MainForm.Label610.Show()
            Case 611
                MainForm.Label611.Show()
            Case 612
                MainForm.Label612.Show()
            Case 613
                MainForm.Label613.Show()
            Case 614
                MainForm.Label614.Show()
            Case 615
                MainForm.Label615.Show()
            Case 616
                MainForm.Label616.Show()
            Case 617
                MainForm.Label617.Show()
            Case 618
                MainForm.Label618.Show()
            Case 619
                MainForm.Label619.Show()
            Case 620
                MainForm.Label620.Show()
            Case 621
                MainForm.Label621.Show()
            Case 622
                MainForm.Label622.Show()
            Case 623
                MainForm.Label623.Show()
            Case 624
                MainForm.Label624.Show()
            Case 625
                MainForm.Label625.Show()
            Case 626
                MainForm.Label626.Show()
            Case 627
                MainForm.Label627.Show()
            Case 628
                MainForm.Label628.Show()
            Case 629
                MainForm.Label629.Show()
            Case 630
                MainForm.Label630.Show()
            Case 631
                MainForm.Label631.Show()
            Case 632
                MainForm.Label632.Show()
            Case 633
                MainForm.Label633.Show()
            Case 634
                MainForm.Label634.Show()
            Case 635
                MainForm.Label635.Show()
            Case 636
                MainForm.Label636.Show()
            Case 637
                MainForm.Label637.Show()
            Case 638
                MainForm.Label638.Show()
            Case 639
                MainForm.Label639.Show()
            Case 640
                MainForm.Label640.Show()
            Case 641
                MainForm.Label641.Show()
            Case 642
                MainForm.Label642.Show()
            Case 643
                MainForm.Label643.Show()
            Case 644
                MainForm.Label644.Show()
            Case 645
                MainForm.Label645.Show()
            Case 646
                MainForm.Label646.Show()
            Case 647
                MainForm.Label647.Show()
            Case 648
                MainForm.Label648.Show()
            Case 649
                MainForm.Label649.Show()
            ' The Select decides on Number alone and never reads the board. Showing cells 650 and
            ' 651 leaves Label650 and Label651 visible and every other label as it was, whether or
            ' not the numbers are adjacent.
            Case 650
                MainForm.Label650.Show()
            Case 651
                MainForm.Label651.Show()
            Case 652
                MainForm.Label652.Show()
            Case 653
                MainForm.Label653.Show()
            Case 654
                MainForm.Label654.Show()
            Case 655
                MainForm.Label655.Show()
            Case 656
                MainForm.Label656.Show()
            Case 657
                MainForm.Label657.Show()
            Case 658
                MainForm.Label658.Show()
            Case 659
                MainForm.Label659.Show()
            Case 660
                MainForm.Label660.Show()
            Case 661
                MainForm.Label661.Show()
            Case 662
                MainForm.Label662.Show()
            Case 663
                MainForm.Label663.Show()
            Case 664
                MainForm.Label664.Show()
            Case 665
                MainForm.Label665.Show()
            Case 666
                MainForm.Label666.Show()
            Case 667
                MainForm.Label667.Show()
            Case 668
                MainForm.Label668.Show()
            Case 669
                MainForm.Label669.Show()
            Case 670
                MainForm.Label670.Show()
            Case 671
                MainForm.Label671.Show()
            Case 672
                MainForm.Label672.Show()
            Case 673
                MainForm.Label673.Show()
            ' The Select holds 675 branches, one for each whole number from 1 to 675 with no gaps,
            ' so every Integer in that range shows exactly one label and no two numbers share one.
            Case 674
                MainForm.Label674.Show()
            ' 675 is the top of the accepted range. A label numbered above 675 cannot be shown
            ' through this method unless a matching Case is added here, and ShowCell(676) leaves
            ' the board unchanged.
            Case 675
                ' Label675 is the highest label this method can reach. A loop such as For i = 1 To
                ' 675 calling ShowCell(i) hits every Case here exactly once and shows all 675
                ' labels. A loop that runs to 680 makes five extra calls that return without
                ' effect.
                MainForm.Label675.Show()
        End Select
    End Sub

End Module
