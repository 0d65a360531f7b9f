Partial Module Module1
    ''' <summary>
    ''' Hides the board cell whose number is given, where cell n is the control named Label followed
    ''' by n, so cell 37 is Label37. The match is by control name, not by where the label sits on
    ''' the form or by tab order, so renaming a label breaks its cell without any error here. Only
    ''' numbers 1 through 675 have a matching case. Zero, negative numbers and anything above 675
    ''' fall through the Select without hiding anything and without raising an error, so callers get
    ''' no signal that the number was out of range. Windows Forms controls should only be touched
    ''' from the thread that created them, so call this from the UI thread.
    ''' </summary>
    Public Sub HideCell(ByVal Number As Integer)
        ' Each value from 1 to 675 appears exactly once, so at most one label is hidden per call.
        ' The order of the cases does not change the result, since Select Case stops at the first
        ' match and no two cases overlap. Adding a cell needs both a new Case here and a new label
        ' on MainForm with the matching name. A Case that names a label the form does not have
        ' will not compile.
        Select Case Number
            ' Hide sets the label's Visible property to False and leaves the control on the form.
            ' It keeps its text, position and place in the form's Controls collection, so it can
            ' be shown again with Show or Visible = True. This routine never shows a label again.
            ' Calling it twice with the same number leaves that label hidden and changes nothing
            ' else.
            Case 1
                ' Number = 1 is the lowest value that reaches a Hide call. The Case tests Number =
                ' 1 as integer equality, so it matches only exactly 1. It never matches 10, 100 or
                ' any other number whose digits start with 1, even though the names of those
                ' labels begin with Label1.
                MainForm.Label1.Hide()
            Case 2
                ' Hide raises the label's VisibleChanged event only when Visible actually changes
                ' from True to False. Any handler attached to that event runs on this thread
                ' before Hide returns and before the Select ends. A second Hide on a label that is
                ' already hidden leaves Visible unchanged, so the event is not raised again.
                MainForm.Label2.Hide()
            Case 3
                ' Once hidden, a label gets no mouse clicks or hover events. A click at its old
                ' spot goes to whatever control or form surface lies beneath it. Any click
                ' handling on these labels therefore stops firing for a cell once this routine
                ' hides it.
                MainForm.Label3.Hide()
            Case 4
                ' If the label's parent is a FlowLayoutPanel, hidden children are left out of its
                ' layout, so the cells after this one move up to close the gap. On a parent that
                ' places children by fixed Location values, every other label stays exactly where
                ' it was.
                MainForm.Label4.Hide()
            Case 5
                ' Text, colours, Tag and attached handlers are all left as they were. Anything
                ' written to them while the label is hidden is stored at once but stays out of
                ' sight until the label is shown again.
                MainForm.Label5.Hide()
            Case 6
                ' The parent's Controls.Count does not drop when a cell is hidden. Counting
                ' controls still counts every cell, so a count of the cells still on view has to
                ' test Visible on each one.
                MainForm.Label6.Hide()
            Case 7
                ' Visible reads False on a child whose parent is hidden, even if Hide was never
                ' called on it. So a False Visible does not by itself show that this routine hid
                ' the label. A label hidden here stays hidden when its parent is shown again.
                MainForm.Label7.Hide()
            Case 8
                MainForm.Label8.Hide()
            Case 9
                MainForm.Label9.Hide()
            Case 10
                ' Number 10 matches here. The label names grow from one digit to two at this
                ' point, but the Select compares integers, so no text padding or parsing is
                ' involved at any length of name.
                MainForm.Label10.Hide()
            Case 11
                MainForm.Label11.Hide()
            Case 12
                MainForm.Label12.Hide()
            Case 13
                MainForm.Label13.Hide()
            Case 14
                MainForm.Label14.Hide()
            Case 15
                MainForm.Label15.Hide()
            Case 16
                MainForm.Label16.Hide()
            Case 17
                MainForm.Label17.Hide()
            Case 18
                MainForm.Label18.Hide()
            Case 19
                ' Number is passed ByVal, so the routine works on its own copy and cannot change
                ' the caller's variable. Select Case evaluates Number once and then compares that
                ' single value against the cases in turn.
                MainForm.Label19.Hide()
            Case 20
                MainForm.Label20.Hide()
            Case 21
                MainForm.Label21.Hide()
            Case 22
                MainForm.Label22.Hide()
            Case 23
                MainForm.Label23.Hide()
            Case 24
                MainForm.Label24.Hide()
            Case 25
                MainForm.Label25.Hide()
            Case 26
                MainForm.Label26.Hide()
            Case 27
                MainForm.Label27.Hide()
            Case 28
                MainForm.Label28.Hide()
            Case 29
                MainForm.Label29.Hide()
            Case 30
                MainForm.Label30.Hide()
            Case 31
                MainForm.Label31.Hide()
            Case 32
                MainForm.Label32.Hide()
            Case 33
                MainForm.Label33.Hide()
            Case 34
                MainForm.Label34.Hide()
            Case 35
                MainForm.Label35.Hide()
            Case 36
                MainForm.Label36.Hide()
            Case 37
                MainForm.Label37.Hide()
            Case 38
                ' Number = 38 also arrives when a caller passes the Double 37.5 or 38.5 under
                ' Option Strict Off. The implicit conversion to Integer rounds halves to the even
                ' neighbour, so 37.5 becomes 38 and 38.5 becomes 38, and both hide Label38. By the
                ' same rule 36.5 becomes 36 and hides Label36. CInt rounds the same way.
                MainForm.Label38.Hide()
            Case 39
                MainForm.Label39.Hide()
            Case 40
                MainForm.Label40.Hide()
            Case 41
                MainForm.Label41.Hide()
            Case 42
                MainForm.Label42.Hide()
            Case 43
                MainForm.Label43.Hide()
            Case 44
                MainForm.Label44.Hide()
            Case 45
                MainForm.Label45.Hide()
            Case 46
                MainForm.Label46.Hide()
            Case 47
                MainForm.Label47.Hide()
            Case 48
                MainForm.Label48.Hide()
            Case 49
                MainForm.Label49.Hide()
            Case 50
                MainForm.Label50.Hide()
            Case 51
                MainForm.Label51.Hide()
            Case 52
                MainForm.Label52.Hide()
            Case 53
                MainForm.Label53.Hide()
            Case 54
                ' A caller passing a Long must fit Integer's range of -2147483648 to 2147483647. A
                ' larger Long raises OverflowException during conversion, before this routine
                ' runs. A Long of 676 converts without error and then matches no Case.
                MainForm.Label54.Hide()
            Case 55
                MainForm.Label55.Hide()
            Case 56
                MainForm.Label56.Hide()
            Case 57
                MainForm.Label57.Hide()
            Case 58
                MainForm.Label58.Hide()
            Case 59
                MainForm.Label59.Hide()
            Case 60
                MainForm.Label60.Hide()
            Case 61
                MainForm.Label61.Hide()
            Case 62
                MainForm.Label62.Hide()
            Case 63
                MainForm.Label63.Hide()
            Case 64
                MainForm.Label64.Hide()
            Case 65
                MainForm.Label65.Hide()
            Case 66
                MainForm.Label66.Hide()
            Case 67
                MainForm.Label67.Hide()
            Case 68
                MainForm.Label68.Hide()
            Case 69
                MainForm.Label69.Hide()
            Case 70
                MainForm.Label70.Hide()
            Case 71
                MainForm.Label71.Hide()
            Case 72
                MainForm.Label72.Hide()
            Case 73
                MainForm.Label73.Hide()
            Case 74
                MainForm.Label74.Hide()
            Case 75
                MainForm.Label75.Hide()
            Case 76
                MainForm.Label76.Hide()
            Case 77
                MainForm.Label77.Hide()
            Case 78
                MainForm.Label78.Hide()
            Case 79
                MainForm.Label79.Hide()
            Case 80
                MainForm.Label80.Hide()
            Case 81
                MainForm.Label81.Hide()
            Case 82
                MainForm.Label82.Hide()
            Case 83
                MainForm.Label83.Hide()
            Case 84
                MainForm.Label84.Hide()
            Case 85
                MainForm.Label85.Hide()
            Case 86
                MainForm.Label86.Hide()
            Case 87
                MainForm.Label87.Hide()
            Case 88
                MainForm.Label88.Hide()
            Case 89
                MainForm.Label89.Hide()
            Case 90
                MainForm.Label90.Hide()
            Case 91
                MainForm.Label91.Hide()
            Case 92
                MainForm.Label92.Hide()
            Case 93
                MainForm.Label93.Hide()
            Case 94
                MainForm.Label94.Hide()
            Case 95
                MainForm.Label95.Hide()
            Case 96
                MainForm.Label96.Hide()
            Case 97
                MainForm.Label97.Hide()
            Case 98
                MainForm.Label98.Hide()
            Case 99
                MainForm.Label99.Hide()
            Case 100
                ' Number 100 is where the label names reach three digits. As with the change from
                ' Label9 to Label10, only the integer value decides the match, so 100 never
                ' matches Case 10 or Case 1.
                MainForm.Label100.Hide()
            Case 101
                MainForm.Label101.Hide()
            Case 102
                MainForm.Label102.Hide()
            Case 103
                MainForm.Label103.Hide()
            Case 104
                MainForm.Label104.Hide()
            Case 105
                MainForm.Label105.Hide()
            Case 106
                MainForm.Label106.Hide()
            Case 107
                MainForm.Label107.Hide()
            Case 108
                MainForm.Label108.Hide()
            Case 109
                MainForm.Label109.Hide()
            Case 110
                MainForm.Label110.Hide()
            Case 111
                MainForm.Label111.Hide()
            Case 112
                MainForm.Label112.Hide()
            Case 113
                MainForm.Label113.Hide()
            Case 114
                MainForm.Label114.Hide()
            Case 115
                MainForm.Label115.Hide()
            Case 116
                MainForm.Label116.Hide()
            Case 117
                MainForm.Label117.Hide()
            Case 118
                MainForm.Label118.Hide()
            Case 119
                ' Hide marks the label's area for repaint, but the screen is only redrawn when the
                ' UI thread next handles its messages. A loop that hides many cells without
                ' yielding shows all of them vanishing together once the loop ends and the thread
                ' goes idle.
                MainForm.Label119.Hide()
            Case 120
                MainForm.Label120.Hide()
            Case 121
                MainForm.Label121.Hide()
            Case 122
                MainForm.Label122.Hide()
            Case 123
                MainForm.Label123.Hide()
            Case 124
                MainForm.Label124.Hide()
            Case 125
                MainForm.Label125.Hide()
            Case 126
                MainForm.Label126.Hide()
            Case 127
                MainForm.Label127.Hide()
            Case 128
                MainForm.Label128.Hide()
            Case 129
                MainForm.Label129.Hide()
            Case 130
                MainForm.Label130.Hide()
            Case 131
                MainForm.Label131.Hide()
            Case 132
                MainForm.Label132.Hide()
            Case 133
                MainForm.Label133.Hide()
            Case 134
                MainForm.Label134.Hide()
            Case 135
                MainForm.Label135.Hide()
            Case 136
                MainForm.Label136.Hide()
            Case 137
                MainForm.Label137.Hide()
            Case 138
                MainForm.Label138.Hide()
            Case 139
                ' A label that overlapped another control in z-order no longer covers it once
                ' hidden. Whatever sat behind it, the form background or a sibling control,
                ' becomes visible in that spot.
                MainForm.Label139.Hide()
            Case 140
                MainForm.Label140.Hide()
            Case 141
                MainForm.Label141.Hide()
            Case 142
                MainForm.Label142.Hide()
            Case 143
                MainForm.Label143.Hide()
            Case 144
                MainForm.Label144.Hide()
            Case 145
                MainForm.Label145.Hide()
            Case 146
                MainForm.Label146.Hide()
            Case 147
                MainForm.Label147.Hide()
            Case 148
                MainForm.Label148.Hide()
            Case 149
                MainForm.Label149.Hide()
            Case 150
                MainForm.Label150.Hide()
            Case 151
                MainForm.Label151.Hide()
            Case 152
                MainForm.Label152.Hide()
            Case 153
                MainForm.Label153.Hide()
            Case 154
                MainForm.Label154.Hide()
            Case 155
                MainForm.Label155.Hide()
            Case 156
                MainForm.Label156.Hide()
            Case 157
                MainForm.Label157.Hide()
            Case 158
                MainForm.Label158.Hide()
            Case 159
                MainForm.Label159.Hide()
            Case 160
                MainForm.Label160.Hide()
            Case 161
                MainForm.Label161.Hide()
            Case 162
                MainForm.Label162.Hide()
            Case 163
                MainForm.Label163.Hide()
            Case 164
                ' Hide changes only Visible; Enabled keeps its old value. Code that checks Enabled
                ' to tell hidden cells from shown ones sees no difference, so it must test Visible
                ' instead.
                MainForm.Label164.Hide()
            Case 165
                MainForm.Label165.Hide()
            Case 166
                MainForm.Label166.Hide()
            Case 167
                MainForm.Label167.Hide()
            Case 168
                MainForm.Label168.Hide()
            Case 169
                MainForm.Label169.Hide()
            Case 170
                MainForm.Label170.Hide()
            Case 171
                MainForm.Label171.Hide()
            Case 172
                MainForm.Label172.Hide()
            Case 173
                MainForm.Label173.Hide()
            Case 174
                MainForm.Label174.Hide()
            Case 175
                MainForm.Label175.Hide()
            Case 176
                MainForm.Label176.Hide()
            Case 177
                MainForm.Label177.Hide()
            Case 178
                MainForm.Label178.Hide()
            Case 179
                MainForm.Label179.Hide()
            Case 180
                MainForm.Label180.Hide()
            Case 181
                MainForm.Label181.Hide()
            Case 182
                MainForm.Label182.Hide()
            Case 183
                MainForm.Label183.Hide()
            Case 184
                MainForm.Label184.Hide()
            Case 185
                MainForm.Label185.Hide()
            Case 186
                MainForm.Label186.Hide()
            Case 187
                MainForm.Label187.Hide()
            Case 188
                MainForm.Label188.Hide()
            Case 189
                ' If the label field on MainForm is Nothing when this runs, the Hide call raises
                ' NullReferenceException and no label's visibility changes. The exception reaches
                ' the caller because the routine has no error handling.
                MainForm.Label189.Hide()
            Case 190
                MainForm.Label190.Hide()
            Case 191
                MainForm.Label191.Hide()
            Case 192
                MainForm.Label192.Hide()
            Case 193
                MainForm.Label193.Hide()
            Case 194
                MainForm.Label194.Hide()
            Case 195
                MainForm.Label195.Hide()
            Case 196
                MainForm.Label196.Hide()
            Case 197
                MainForm.Label197.Hide()
            Case 198
                MainForm.Label198.Hide()
            Case 199
                MainForm.Label199.Hide()
            Case 200
                MainForm.Label200.Hide()
            Case 201
                MainForm.Label201.Hide()
            Case 202
                MainForm.Label202.Hide()
            Case 203
                MainForm.Label203.Hide()
            Case 204
                MainForm.Label204.Hide()
            Case 205
                MainForm.Label205.Hide()
            Case 206
                MainForm.Label206.Hide()
            Case 207
                MainForm.Label207.Hide()
            Case 208
                MainForm.Label208.Hide()
            Case 209
                MainForm.Label209.Hide()
            Case 210
                MainForm.Label210.Hide()
            Case 211
                MainForm.Label211.Hide()
            Case 212
                MainForm.Label212.Hide()
            Case 213
                MainForm.Label213.Hide()
            Case 214
                ' An exception thrown by a VisibleChanged handler on the label also passes
                ' straight out of HideCell to the caller. Visible has already been set to False by
                ' then. Since each call touches one label only, there is no batch of cells left
                ' half done.
                MainForm.Label214.Hide()
            Case 215
                MainForm.Label215.Hide()
            Case 216
                MainForm.Label216.Hide()
            Case 217
                MainForm.Label217.Hide()
            Case 218
                MainForm.Label218.Hide()
            Case 219
                MainForm.Label219.Hide()
            Case 220
                MainForm.Label220.Hide()
            Case 221
                MainForm.Label221.Hide()
            Case 222
                MainForm.Label222.Hide()
            Case 223
                MainForm.Label223.Hide()
            Case 224
                MainForm.Label224.Hide()
            Case 225
                MainForm.Label225.Hide()
            Case 226
                MainForm.Label226.Hide()
            Case 227
                MainForm.Label227.Hide()
            Case 228
                MainForm.Label228.Hide()
            Case 229
                MainForm.Label229.Hide()
            Case 230
                MainForm.Label230.Hide()
            Case 231
                MainForm.Label231.Hide()
            Case 232
                MainForm.Label232.Hide()
            Case 233
                MainForm.Label233.Hide()
            Case 234
                MainForm.Label234.Hide()
            Case 235
                MainForm.Label235.Hide()
            Case 236
                MainForm.Label236.Hide()
            Case 237
                MainForm.Label237.Hide()
            Case 238
                MainForm.Label238.Hide()
            Case 239
                MainForm.Label239.Hide()
            Case 240
                MainForm.Label240.Hide()
            Case 241
                MainForm.Label241.Hide()
            Case 242
                MainForm.Label242.Hide()
            Case 243
                MainForm.Label243.Hide()
            Case 244
                MainForm.Label244.Hide()
            Case 245
                MainForm.Label245.Hide()
            Case 246
                MainForm.Label246.Hide()
            Case 247
                MainForm.Label247.Hide()
            Case 248
                MainForm.Label248.Hide()
            Case 249
                MainForm.Label249.Hide()
            Case 250
                MainForm.Label250.Hide()
            Case 251
                MainForm.Label251.Hide()
            Case 252
                MainForm.Label252.Hide()
            Case 253
                MainForm.Label253.Hide()
            Case 254
                MainForm.Label254.Hide()
            Case 255
                MainForm.Label255.Hide()
            Case 256
                ' Number 256 is the first cell a Byte cannot hold, since Byte ranges from 0 to
                ' 255. A caller that keeps cell numbers in a Byte can reach only Label1 through
                ' Label255, and a value of 256 or more would need a wider type such as Short or
                ' Integer.
                MainForm.Label256.Hide()
            Case 257
                MainForm.Label257.Hide()
            Case 258
                MainForm.Label258.Hide()
            Case 259
                MainForm.Label259.Hide()
            Case 260
                MainForm.Label260.Hide()
            Case 261
                MainForm.Label261.Hide()
            Case 262
                MainForm.Label262.Hide()
            Case 263
                MainForm.Label263.Hide()
            Case 264
                MainForm.Label264.Hide()
            Case 265
                MainForm.Label265.Hide()
            Case 266
                MainForm.Label266.Hide()
            Case 267
                MainForm.Label267.Hide()
            Case 268
                MainForm.Label268.Hide()
            Case 269
                MainForm.Label269.Hide()
            Case 270
                MainForm.Label270.Hide()
            Case 271
                MainForm.Label271.Hide()
            Case 272
                MainForm.Label272.Hide()
            Case 273
                MainForm.Label273.Hide()
            Case 274
                MainForm.Label274.Hide()
            Case 275
                MainForm.Label275.Hide()
            Case 276
                MainForm.Label276.Hide()
            Case 277
                MainForm.Label277.Hide()
            Case 278
                MainForm.Label278.Hide()
            Case 279
                MainForm.Label279.Hide()
            Case 280
                MainForm.Label280.Hide()
            Case 281
                MainForm.Label281.Hide()
            Case 282
                MainForm.Label282.Hide()
            Case 283
                MainForm.Label283.Hide()
            Case 284
                MainForm.Label284.Hide()
            Case 285
                MainForm.Label285.Hide()
            Case 286
                MainForm.Label286.Hide()
            Case 287
                MainForm.Label287.Hide()
            Case 288
                MainForm.Label288.Hide()
            Case 289
                ' While hidden, the label is not painted and its Paint event does not fire.
                ' Drawing done in a Paint handler on this label stops appearing until it is shown
                ' again.
                MainForm.Label289.Hide()
            Case 290
                MainForm.Label290.Hide()
            Case 291
                MainForm.Label291.Hide()
            Case 292
                MainForm.Label292.Hide()
            Case 293
                MainForm.Label293.Hide()
            Case 294
                MainForm.Label294.Hide()
            Case 295
                MainForm.Label295.Hide()
            Case 296
                MainForm.Label296.Hide()
            Case 297
                MainForm.Label297.Hide()
            Case 298
                MainForm.Label298.Hide()
            Case 299
                MainForm.Label299.Hide()
            Case 300
                ' Every Case value here equals its label's numeric suffix, as 300 pairs with
                ' Label300. A text search for a label name finds the one place in this routine
                ' where that cell is hidden.
                MainForm.Label300.Hide()
            Case 301
                MainForm.Label301.Hide()
            Case 302
                MainForm.Label302.Hide()
            Case 303
                MainForm.Label303.Hide()
            Case 304
                MainForm.Label304.Hide()
            Case 305
                MainForm.Label305.Hide()
            Case 306
                MainForm.Label306.Hide()
            Case 307
                MainForm.Label307.Hide()
            Case 308
                MainForm.Label308.Hide()
            Case 309
                MainForm.Label309.Hide()
            Case 310
                MainForm.Label310.Hide()
            Case 311
                MainForm.Label311.Hide()
            Case 312
                MainForm.Label312.Hide()
            Case 313
                MainForm.Label313.Hide()
            Case 314
                MainForm.Label314.Hide()
            Case 315
                MainForm.Label315.Hide()
            Case 316
                MainForm.Label316.Hide()
            Case 317
                MainForm.Label317.Hide()
            Case 318
                MainForm.Label318.Hide()
            Case 319
                MainForm.Label319.Hide()
            Case 320
                MainForm.Label320.Hide()
            Case 321
                MainForm.Label321.Hide()
            Case 322
                MainForm.Label322.Hide()
            Case 323
                MainForm.Label323.Hide()
            Case 324
                MainForm.Label324.Hide()
            Case 325
                MainForm.Label325.Hide()
            Case 326
                MainForm.Label326.Hide()
            Case 327
                MainForm.Label327.Hide()
            Case 328
                MainForm.Label328.Hide()
            Case 329
                MainForm.Label329.Hide()
            Case 330
                MainForm.Label330.Hide()
            Case 331
                MainForm.Label331.Hide()
            Case 332
                MainForm.Label332.Hide()
            Case 333
                MainForm.Label333.Hide()
            Case 334
                MainForm.Label334.Hide()
            Case 335
                MainForm.Label335.Hide()
            Case 336
                MainForm.Label336.Hide()
            Case 337
                MainForm.Label337.Hide()
            Case 338
                MainForm.Label338.Hide()
            Case 339
                MainForm.Label339.Hide()
            Case 340
                MainForm.Label340.Hide()
            Case 341
                MainForm.Label341.Hide()
            Case 342
                MainForm.Label342.Hide()
            Case 343
                MainForm.Label343.Hide()
            Case 344
                MainForm.Label344.Hide()
            Case 345
                MainForm.Label345.Hide()
            Case 346
                MainForm.Label346.Hide()
            Case 347
                MainForm.Label347.Hide()
            Case 348
                MainForm.Label348.Hide()
            Case 349
                MainForm.Label349.Hide()
            Case 350
                MainForm.Label350.Hide()
            Case 351
                MainForm.Label351.Hide()
            Case 352
                MainForm.Label352.Hide()
            Case 353
                MainForm.Label353.Hide()
            Case 354
                MainForm.Label354.Hide()
            Case 355
                MainForm.Label355.Hide()
            Case 356
                MainForm.Label356.Hide()
            Case 357
                MainForm.Label357.Hide()
            Case 358
                MainForm.Label358.Hide()
            Case 359
                MainForm.Label359.Hide()
            Case 360
                MainForm.Label360.Hide()
            Case 361
                MainForm.Label361.Hide()
            Case 362
                MainForm.Label362.Hide()
            Case 363
                MainForm.Label363.Hide()
            Case 364
                MainForm.Label364.Hide()
            Case 365
                MainForm.Label365.Hide()
            Case 366
                MainForm.Label366.Hide()
            Case 367
                MainForm.Label367.Hide()
            Case 368
                MainForm.Label368.Hide()
            Case 369
                MainForm.Label369.Hide()
            Case 370
                MainForm.Label370.Hide()
            Case 371
                MainForm.Label371.Hide()
            Case 372
                MainForm.Label372.Hide()
            Case 373
                MainForm.Label373.Hide()
            Case 374
                MainForm.Label374.Hide()
            Case 375
                MainForm.Label375.Hide()
            Case 376
                MainForm.Label376.Hide()
            Case 377
                MainForm.Label377.Hide()
            Case 378
                MainForm.Label378.Hide()
            Case 379
                MainForm.Label379.Hide()
            Case 380
                MainForm.Label380.Hide()
            Case 381
                MainForm.Label381.Hide()
            Case 382
                MainForm.Label382.Hide()
            Case 383
                MainForm.Label383.Hide()
            Case 384
                MainForm.Label384.Hide()
            Case 385
                MainForm.Label385.Hide()
            Case 386
                MainForm.Label386.Hide()
            Case 387
                MainForm.Label387.Hide()
            Case 388
                MainForm.Label388.Hide()
            Case 389
                MainForm.Label389.Hide()
            Case 390
                MainForm.Label390.Hide()
            Case 391
                MainForm.Label391.Hide()
            Case 392
                MainForm.Label392.Hide()
            Case 393
                MainForm.Label393.Hide()
            Case 394
                MainForm.Label394.Hide()
            Case 395
                MainForm.Label395.Hide()
            Case 396
                MainForm.Label396.Hide()
            Case 397
                MainForm.Label397.Hide()
            Case 398
                MainForm.Label398.Hide()
            Case 399
                MainForm.Label399.Hide()
            Case 400
                MainForm.Label400.Hide()
            Case 401
                MainForm.Label401.Hide()
            Case 402
                MainForm.Label402.Hide()
            Case 403
                MainForm.Label403.Hide()
            Case 404
                MainForm.Label404.Hide()
            Case 405
                MainForm.Label405.Hide()
            Case 406
                MainForm.Label406.Hide()
            Case 407
                MainForm.Label407.Hide()
            Case 408
                MainForm.Label408.Hide()
            Case 409
                MainForm.Label409.Hide()
            Case 410
                MainForm.Label410.Hide()
            Case 411
                MainForm.Label411.Hide()
            Case 412
                ' Under Option Strict Off a caller may pass a String, which is converted to
                ' Integer before the call. For example, "412" becomes 412 and hides Label412,
                ' while "abc" raises InvalidCastException and this routine never runs.
                MainForm.Label412.Hide()
            Case 413
                MainForm.Label413.Hide()
            Case 414
                MainForm.Label414.Hide()
            Case 415
                MainForm.Label415.Hide()
            Case 416
                MainForm.Label416.Hide()
            Case 417
                MainForm.Label417.Hide()
            Case 418
                MainForm.Label418.Hide()
            Case 419
                MainForm.Label419.Hide()
            Case 420
                MainForm.Label420.Hide()
            Case 421
                MainForm.Label421.Hide()
            Case 422
                MainForm.Label422.Hide()
            Case 423
                MainForm.Label423.Hide()
            Case 424
                MainForm.Label424.Hide()
            Case 425
                MainForm.Label425.Hide()
            Case 426
                MainForm.Label426.Hide()
            Case 427
                MainForm.Label427.Hide()
            Case 428
                MainForm.Label428.Hide()
            Case 429
                MainForm.Label429.Hide()
            Case 430
                MainForm.Label430.Hide()
            Case 431
                MainForm.Label431.Hide()
            Case 432
                MainForm.Label432.Hide()
            Case 433
                MainForm.Label433.Hide()
            Case 434
                MainForm.Label434.Hide()
            Case 435
                MainForm.Label435.Hide()
            Case 436
                MainForm.Label436.Hide()
            Case 437
                MainForm.Label437.Hide()
            Case 438
                MainForm.Label438.Hide()
            Case 439
                MainForm.Label439.Hide()
            Case 440
                MainForm.Label440.Hide()
            Case 441
                MainForm.Label441.Hide()
            Case 442
                MainForm.Label442.Hide()
            Case 443
                MainForm.Label443.Hide()
            Case 444
                MainForm.Label444.Hide()
            Case 445
                MainForm.Label445.Hide()
            Case 446
                MainForm.Label446.Hide()
            Case 447
                MainForm.Label447.Hide()
            Case 448
                MainForm.Label448.Hide()
            Case 449
                MainForm.Label449.Hide()
            Case 450
                ' A caller on a worker thread can reach this routine through the form's Invoke or
                ' BeginInvoke, which run the delegate on the UI thread. Invoke waits until the
                ' label is hidden. BeginInvoke returns at once, so the label may still be visible
                ' right after that call.
                MainForm.Label450.Hide()
            Case 451
                MainForm.Label451.Hide()
            Case 452
                MainForm.Label452.Hide()
            Case 453
                MainForm.Label453.Hide()
            Case 454
                MainForm.Label454.Hide()
            Case 455
                MainForm.Label455.Hide()
            Case 456
                MainForm.Label456.Hide()
            Case 457
                MainForm.Label457.Hide()
            Case 458
                MainForm.Label458.Hide()
            Case 459
                MainForm.Label459.Hide()
            Case 460
                MainForm.Label460.Hide()
            Case 461
                MainForm.Label461.Hide()
            Case 462
                MainForm.Label462.Hide()
            Case 463
                MainForm.Label463.Hide()
            Case 464
                MainForm.Label464.Hide()
            Case 465
                MainForm.Label465.Hide()
            Case 466
                MainForm.Label466.Hide()
            Case 467
                MainForm.Label467.Hide()
            Case 468
                MainForm.Label468.Hide()
            Case 469
                MainForm.Label469.Hide()
            Case 470
                MainForm.Label470.Hide()
            Case 471
                MainForm.Label471.Hide()
            Case 472
                MainForm.Label472.Hide()
            Case 473
                MainForm.Label473.Hide()
            Case 474
                MainForm.Label474.Hide()
            Case 475
                MainForm.Label475.Hide()
            Case 476
                MainForm.Label476.Hide()
            Case 477
                MainForm.Label477.Hide()
            Case 478
                MainForm.Label478.Hide()
            Case 479
                MainForm.Label479.Hide()
            Case 480
                MainForm.Label480.Hide()
            Case 481
                MainForm.Label481.Hide()
            Case 482
                MainForm.Label482.Hide()
            Case 483
                MainForm.Label483.Hide()
            Case 484
                MainForm.Label484.Hide()
            Case 485
                MainForm.Label485.Hide()
            Case 486
                MainForm.Label486.Hide()
            Case 487
                MainForm.Label487.Hide()
            Case 488
                MainForm.Label488.Hide()
            Case 489
                MainForm.Label489.Hide()
            Case 490
                MainForm.Label490.Hide()
            Case 491
                MainForm.Label491.Hide()
            Case 492
                MainForm.Label492.Hide()
            Case 493
                MainForm.Label493.Hide()
            Case 494
                MainForm.Label494.Hide()
            Case 495
                MainForm.Label495.Hide()
            Case 496
                MainForm.Label496.Hide()
            Case 497
                MainForm.Label497.Hide()
            Case 498
                MainForm.Label498.Hide()
            Case 499
                MainForm.Label499.Hide()
            Case 500
                ' Hiding every cell takes 675 calls, one for each value from 1 to 675. A loop For
                ' n = 1 To 675 reaches each Case exactly once. A loop For n = 0 To 676 makes two
                ' extra calls, for 0 and 676, that change nothing.
                MainForm.Label500.Hide()
            Case 501
                MainForm.Label501.Hide()
            Case 502
                MainForm.Label502.Hide()
            Case 503
                MainForm.Label503.Hide()
            Case 504
                MainForm.Label504.Hide()
            Case 505
                MainForm.Label505.Hide()
            Case 506
                MainForm.Label506.Hide()
            Case 507
                MainForm.Label507.Hide()
            Case 508
                MainForm.Label508.Hide()
            Case 509
                MainForm.Label509.Hide()
            Case 510
                MainForm.Label510.Hide()
            Case 511
                MainForm.Label511.Hide()
            Case 512
                MainForm.Label512.Hide()
            Case 513
                MainForm.Label513.Hide()
            Case 514
                MainForm.Label514.Hide()
            Case 515
                MainForm.Label515.Hide()
            Case 516
                MainForm.Label516.Hide()
            Case 517
                MainForm.Label517.Hide()
            Case 518
                MainForm.Label518.Hide()
            Case 519
                MainForm.Label519.Hide()
            Case 520
                MainForm.Label520.Hide()
            Case 521
                MainForm.Label521.Hide()
            Case 522
                MainForm.Label522.Hide()
            Case 523
                MainForm.Label523.Hide()
            Case 524
                MainForm.Label524.Hide()
            Case 525
                MainForm.Label525.Hide()
            Case 526
                MainForm.Label526.Hide()
            Case 527
                MainForm.Label527.Hide()
            Case 528
                MainForm.Label528.Hide()
            Case 529
                MainForm.Label529.Hide()
            Case 530
                MainForm.Label530.Hide()
            Case 531
                MainForm.Label531.Hide()
            Case 532
                MainForm.Label532.Hide()
            Case 533
                MainForm.Label533.Hide()
            Case 534
                MainForm.Label534.Hide()
            Case 535
                MainForm.Label535.Hide()
            Case 536
                MainForm.Label536.Hide()
            Case 537
                MainForm.Label537.Hide()
            Case 538
                MainForm.Label538.Hide()
            Case 539
                MainForm.Label539.Hide()
            Case 540
                MainForm.Label540.Hide()
            Case 541
                MainForm.Label541.Hide()
            Case 542
                MainForm.Label542.Hide()
            Case 543
                MainForm.Label543.Hide()
            Case 544
                MainForm.Label544.Hide()
            Case 545
                MainForm.Label545.Hide()
            Case 546
                MainForm.Label546.Hide()
            Case 547
                MainForm.Label547.Hide()
            Case 548
                MainForm.Label548.Hide()
            Case 549
                MainForm.Label549.Hide()
            Case 550
                ' If a label has Dock set, hiding it leaves it out of the docking layout. Siblings
                ' docked in the same parent then take over the space it used.
                MainForm.Label550.Hide()
            Case 551
                MainForm.Label551.Hide()
            Case 552
                MainForm.Label552.Hide()
            Case 553
                MainForm.Label553.Hide()
            Case 554
                MainForm.Label554.Hide()
            Case 555
                MainForm.Label555.Hide()
            Case 556
                MainForm.Label556.Hide()
            Case 557
                MainForm.Label557.Hide()
            Case 558
                MainForm.Label558.Hide()
            Case 559
                MainForm.Label559.Hide()
            Case 560
                MainForm.Label560.Hide()
            Case 561
                MainForm.Label561.Hide()
            Case 562
                MainForm.Label562.Hide()
            Case 563
                MainForm.Label563.Hide()
            Case 564
                MainForm.Label564.Hide()
            Case 565
                MainForm.Label565.Hide()
            Case 566
                MainForm.Label566.Hide()
            Case 567
                MainForm.Label567.Hide()
            Case 568
                MainForm.Label568.Hide()
            Case 569
                MainForm.Label569.Hide()
            Case 570
                MainForm.Label570.Hide()
            Case 571
                MainForm.Label571.Hide()
            Case 572
                MainForm.Label572.Hide()
            Case 573
                MainForm.Label573.Hide()
            Case 574
                MainForm.Label574.Hide()
            Case 575
                MainForm.Label575.Hide()
            Case 576
                MainForm.Label576.Hide()
            Case 577
                MainForm.Label577.Hide()
            Case 578
                MainForm.Label578.Hide()
            Case 579
                MainForm.Label579.Hide()
            Case 580
                MainForm.Label580.Hide()
            Case 581
                MainForm.Label581.Hide()
            Case 582
                MainForm.Label582.Hide()
            Case 583
                MainForm.Label583.Hide()
            Case 584
                MainForm.Label584.Hide()
            Case 585
                MainForm.Label585.Hide()
            Case 586
                MainForm.Label586.Hide()
            Case 587
                MainForm.Label587.Hide()
            Case 588
                MainForm.Label588.Hide()
            Case 589
                MainForm.Label589.Hide()
            Case 590
                MainForm.Label590.Hide()
            Case 591
                MainForm.Label591.Hide()
            Case 592
                MainForm.Label592.Hide()
            Case 593
                MainForm.Label593.Hide()
            Case 594
                MainForm.Label594.Hide()
            Case 595
                MainForm.Label595.Hide()
            Case 596
                MainForm.Label596.Hide()
            Case 597
                MainForm.Label597.Hide()
            Case 598
                MainForm.Label598.Hide()
            Case 599
                MainForm.Label599.Hide()
            Case 600
                ' Hide does not dispose the label, and the label stays in the form's Controls
                ' collection. Its resources are released only when the form disposes its controls.
                MainForm.Label600.Hide()
            Case 601
                MainForm.Label601.Hide()
            Case 602
                MainForm.Label602.Hide()
            Case 603
                MainForm.Label603.Hide()
            Case 604
                MainForm.Label604.Hide()
            Case 605
                MainForm.Label605.Hide()
            Case 606
                MainForm.Label606.Hide()
            Case 607
                MainForm.Label607.Hide()
            Case 608
                MainForm.Label608.Hide()
            Case 609
                MainForm.Label609.Hide()
            Case 610
                MainForm.Label610.Hide()
            Case 611
                MainForm.Label611.Hide()
            Case 612
                MainForm.Label612.Hide()
            Case 613
                MainForm.Label613.Hide()
            Case 614
                MainForm.Label614.Hide()
            Case 615
                MainForm.Label615.Hide()
            Case 616
                MainForm.Label616.Hide()
            Case 617
                MainForm.Label617.Hide()
            Case 618
                MainForm.Label618.Hide()
            Case 619
                MainForm.Label619.Hide()
            Case 620
                MainForm.Label620.Hide()
            Case 621
                MainForm.Label621.Hide()
            Case 622
                MainForm.Label622.Hide()
            Case 623
                MainForm.Label623.Hide()
            Case 624
                MainForm.Label624.Hide()
            Case 625
                MainForm.Label625.Hide()
            Case 626
                MainForm.Label626.Hide()
            Case 627
                MainForm.Label627.Hide()
            Case 628
                MainForm.Label628.Hide()
            Case 629
                MainForm.Label629.Hide()
            Case 630
                MainForm.Label630.Hide()
            Case 631
                MainForm.Label631.Hide()
            Case 632
                MainForm.Label632.Hide()
            Case 633
                MainForm.Label633.Hide()
            Case 634
                MainForm.Label634.Hide()
            Case 635
                MainForm.Label635.Hide()
            Case 636
                MainForm.Label636.Hide()
            Case 637
                MainForm.Label637.Hide()
            Case 638
                MainForm.Label638.Hide()
            Case 639
                MainForm.Label639.Hide()
            Case 640
                MainForm.Label640.Hide()
            Case 641
                MainForm.Label641.Hide()
            Case 642
                MainForm.Label642.Hide()
            Case 643
                MainForm.Label643.Hide()
            Case 644
                MainForm.Label644.Hide()
            Case 645
                MainForm.Label645.Hide()
            Case 646
                MainForm.Label646.Hide()
            Case 647
                MainForm.Label647.Hide()
            Case 648
                MainForm.Label648.Hide()
            Case 649
                MainForm.Label649.Hide()
            Case 650
                ' The order of calls does not change the final state. Hiding 5 and then 7 leaves
                ' the same labels hidden as hiding 7 and then 5, because each call touches only
                ' its own label and never shows one.
                MainForm.Label650.Hide()
            Case 651
                MainForm.Label651.Hide()
            Case 652
                MainForm.Label652.Hide()
            Case 653
                MainForm.Label653.Hide()
            Case 654
                MainForm.Label654.Hide()
            Case 655
                MainForm.Label655.Hide()
            Case 656
                MainForm.Label656.Hide()
            Case 657
                MainForm.Label657.Hide()
            Case 658
                MainForm.Label658.Hide()
            Case 659
                MainForm.Label659.Hide()
            Case 660
                MainForm.Label660.Hide()
            Case 661
                MainForm.Label661.Hide()
            Case 662
                MainForm.Label662.Hide()
            Case 663
                MainForm.Label663.Hide()
            Case 664
                MainForm.Label664.Hide()
            Case 665
                MainForm.Label665.Hide()
            Case 666
                MainForm.Label666.Hide()
            Case 667
                MainForm.Label667.Hide()
            Case 668
                MainForm.Label668.Hide()
            Case 669
                MainForm.Label669.Hide()
            Case 670
                MainForm.Label670.Hide()
            Case 671
                MainForm.Label671.Hide()
            Case 672
                MainForm.Label672.Hide()
            Case 673
                MainForm.Label673.Hide()
            Case 674
                ' Number 674 matches here and hides only Label674. The one remaining value with a
                ' Case is 675, just below.
                MainForm.Label674.Hide()
            ' 675 is the highest cell this routine knows about. Raising the board size means
            ' extending the cases past this point, or numbers above 675 will keep being ignored
            ' without any error.
            Case 675
                ' Number 675 hides Label675, and the Select then exits. The Select has no Case
                ' Else branch, so 676 compares unequal to every Case, this last one included, and
                ' reaches End Select with every label as it was.
                MainForm.Label675.Hide()
        End Select
    End Sub

End Module
