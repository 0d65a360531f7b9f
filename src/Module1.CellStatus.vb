Partial Module Module1

    ''' <summary>
    ''' Reports whether cell Number on MainForm is currently shown, by reading the Visible property
    ''' of the label whose name ends in that number. Valid cells run from 1 to 675 inclusive with no
    ''' gaps. Any other value gives False instead of an error.
    ''' </summary>
    Public Function CellStatus(ByVal Number As Integer) As Boolean
        ' Status starts as False so that any Number with no matching case returns False rather
        ' than raising an error. That covers 0, every negative value and everything from 676
        ' upward, so a caller can pass an out-of-grid number without checking bounds first. A
        ' False result therefore does not tell a hidden cell apart from a number that is not a
        ' cell.
        Dim Status As Boolean = False

        ' Each Case matches one exact value, and every value from 1 to 675 appears exactly once.
        ' The order of the cases does not affect the result, and no number reaches two labels.
        ' Number N always reads LabelN: for example, 42 reads Label42 and 600 reads Label600.
        Select Case Number
            ' Numbering starts at 1, not 0, so Number 0 is outside the grid and returns False.
            Case 1
                ' Visible is only read here, never set, so calling this function does not change
                ' the board. In Windows Forms the Visible getter also returns False when a
                ' containing control or the form itself is not shown. Until the window appears,
                ' every cell reads False even if its label was marked visible.
                Status = MainForm.Label1.Visible
            ' Matching is by exact Integer equality only, so 2 reaches this case and nothing else
            ' does. Number is declared as an Integer, so any conversion happens at the call. If a
            ' caller passes a Double and the project allows the implicit narrowing, VB rounds half
            ' to even first: 2.5 arrives as 2 and reads Label2, while 3.5 arrives as 4 and reads
            ' Label4.
            Case 2
                ' The value comes straight from the control at the moment of the call, with no
                ' cached copy. Two calls with the same number can return different results if the
                ' label's Visible was changed between them, so a caller that needs a stable answer
                ' should read it once and keep the result.
                Status = MainForm.Label2.Visible
            Case 3
                Status = MainForm.Label3.Visible
            Case 4
                Status = MainForm.Label4.Visible
            Case 5
                Status = MainForm.Label5.Visible
            Case 6
                Status = MainForm.Label6.Visible
            Case 7
                Status = MainForm.Label7.Visible
            Case 8
                Status = MainForm.Label8.Visible
            Case 9
                Status = MainForm.Label9.Visible
            ' This is the first two-digit number. The label suffix is the number's plain decimal
            ' text with no leading zeros, so 10 reads Label10, and Label1 is reached only by 1.
            ' Likewise 9, the last single-digit case just above, reads Label9 and not Label09.
            Case 10
                Status = MainForm.Label10.Visible
            Case 11
                Status = MainForm.Label11.Visible
            Case 12
                Status = MainForm.Label12.Visible
            Case 13
                Status = MainForm.Label13.Visible
            Case 14
                Status = MainForm.Label14.Visible
            Case 15
                Status = MainForm.Label15.Visible
            Case 16
                Status = MainForm.Label16.Visible
            Case 17
                Status = MainForm.Label17.Visible
            Case 18
                Status = MainForm.Label18.Visible
            Case 19
                Status = MainForm.Label19.Visible
            Case 20
                Status = MainForm.Label20.Visible
            Case 21
                Status = MainForm.Label21.Visible
            Case 22
                Status = MainForm.Label22.Visible
            Case 23
                Status = MainForm.Label23.Visible
            Case 24
                Status = MainForm.Label24.Visible
            Case 25
                Status = MainForm.Label25.Visible
            Case 26
                Status = MainForm.Label26.Visible
            Case 27
                Status = MainForm.Label27.Visible
            Case 28
                Status = MainForm.Label28.Visible
            Case 29
                Status = MainForm.Label29.Visible
            Case 30
                Status = MainForm.Label30.Visible
            Case 31
                Status = MainForm.Label31.Visible
            Case 32
                Status = MainForm.Label32.Visible
            Case 33
                Status = MainForm.Label33.Visible
            Case 34
                Status = MainForm.Label34.Visible
            Case 35
                Status = MainForm.Label35.Visible
            Case 36
                Status = MainForm.Label36.Visible
            Case 37
                Status = MainForm.Label37.Visible
            Case 38
                Status = MainForm.Label38.Visible
            Case 39
                Status = MainForm.Label39.Visible
            Case 40
                Status = MainForm.Label40.Visible
            Case 41
                Status = MainForm.Label41.Visible
            Case 42
                Status = MainForm.Label42.Visible
            Case 43
                Status = MainForm.Label43.Visible
            Case 44
                Status = MainForm.Label44.Visible
            Case 45
                Status = MainForm.Label45.Visible
            Case 46
                Status = MainForm.Label46.Visible
            Case 47
                Status = MainForm.Label47.Visible
            Case 48
                Status = MainForm.Label48.Visible
            Case 49
                Status = MainForm.Label49.Visible
            Case 50
                Status = MainForm.Label50.Visible
            Case 51
                Status = MainForm.Label51.Visible
            Case 52
                Status = MainForm.Label52.Visible
            Case 53
                Status = MainForm.Label53.Visible
            Case 54
                Status = MainForm.Label54.Visible
            Case 55
                Status = MainForm.Label55.Visible
            Case 56
                Status = MainForm.Label56.Visible
            Case 57
                Status = MainForm.Label57.Visible
            Case 58
                Status = MainForm.Label58.Visible
            Case 59
                Status = MainForm.Label59.Visible
            Case 60
                Status = MainForm.Label60.Visible
            Case 61
                Status = MainForm.Label61.Visible
            Case 62
                Status = MainForm.Label62.Visible
            Case 63
                Status = MainForm.Label63.Visible
            Case 64
                Status = MainForm.Label64.Visible
            Case 65
                Status = MainForm.Label65.Visible
            Case 66
                Status = MainForm.Label66.Visible
            ' Each case names one fixed member, and nothing matches on a prefix. So 67 reads
            ' Label67, and Label675 is reached only by Number 675 even though its name begins with
            ' the same digits.
            Case 67
                Status = MainForm.Label67.Visible
            Case 68
                Status = MainForm.Label68.Visible
            Case 69
                Status = MainForm.Label69.Visible
            Case 70
                Status = MainForm.Label70.Visible
            Case 71
                Status = MainForm.Label71.Visible
            Case 72
                Status = MainForm.Label72.Visible
            Case 73
                Status = MainForm.Label73.Visible
            Case 74
                Status = MainForm.Label74.Visible
            Case 75
                Status = MainForm.Label75.Visible
            Case 76
                Status = MainForm.Label76.Visible
            Case 77
                Status = MainForm.Label77.Visible
            Case 78
                Status = MainForm.Label78.Visible
            Case 79
                Status = MainForm.Label79.Visible
            Case 80
                Status = MainForm.Label80.Visible
            Case 81
                Status = MainForm.Label81.Visible
            Case 82
                Status = MainForm.Label82.Visible
            Case 83
                Status = MainForm.Label83.Visible
            Case 84
                Status = MainForm.Label84.Visible
            Case 85
                Status = MainForm.Label85.Visible
            Case 86
                Status = MainForm.Label86.Visible
            Case 87
                Status = MainForm.Label87.Visible
            Case 88
                Status = MainForm.Label88.Visible
            Case 89
                Status = MainForm.Label89.Visible
            Case 90
                Status = MainForm.Label90.Visible
            Case 91
                Status = MainForm.Label91.Visible
            Case 92
                Status = MainForm.Label92.Visible
            Case 93
                Status = MainForm.Label93.Visible
            Case 94
                Status = MainForm.Label94.Visible
            Case 95
                Status = MainForm.Label95.Visible
            Case 96
                Status = MainForm.Label96.Visible
            Case 97
                Status = MainForm.Label97.Visible
            Case 98
                Status = MainForm.Label98.Visible
            Case 99
                Status = MainForm.Label99.Visible
            ' This is the first three-digit number, and every case from here to the end uses a
            ' three-digit suffix. Of the 675 numbers handled, 9 have one digit (1 to 9), 90 have
            ' two (10 to 99) and 576 have three (100 to 675): 9 + 90 + 576 = 675.
            Case 100
                Status = MainForm.Label100.Visible
            Case 101
                Status = MainForm.Label101.Visible
            Case 102
                Status = MainForm.Label102.Visible
            Case 103
                Status = MainForm.Label103.Visible
            Case 104
                Status = MainForm.Label104.Visible
            Case 105
                Status = MainForm.Label105.Visible
            Case 106
                Status = MainForm.Label106.Visible
            Case 107
                Status = MainForm.Label107.Visible
            Case 108
                Status = MainForm.Label108.Visible
            Case 109
                Status = MainForm.Label109.Visible
            Case 110
                Status = MainForm.Label110.Visible
            Case 111
                Status = MainForm.Label111.Visible
            Case 112
                Status = MainForm.Label112.Visible
            Case 113
                Status = MainForm.Label113.Visible
            Case 114
                Status = MainForm.Label114.Visible
            Case 115
                Status = MainForm.Label115.Visible
            Case 116
                Status = MainForm.Label116.Visible
            Case 117
                Status = MainForm.Label117.Visible
            Case 118
                Status = MainForm.Label118.Visible
            Case 119
                Status = MainForm.Label119.Visible
            Case 120
                Status = MainForm.Label120.Visible
            Case 121
                Status = MainForm.Label121.Visible
            Case 122
                Status = MainForm.Label122.Visible
            Case 123
                Status = MainForm.Label123.Visible
            Case 124
                Status = MainForm.Label124.Visible
            Case 125
                Status = MainForm.Label125.Visible
            Case 126
                Status = MainForm.Label126.Visible
            Case 127
                Status = MainForm.Label127.Visible
            Case 128
                Status = MainForm.Label128.Visible
            Case 129
                Status = MainForm.Label129.Visible
            Case 130
                Status = MainForm.Label130.Visible
            Case 131
                Status = MainForm.Label131.Visible
            Case 132
                Status = MainForm.Label132.Visible
            Case 133
                Status = MainForm.Label133.Visible
            Case 134
                Status = MainForm.Label134.Visible
            Case 135
                Status = MainForm.Label135.Visible
            Case 136
                Status = MainForm.Label136.Visible
            Case 137
                Status = MainForm.Label137.Visible
            Case 138
                Status = MainForm.Label138.Visible
            Case 139
                Status = MainForm.Label139.Visible
            Case 140
                Status = MainForm.Label140.Visible
            Case 141
                Status = MainForm.Label141.Visible
            Case 142
                Status = MainForm.Label142.Visible
            Case 143
                Status = MainForm.Label143.Visible
            Case 144
                Status = MainForm.Label144.Visible
            Case 145
                Status = MainForm.Label145.Visible
            Case 146
                Status = MainForm.Label146.Visible
            Case 147
                Status = MainForm.Label147.Visible
            Case 148
                Status = MainForm.Label148.Visible
            Case 149
                Status = MainForm.Label149.Visible
            Case 150
                Status = MainForm.Label150.Visible
            Case 151
                Status = MainForm.Label151.Visible
            Case 152
                Status = MainForm.Label152.Visible
            Case 153
                Status = MainForm.Label153.Visible
            Case 154
                Status = MainForm.Label154.Visible
            Case 155
                Status = MainForm.Label155.Visible
            Case 156
                Status = MainForm.Label156.Visible
            Case 157
                Status = MainForm.Label157.Visible
            Case 158
                Status = MainForm.Label158.Visible
            Case 159
                Status = MainForm.Label159.Visible
            Case 160
                Status = MainForm.Label160.Visible
            Case 161
                Status = MainForm.Label161.Visible
            Case 162
                Status = MainForm.Label162.Visible
            Case 163
                Status = MainForm.Label163.Visible
            Case 164
                Status = MainForm.Label164.Visible
            Case 165
                Status = MainForm.Label165.Visible
            Case 166
                Status = MainForm.Label166.Visible
            Case 167
                Status = MainForm.Label167.Visible
            Case 168
                Status = MainForm.Label168.Visible
            Case 169
                Status = MainForm.Label169.Visible
            Case 170
                Status = MainForm.Label170.Visible
            Case 171
                Status = MainForm.Label171.Visible
            Case 172
                Status = MainForm.Label172.Visible
            Case 173
                Status = MainForm.Label173.Visible
            Case 174
                Status = MainForm.Label174.Visible
            Case 175
                Status = MainForm.Label175.Visible
            Case 176
                Status = MainForm.Label176.Visible
            Case 177
                Status = MainForm.Label177.Visible
            Case 178
                Status = MainForm.Label178.Visible
            Case 179
                Status = MainForm.Label179.Visible
            Case 180
                Status = MainForm.Label180.Visible
            Case 181
                Status = MainForm.Label181.Visible
            Case 182
                Status = MainForm.Label182.Visible
            Case 183
                Status = MainForm.Label183.Visible
            Case 184
                Status = MainForm.Label184.Visible
            Case 185
                Status = MainForm.Label185.Visible
            Case 186
                Status = MainForm.Label186.Visible
            Case 187
                Status = MainForm.Label187.Visible
            Case 188
                Status = MainForm.Label188.Visible
            Case 189
                Status = MainForm.Label189.Visible
            Case 190
                Status = MainForm.Label190.Visible
            Case 191
                Status = MainForm.Label191.Visible
            Case 192
                Status = MainForm.Label192.Visible
            Case 193
                Status = MainForm.Label193.Visible
            Case 194
                Status = MainForm.Label194.Visible
            Case 195
                Status = MainForm.Label195.Visible
            Case 196
                Status = MainForm.Label196.Visible
            Case 197
                Status = MainForm.Label197.Visible
            Case 198
                Status = MainForm.Label198.Visible
            Case 199
                Status = MainForm.Label199.Visible
            Case 200
                Status = MainForm.Label200.Visible
            Case 201
                Status = MainForm.Label201.Visible
            Case 202
                Status = MainForm.Label202.Visible
            Case 203
                Status = MainForm.Label203.Visible
            Case 204
                Status = MainForm.Label204.Visible
            Case 205
                Status = MainForm.Label205.Visible
            Case 206
                Status = MainForm.Label206.Visible
            Case 207
                Status = MainForm.Label207.Visible
            Case 208
                Status = MainForm.Label208.Visible
            Case 209
                Status = MainForm.Label209.Visible
            Case 210
                Status = MainForm.Label210.Visible
            Case 211
                Status = MainForm.Label211.Visible
            Case 212
                Status = MainForm.Label212.Visible
            Case 213
                Status = MainForm.Label213.Visible
            Case 214
                Status = MainForm.Label214.Visible
            Case 215
                Status = MainForm.Label215.Visible
            Case 216
                Status = MainForm.Label216.Visible
            Case 217
                Status = MainForm.Label217.Visible
            Case 218
                Status = MainForm.Label218.Visible
            Case 219
                Status = MainForm.Label219.Visible
            Case 220
                Status = MainForm.Label220.Visible
            Case 221
                Status = MainForm.Label221.Visible
            Case 222
                Status = MainForm.Label222.Visible
            Case 223
                Status = MainForm.Label223.Visible
            Case 224
                Status = MainForm.Label224.Visible
            Case 225
                Status = MainForm.Label225.Visible
            Case 226
                Status = MainForm.Label226.Visible
            Case 227
                Status = MainForm.Label227.Visible
            Case 228
                Status = MainForm.Label228.Visible
            Case 229
                Status = MainForm.Label229.Visible
            Case 230
                Status = MainForm.Label230.Visible
            Case 231
                ' Every label here is a compile-time member access, so the compiler only checks
                ' that the named label exists, not that it matches its Case. Writing Label213
                ' under Case 231 would still build, but it would report cell 213 whenever 231 is
                ' asked. Comparing each Case number with the digits after Label is the only check
                ' that keeps this mapping right.
                Status = MainForm.Label231.Visible
            Case 232
                Status = MainForm.Label232.Visible
            Case 233
                Status = MainForm.Label233.Visible
            Case 234
                Status = MainForm.Label234.Visible
            Case 235
                Status = MainForm.Label235.Visible
            Case 236
                Status = MainForm.Label236.Visible
            Case 237
                Status = MainForm.Label237.Visible
            Case 238
                Status = MainForm.Label238.Visible
            Case 239
                Status = MainForm.Label239.Visible
            Case 240
                Status = MainForm.Label240.Visible
            Case 241
                Status = MainForm.Label241.Visible
            Case 242
                Status = MainForm.Label242.Visible
            Case 243
                Status = MainForm.Label243.Visible
            Case 244
                Status = MainForm.Label244.Visible
            Case 245
                Status = MainForm.Label245.Visible
            Case 246
                Status = MainForm.Label246.Visible
            Case 247
                Status = MainForm.Label247.Visible
            Case 248
                Status = MainForm.Label248.Visible
            Case 249
                Status = MainForm.Label249.Visible
            Case 250
                Status = MainForm.Label250.Visible
            Case 251
                Status = MainForm.Label251.Visible
            Case 252
                Status = MainForm.Label252.Visible
            Case 253
                Status = MainForm.Label253.Visible
            Case 254
                Status = MainForm.Label254.Visible
            Case 255
                Status = MainForm.Label255.Visible
            Case 256
                Status = MainForm.Label256.Visible
            Case 257
                Status = MainForm.Label257.Visible
            Case 258
                Status = MainForm.Label258.Visible
            Case 259
                Status = MainForm.Label259.Visible
            Case 260
                Status = MainForm.Label260.Visible
            Case 261
                Status = MainForm.Label261.Visible
            Case 262
                Status = MainForm.Label262.Visible
            Case 263
                Status = MainForm.Label263.Visible
            Case 264
                Status = MainForm.Label264.Visible
            Case 265
                Status = MainForm.Label265.Visible
            Case 266
                Status = MainForm.Label266.Visible
            Case 267
                Status = MainForm.Label267.Visible
            Case 268
                Status = MainForm.Label268.Visible
            Case 269
                Status = MainForm.Label269.Visible
            Case 270
                Status = MainForm.Label270.Visible
            Case 271
                Status = MainForm.Label271.Visible
            Case 272
                Status = MainForm.Label272.Visible
            Case 273
                Status = MainForm.Label273.Visible
            Case 274
                Status = MainForm.Label274.Visible
            Case 275
                Status = MainForm.Label275.Visible
            Case 276
                Status = MainForm.Label276.Visible
            Case 277
                Status = MainForm.Label277.Visible
            Case 278
                Status = MainForm.Label278.Visible
            Case 279
                Status = MainForm.Label279.Visible
            Case 280
                Status = MainForm.Label280.Visible
            Case 281
                Status = MainForm.Label281.Visible
            Case 282
                Status = MainForm.Label282.Visible
            Case 283
                Status = MainForm.Label283.Visible
            Case 284
                Status = MainForm.Label284.Visible
            Case 285
                Status = MainForm.Label285.Visible
            Case 286
                Status = MainForm.Label286.Visible
            Case 287
                Status = MainForm.Label287.Visible
            Case 288
                Status = MainForm.Label288.Visible
            Case 289
                Status = MainForm.Label289.Visible
            Case 290
                Status = MainForm.Label290.Visible
            Case 291
                Status = MainForm.Label291.Visible
            Case 292
                Status = MainForm.Label292.Visible
            Case 293
                Status = MainForm.Label293.Visible
            Case 294
                Status = MainForm.Label294.Visible
            Case 295
                Status = MainForm.Label295.Visible
            Case 296
                Status = MainForm.Label296.Visible
            Case 297
                Status = MainForm.Label297.Visible
            Case 298
                Status = MainForm.Label298.Visible
            Case 299
                Status = MainForm.Label299.Visible
            ' VB runs only the first Case whose value matches and then leaves the Select. If a
            ' second Case 300 were added lower down, it would never run and would give no error,
            ' so a duplicate silently hides whichever label it names.
            Case 300
                Status = MainForm.Label300.Visible
            Case 301
                Status = MainForm.Label301.Visible
            Case 302
                Status = MainForm.Label302.Visible
            Case 303
                Status = MainForm.Label303.Visible
            Case 304
                Status = MainForm.Label304.Visible
            Case 305
                Status = MainForm.Label305.Visible
            Case 306
                Status = MainForm.Label306.Visible
            Case 307
                Status = MainForm.Label307.Visible
            Case 308
                Status = MainForm.Label308.Visible
            Case 309
                Status = MainForm.Label309.Visible
            Case 310
                Status = MainForm.Label310.Visible
            Case 311
                Status = MainForm.Label311.Visible
            Case 312
                Status = MainForm.Label312.Visible
            Case 313
                Status = MainForm.Label313.Visible
            Case 314
                Status = MainForm.Label314.Visible
            Case 315
                Status = MainForm.Label315.Visible
            Case 316
                Status = MainForm.Label316.Visible
            Case 317
                Status = MainForm.Label317.Visible
            Case 318
                Status = MainForm.Label318.Visible
            Case 319
                Status = MainForm.Label319.Visible
            Case 320
                Status = MainForm.Label320.Visible
            Case 321
                Status = MainForm.Label321.Visible
            Case 322
                Status = MainForm.Label322.Visible
            Case 323
                Status = MainForm.Label323.Visible
            Case 324
                Status = MainForm.Label324.Visible
            Case 325
                Status = MainForm.Label325.Visible
            Case 326
                Status = MainForm.Label326.Visible
            Case 327
                Status = MainForm.Label327.Visible
            Case 328
                Status = MainForm.Label328.Visible
            Case 329
                Status = MainForm.Label329.Visible
            Case 330
                Status = MainForm.Label330.Visible
            Case 331
                Status = MainForm.Label331.Visible
            Case 332
                Status = MainForm.Label332.Visible
            Case 333
                Status = MainForm.Label333.Visible
            Case 334
                Status = MainForm.Label334.Visible
            Case 335
                Status = MainForm.Label335.Visible
            Case 336
                Status = MainForm.Label336.Visible
            Case 337
                Status = MainForm.Label337.Visible
            Case 338
                Status = MainForm.Label338.Visible
            Case 339
                Status = MainForm.Label339.Visible
            Case 340
                Status = MainForm.Label340.Visible
            Case 341
                Status = MainForm.Label341.Visible
            Case 342
                Status = MainForm.Label342.Visible
            Case 343
                Status = MainForm.Label343.Visible
            Case 344
                Status = MainForm.Label344.Visible
            Case 345
                Status = MainForm.Label345.Visible
            Case 346
                Status = MainForm.Label346.Visible
            Case 347
                Status = MainForm.Label347.Visible
            Case 348
                Status = MainForm.Label348.Visible
            Case 349
                Status = MainForm.Label349.Visible
            ' Number is passed ByVal, so the function works on its own copy and cannot change the
            ' caller's variable. A loop counter passed in keeps its value after the call.
            Case 350
                Status = MainForm.Label350.Visible
            Case 351
                Status = MainForm.Label351.Visible
            Case 352
                Status = MainForm.Label352.Visible
            Case 353
                Status = MainForm.Label353.Visible
            Case 354
                Status = MainForm.Label354.Visible
            Case 355
                Status = MainForm.Label355.Visible
            Case 356
                Status = MainForm.Label356.Visible
            Case 357
                Status = MainForm.Label357.Visible
            Case 358
                Status = MainForm.Label358.Visible
            Case 359
                Status = MainForm.Label359.Visible
            Case 360
                Status = MainForm.Label360.Visible
            Case 361
                Status = MainForm.Label361.Visible
            Case 362
                Status = MainForm.Label362.Visible
            Case 363
                Status = MainForm.Label363.Visible
            Case 364
                Status = MainForm.Label364.Visible
            Case 365
                Status = MainForm.Label365.Visible
            Case 366
                Status = MainForm.Label366.Visible
            Case 367
                Status = MainForm.Label367.Visible
            Case 368
                Status = MainForm.Label368.Visible
            Case 369
                Status = MainForm.Label369.Visible
            Case 370
                Status = MainForm.Label370.Visible
            Case 371
                Status = MainForm.Label371.Visible
            Case 372
                Status = MainForm.Label372.Visible
            Case 373
                Status = MainForm.Label373.Visible
            Case 374
                Status = MainForm.Label374.Visible
            Case 375
                Status = MainForm.Label375.Visible
            Case 376
                Status = MainForm.Label376.Visible
            Case 377
                Status = MainForm.Label377.Visible
            Case 378
                Status = MainForm.Label378.Visible
            Case 379
                Status = MainForm.Label379.Visible
            Case 380
                Status = MainForm.Label380.Visible
            Case 381
                Status = MainForm.Label381.Visible
            Case 382
                Status = MainForm.Label382.Visible
            Case 383
                Status = MainForm.Label383.Visible
            Case 384
                Status = MainForm.Label384.Visible
            Case 385
                Status = MainForm.Label385.Visible
            Case 386
                Status = MainForm.Label386.Visible
            Case 387
                Status = MainForm.Label387.Visible
            Case 388
                Status = MainForm.Label388.Visible
            Case 389
                Status = MainForm.Label389.Visible
            Case 390
                Status = MainForm.Label390.Visible
            Case 391
                Status = MainForm.Label391.Visible
            Case 392
                Status = MainForm.Label392.Visible
            Case 393
                Status = MainForm.Label393.Visible
            Case 394
                Status = MainForm.Label394.Visible
            Case 395
                Status = MainForm.Label395.Visible
            Case 396
                Status = MainForm.Label396.Visible
            Case 397
                Status = MainForm.Label397.Visible
            Case 398
                Status = MainForm.Label398.Visible
            Case 399
                Status = MainForm.Label399.Visible
            ' Number is only compared, never used in arithmetic, so no value can overflow inside
            ' this function. Integer.MinValue and Integer.MaxValue simply match no case and return
            ' False, the same as 676.
            Case 400
                Status = MainForm.Label400.Visible
            Case 401
                Status = MainForm.Label401.Visible
            Case 402
                Status = MainForm.Label402.Visible
            Case 403
                Status = MainForm.Label403.Visible
            Case 404
                Status = MainForm.Label404.Visible
            Case 405
                Status = MainForm.Label405.Visible
            Case 406
                Status = MainForm.Label406.Visible
            Case 407
                Status = MainForm.Label407.Visible
            Case 408
                Status = MainForm.Label408.Visible
            Case 409
                Status = MainForm.Label409.Visible
            Case 410
                Status = MainForm.Label410.Visible
            Case 411
                Status = MainForm.Label411.Visible
            Case 412
                Status = MainForm.Label412.Visible
            Case 413
                Status = MainForm.Label413.Visible
            Case 414
                Status = MainForm.Label414.Visible
            Case 415
                Status = MainForm.Label415.Visible
            Case 416
                Status = MainForm.Label416.Visible
            Case 417
                Status = MainForm.Label417.Visible
            Case 418
                Status = MainForm.Label418.Visible
            Case 419
                Status = MainForm.Label419.Visible
            Case 420
                Status = MainForm.Label420.Visible
            Case 421
                Status = MainForm.Label421.Visible
            Case 422
                Status = MainForm.Label422.Visible
            Case 423
                Status = MainForm.Label423.Visible
            Case 424
                Status = MainForm.Label424.Visible
            Case 425
                Status = MainForm.Label425.Visible
            Case 426
                Status = MainForm.Label426.Visible
            Case 427
                Status = MainForm.Label427.Visible
            Case 428
                Status = MainForm.Label428.Visible
            Case 429
                Status = MainForm.Label429.Visible
            Case 430
                Status = MainForm.Label430.Visible
            Case 431
                Status = MainForm.Label431.Visible
            Case 432
                Status = MainForm.Label432.Visible
            Case 433
                Status = MainForm.Label433.Visible
            Case 434
                Status = MainForm.Label434.Visible
            Case 435
                Status = MainForm.Label435.Visible
            Case 436
                Status = MainForm.Label436.Visible
            Case 437
                Status = MainForm.Label437.Visible
            Case 438
                Status = MainForm.Label438.Visible
            Case 439
                Status = MainForm.Label439.Visible
            Case 440
                Status = MainForm.Label440.Visible
            Case 441
                Status = MainForm.Label441.Visible
            Case 442
                Status = MainForm.Label442.Visible
            Case 443
                Status = MainForm.Label443.Visible
            Case 444
                Status = MainForm.Label444.Visible
            Case 445
                Status = MainForm.Label445.Visible
            Case 446
                Status = MainForm.Label446.Visible
            Case 447
                Status = MainForm.Label447.Visible
            Case 448
                Status = MainForm.Label448.Visible
            Case 449
                Status = MainForm.Label449.Visible
            ' VB's Select Case never falls through from one Case into the next. After the single
            ' assignment under the matching Case runs, control goes straight to End Select, so no
            ' case needs an Exit or break to stop at the right label.
            Case 450
                Status = MainForm.Label450.Visible
            Case 451
                Status = MainForm.Label451.Visible
            Case 452
                Status = MainForm.Label452.Visible
            Case 453
                Status = MainForm.Label453.Visible
            Case 454
                Status = MainForm.Label454.Visible
            Case 455
                Status = MainForm.Label455.Visible
            Case 456
                Status = MainForm.Label456.Visible
            Case 457
                Status = MainForm.Label457.Visible
            Case 458
                Status = MainForm.Label458.Visible
            Case 459
                Status = MainForm.Label459.Visible
            Case 460
                Status = MainForm.Label460.Visible
            Case 461
                Status = MainForm.Label461.Visible
            Case 462
                Status = MainForm.Label462.Visible
            Case 463
                Status = MainForm.Label463.Visible
            Case 464
                Status = MainForm.Label464.Visible
            Case 465
                Status = MainForm.Label465.Visible
            Case 466
                Status = MainForm.Label466.Visible
            Case 467
                Status = MainForm.Label467.Visible
            Case 468
                Status = MainForm.Label468.Visible
            Case 469
                Status = MainForm.Label469.Visible
            Case 470
                Status = MainForm.Label470.Visible
            Case 471
                Status = MainForm.Label471.Visible
            Case 472
                Status = MainForm.Label472.Visible
            Case 473
                Status = MainForm.Label473.Visible
            Case 474
                Status = MainForm.Label474.Visible
            Case 475
                Status = MainForm.Label475.Visible
            Case 476
                Status = MainForm.Label476.Visible
            Case 477
                Status = MainForm.Label477.Visible
            Case 478
                Status = MainForm.Label478.Visible
            Case 479
                Status = MainForm.Label479.Visible
            Case 480
                Status = MainForm.Label480.Visible
            Case 481
                Status = MainForm.Label481.Visible
            Case 482
                Status = MainForm.Label482.Visible
            Case 483
                Status = MainForm.Label483.Visible
            Case 484
                Status = MainForm.Label484.Visible
            Case 485
                Status = MainForm.Label485.Visible
            Case 486
                Status = MainForm.Label486.Visible
            Case 487
                Status = MainForm.Label487.Visible
            Case 488
                Status = MainForm.Label488.Visible
            Case 489
                Status = MainForm.Label489.Visible
            Case 490
                Status = MainForm.Label490.Visible
            Case 491
                Status = MainForm.Label491.Visible
            Case 492
                Status = MainForm.Label492.Visible
            Case 493
                Status = MainForm.Label493.Visible
            Case 494
                Status = MainForm.Label494.Visible
            Case 495
                Status = MainForm.Label495.Visible
            Case 496
                Status = MainForm.Label496.Visible
            Case 497
                Status = MainForm.Label497.Visible
            Case 498
                Status = MainForm.Label498.Visible
            Case 499
                Status = MainForm.Label499.Visible
            ' The function returns a Boolean value, not a link to the label. Changing the returned
            ' value in the caller has no effect on the board; to show or hide cell 500 itself, set
            ' Label500.Visible directly.
            Case 500
                Status = MainForm.Label500.Visible
            Case 501
                Status = MainForm.Label501.Visible
            Case 502
                Status = MainForm.Label502.Visible
            Case 503
                Status = MainForm.Label503.Visible
            Case 504
                Status = MainForm.Label504.Visible
            Case 505
                Status = MainForm.Label505.Visible
            Case 506
                Status = MainForm.Label506.Visible
            Case 507
                Status = MainForm.Label507.Visible
            Case 508
                Status = MainForm.Label508.Visible
            Case 509
                Status = MainForm.Label509.Visible
            Case 510
                Status = MainForm.Label510.Visible
            Case 511
                Status = MainForm.Label511.Visible
            Case 512
                Status = MainForm.Label512.Visible
            Case 513
                Status = MainForm.Label513.Visible
            Case 514
                Status = MainForm.Label514.Visible
            Case 515
                Status = MainForm.Label515.Visible
            Case 516
                Status = MainForm.Label516.Visible
            Case 517
                Status = MainForm.Label517.Visible
            Case 518
                Status = MainForm.Label518.Visible
            Case 519
                Status = MainForm.Label519.Visible
            Case 520
                Status = MainForm.Label520.Visible
            Case 521
                Status = MainForm.Label521.Visible
            Case 522
                Status = MainForm.Label522.Visible
            Case 523
                Status = MainForm.Label523.Visible
            Case 524
                Status = MainForm.Label524.Visible
            Case 525
                Status = MainForm.Label525.Visible
            Case 526
                Status = MainForm.Label526.Visible
            Case 527
                Status = MainForm.Label527.Visible
            Case 528
                Status = MainForm.Label528.Visible
            Case 529
                Status = MainForm.Label529.Visible
            Case 530
                Status = MainForm.Label530.Visible
            Case 531
                Status = MainForm.Label531.Visible
            Case 532
                Status = MainForm.Label532.Visible
            Case 533
                Status = MainForm.Label533.Visible
            Case 534
                Status = MainForm.Label534.Visible
            Case 535
                Status = MainForm.Label535.Visible
            Case 536
                Status = MainForm.Label536.Visible
            Case 537
                Status = MainForm.Label537.Visible
            Case 538
                Status = MainForm.Label538.Visible
            Case 539
                Status = MainForm.Label539.Visible
            Case 540
                Status = MainForm.Label540.Visible
            Case 541
                Status = MainForm.Label541.Visible
            Case 542
                Status = MainForm.Label542.Visible
            Case 543
                Status = MainForm.Label543.Visible
            Case 544
                Status = MainForm.Label544.Visible
            Case 545
                Status = MainForm.Label545.Visible
            Case 546
                Status = MainForm.Label546.Visible
            Case 547
                Status = MainForm.Label547.Visible
            Case 548
                Status = MainForm.Label548.Visible
            Case 549
                Status = MainForm.Label549.Visible
            ' CellStatus is Public and sits in a Module, so VB treats it as shared and callable as
            ' CellStatus(550) without creating an object. There is one copy of the function, and
            ' its only state comes from the labels it reads.
            Case 550
                Status = MainForm.Label550.Visible
            Case 551
                Status = MainForm.Label551.Visible
            Case 552
                Status = MainForm.Label552.Visible
            Case 553
                Status = MainForm.Label553.Visible
            Case 554
                Status = MainForm.Label554.Visible
            Case 555
                Status = MainForm.Label555.Visible
            Case 556
                Status = MainForm.Label556.Visible
            Case 557
                Status = MainForm.Label557.Visible
            Case 558
                Status = MainForm.Label558.Visible
            Case 559
                Status = MainForm.Label559.Visible
            Case 560
                Status = MainForm.Label560.Visible
            Case 561
                Status = MainForm.Label561.Visible
            Case 562
                Status = MainForm.Label562.Visible
            Case 563
                Status = MainForm.Label563.Visible
            Case 564
                Status = MainForm.Label564.Visible
            Case 565
                Status = MainForm.Label565.Visible
            Case 566
                Status = MainForm.Label566.Visible
            Case 567
                Status = MainForm.Label567.Visible
            Case 568
                Status = MainForm.Label568.Visible
            Case 569
                Status = MainForm.Label569.Visible
            Case 570
                Status = MainForm.Label570.Visible
            Case 571
                Status = MainForm.Label571.Visible
            Case 572
                Status = MainForm.Label572.Visible
            Case 573
                Status = MainForm.Label573.Visible
            Case 574
                Status = MainForm.Label574.Visible
            ' Status is a local variable, created anew and set to False on each call, so nothing
            ' carries over between calls. For example, CellStatus(576) called after
            ' CellStatus(575) does not see Label575's value; it reads only Label576.
            Case 575
                Status = MainForm.Label575.Visible
            Case 576
                Status = MainForm.Label576.Visible
            Case 577
                Status = MainForm.Label577.Visible
            Case 578
                Status = MainForm.Label578.Visible
            Case 579
                Status = MainForm.Label579.Visible
            Case 580
                Status = MainForm.Label580.Visible
            Case 581
                Status = MainForm.Label581.Visible
            Case 582
                Status = MainForm.Label582.Visible
            Case 583
                Status = MainForm.Label583.Visible
            Case 584
                Status = MainForm.Label584.Visible
            Case 585
                Status = MainForm.Label585.Visible
            Case 586
                Status = MainForm.Label586.Visible
            Case 587
                Status = MainForm.Label587.Visible
            Case 588
                Status = MainForm.Label588.Visible
            Case 589
                Status = MainForm.Label589.Visible
            Case 590
                Status = MainForm.Label590.Visible
            Case 591
                Status = MainForm.Label591.Visible
            Case 592
                Status = MainForm.Label592.Visible
            Case 593
                Status = MainForm.Label593.Visible
            Case 594
                Status = MainForm.Label594.Visible
            Case 595
                Status = MainForm.Label595.Visible
            Case 596
                Status = MainForm.Label596.Visible
            Case 597
                Status = MainForm.Label597.Visible
            Case 598
                Status = MainForm.Label598.Visible
            Case 599
                Status = MainForm.Label599.Visible
            ' The code reads nothing but the Boolean Visible property of each member. So it
            ' behaves the same whatever control type a member is, as long as it is reachable from
            ' MainForm under exactly this name and exposes Visible.
            Case 600
                Status = MainForm.Label600.Visible
            Case 601
                Status = MainForm.Label601.Visible
            Case 602
                Status = MainForm.Label602.Visible
            Case 603
                Status = MainForm.Label603.Visible
            Case 604
                Status = MainForm.Label604.Visible
            Case 605
                Status = MainForm.Label605.Visible
            Case 606
                Status = MainForm.Label606.Visible
            Case 607
                Status = MainForm.Label607.Visible
            Case 608
                Status = MainForm.Label608.Visible
            Case 609
                Status = MainForm.Label609.Visible
            Case 610
                Status = MainForm.Label610.Visible
            Case 611
                Status = MainForm.Label611.Visible
            Case 612
                Status = MainForm.Label612.Visible
            ' Here is a full trace for 613. The Select finds Case 613, and the result does not
            ' depend on where that case sits in the list. Status is then set to Label613.Visible,
            ' say True, control jumps to End Select, and the function returns True. If that label
            ' was hidden, the same path returns False.
            Case 613
                Status = MainForm.Label613.Visible
            Case 614
                Status = MainForm.Label614.Visible
            Case 615
                Status = MainForm.Label615.Visible
            Case 616
                Status = MainForm.Label616.Visible
            Case 617
                Status = MainForm.Label617.Visible
            Case 618
                Status = MainForm.Label618.Visible
            Case 619
                Status = MainForm.Label619.Visible
            Case 620
                Status = MainForm.Label620.Visible
            Case 621
                Status = MainForm.Label621.Visible
            Case 622
                Status = MainForm.Label622.Visible
            Case 623
                Status = MainForm.Label623.Visible
            Case 624
                Status = MainForm.Label624.Visible
            Case 625
                Status = MainForm.Label625.Visible
            Case 626
                Status = MainForm.Label626.Visible
            Case 627
                Status = MainForm.Label627.Visible
            Case 628
                Status = MainForm.Label628.Visible
            Case 629
                Status = MainForm.Label629.Visible
            Case 630
                Status = MainForm.Label630.Visible
            Case 631
                Status = MainForm.Label631.Visible
            Case 632
                Status = MainForm.Label632.Visible
            Case 633
                Status = MainForm.Label633.Visible
            Case 634
                Status = MainForm.Label634.Visible
            Case 635
                Status = MainForm.Label635.Visible
            Case 636
                Status = MainForm.Label636.Visible
            Case 637
                Status = MainForm.Label637.Visible
            ' Windows Forms expects a control to be used only on the thread that created it, so
            ' this read belongs on the form's UI thread. A caller on a worker thread should route
            ' the call through the form's Invoke before asking about any cell, 638 included.
            Case 638
                Status = MainForm.Label638.Visible
            Case 639
                Status = MainForm.Label639.Visible
            Case 640
                Status = MainForm.Label640.Visible
            Case 641
                Status = MainForm.Label641.Visible
            Case 642
                Status = MainForm.Label642.Visible
            Case 643
                Status = MainForm.Label643.Visible
            Case 644
                Status = MainForm.Label644.Visible
            Case 645
                Status = MainForm.Label645.Visible
            Case 646
                Status = MainForm.Label646.Visible
            Case 647
                Status = MainForm.Label647.Visible
            Case 648
                Status = MainForm.Label648.Visible
            Case 649
                Status = MainForm.Label649.Visible
            Case 650
                Status = MainForm.Label650.Visible
            Case 651
                Status = MainForm.Label651.Visible
            Case 652
                Status = MainForm.Label652.Visible
            Case 653
                Status = MainForm.Label653.Visible
            Case 654
                Status = MainForm.Label654.Visible
            Case 655
                Status = MainForm.Label655.Visible
            Case 656
                Status = MainForm.Label656.Visible
            Case 657
                Status = MainForm.Label657.Visible
            Case 658
                Status = MainForm.Label658.Visible
            Case 659
                Status = MainForm.Label659.Visible
            Case 660
                Status = MainForm.Label660.Visible
            Case 661
                Status = MainForm.Label661.Visible
            Case 662
                Status = MainForm.Label662.Visible
            ' Each call checks one cell. To cover the whole board, a caller makes 675 calls,
            ' numbers 1 through 675, and for example counts the True results. If only cells 1 to
            ' 10 are shown, that count is 10, and each of the other 665 calls returns False.
            Case 663
                Status = MainForm.Label663.Visible
            Case 664
                Status = MainForm.Label664.Visible
            Case 665
                Status = MainForm.Label665.Visible
            Case 666
                Status = MainForm.Label666.Visible
            Case 667
                Status = MainForm.Label667.Visible
            Case 668
                Status = MainForm.Label668.Visible
            Case 669
                Status = MainForm.Label669.Visible
            Case 670
                Status = MainForm.Label670.Visible
            Case 671
                Status = MainForm.Label671.Visible
            Case 672
                Status = MainForm.Label672.Visible
            Case 673
                Status = MainForm.Label673.Visible
            Case 674
                ' 674 is the second-highest number handled and reads Label674, the same as every
                ' case before it. Only the case below it sits at the edge of the grid.
                Status = MainForm.Label674.Visible
            ' 675 is the highest number handled, so 676 falls through to the False default.
            ' Nothing builds the label from the number at run time. Growing the grid needs both a
            ' new label on the form and a matching Case here, and renaming a label stops this file
            ' from compiling until its Case is changed to match.
            Case 675
                ' Numbering is dense from 1, so 675 is both the highest cell number and the number
                ' of cells. Any count of cells taken elsewhere must stay equal to this last Case,
                ' and raising one without the other leaves cells unreachable or numbers that
                ' always give False.
                Status = MainForm.Label675.Visible
        End Select
        ' This is the only exit. Status holds either the Visible value read by the matched case or
        ' the initial False.
        Return Status

    End Function

End Module
