Imports System.Runtime.InteropServices
Imports System.Drawing.Text


''' <summary>
''' Module-wide font helper: loads the embedded font once into a shared collection and hands out
''' Font objects built from it. It also applies a font to one numbered label on MainForm.
''' </summary>
Module CustomFont

#Region "Font Utility"
    ''' <summary>
    ''' Shared by every caller in the program for its whole run. It stays Nothing until the first
    ''' GetInstance call, and only LoadFont assigns it.
    ''' </summary>
    Private _pfc As PrivateFontCollection = Nothing

    ' Font Creator
    Public ReadOnly Property GetInstance(ByVal Size As Single, ByVal style As FontStyle) As Font
        Get
            ' Lazy load: the first call fills the collection and later calls reuse it. The check
            ' only tests for Nothing, so it cannot tell a failed load from a good one.
            If _pfc Is Nothing Then
                ' LoadFont returns nothing, so after it returns the code relies only on _pfc being
                ' set, with no sign of whether the font loaded. If the PrivateFontCollection
                ' constructor itself throws, _pfc is still Nothing when the next line runs, and a
                ' later GetInstance call runs LoadFont again. Both returns use the
                ' Font(FontFamily, Single, FontStyle) constructor, so Size is in points. For
                ' example, GetInstance(12, FontStyle.Bold) gives a 12-point bold font from
                ' Families(0). Each call builds a new Font object, even when Size and style
                ' repeat.
                LoadFont()
                ' This branch returns the same expression as the fall-through return below. Both
                ' paths build the font from Families(0) once the collection exists.
                Return New Font(_pfc.Families(0), Size, style)
            End If

            ' Only the first family is used. If the resource ever held more than one family, the
            ' others are loaded but never reachable through this property.
            Return New Font(_pfc.Families(0), Size, style)
        End Get
    End Property


    ' Font Loader
    Private Sub LoadFont()
        ' Every step, from creating the collection to freeing the block, sits inside one Try. An
        ' exception from any of them, such as OutOfMemoryException from AllocCoTaskMem when the
        ' block cannot be allocated, skips the rest of the steps and goes to the Catch. Control
        ' then returns to GetInstance with the collection in whatever state the failed step left
        ' it.
        Try
            ' The collection is assigned before any loading step runs. If a later step throws,
            ' _pfc stays non-Nothing, so GetInstance never calls LoadFont again and reads
            ' Families(0) from whatever the collection holds. On an empty collection that read
            ' throws IndexOutOfRangeException.
            _pfc = New PrivateFontCollection()
            ' AddMemoryFont takes a pointer and a length rather than a byte array, so the resource
            ' bytes are first placed in an unmanaged block of exactly the resource's length.
            Dim memPtr As IntPtr = Marshal.AllocCoTaskMem(My.Resources.enochian.Length)
            ' Copies the whole resource from offset 0. The length here, the allocation size and
            ' the length given to AddMemoryFont must all be the same figure. For example, a
            ' 40000-byte resource needs a 40000-byte block, 40000 bytes copied, and 40000 passed
            ' on.
            Marshal.Copy(My.Resources.enochian, 0, memPtr, My.Resources.enochian.Length)
            ' Registers the font with this collection only. The font is not installed system-wide,
            ' so it is reachable only through _pfc.
            _pfc.AddMemoryFont(memPtr, My.Resources.enochian.Length)
            ' This runs only after AddMemoryFont has returned without throwing. It releases the
            ' block allocated above through the matching CoTaskMem routine, which memory from
            ' AllocCoTaskMem needs instead of any other free call. Nothing reads memPtr after this
            ' point, and each LoadFont run allocates and frees its own block.
            Marshal.FreeCoTaskMem(memPtr)
        Catch ex As Exception
            ' The failure is swallowed with no message or return value, so the caller cannot tell
            ' whether the font loaded. GetInstance goes straight on to use Families(0) after this
            ' returns.
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Sets the font of the label whose name ends in Number, on the MainForm instance. Number runs
    ''' from 1 to 675. Any other value, including 0 and negatives, matches no Case; with no Case
    ''' Else, the call then changes nothing and raises no error. The label's previous Font is not
    ''' disposed here. As with any Windows Forms control, call this from the thread that created
    ''' MainForm.
    ''' </summary>
    Public Sub FontCell(ByVal CFont As Font, ByVal Number As Integer)
        ' Each cell needs both a Label with the matching numeric suffix on MainForm and its own
        ' Case here. Adding a label to the form without a Case leaves it unreachable, and a Case
        ' without the label does not compile.
        Select Case Number
            ' Numbering is 1-based and maps straight to the label suffix. For example, Number 7
            ' sets Label7 and Number 675 sets Label675; there is no Label0.
            Case 1
                ' Font is a class, so the label stores a reference to the CFont object itself.
                ' Every label given the same CFont shares that one object, so disposing it affects
                ' each of them at once. Passing Nothing as CFont makes the label fall back to the
                ' ambient font it inherits from its parent control.
                MainForm.Label1.Font = CFont
            ' Select Case evaluates Number once and runs the first Case equal to it. There is one
            ' Case per value and no ranges, so exactly one branch runs for 1 through 675 and none
            ' runs otherwise. One call therefore changes at most one label.
            Case 2
                ' MainForm used here as an object refers to the default form instance that Visual
                ' Basic provides for the form class. These writes go to that instance, not to a
                ' MainForm created elsewhere with New. Default instances are held per thread, so a
                ' call from another thread reaches a different, unshown form instance rather than
                ' the visible one.
                MainForm.Label2.Font = CFont
            ' GetInstance builds a new Font on every call. A caller that writes
            ' FontCell(GetInstance(12, FontStyle.Regular), i) inside a loop over all 675 cells
            ' creates 675 separate Font objects. Building the font once and passing the same
            ' object to each call gives 675 labels that share one Font.
            Case 3
                ' Only the Font property changes. The label's text, colours, position and other
                ' settings stay as they were. Assigning a different Font runs the control's normal
                ' font-change handling, so the label redraws with the new glyph metrics.
                MainForm.Label3.Font = CFont
            Case 4
                MainForm.Label4.Font = CFont
            Case 5
                MainForm.Label5.Font = CFont
            Case 6
                MainForm.Label6.Font = CFont
            Case 7
                MainForm.Label7.Font = CFont
            Case 8
                MainForm.Label8.Font = CFont
            Case 9
                MainForm.Label9.Font = CFont
            ' The suffix is the plain decimal form of Number with no padding, so Number 10 maps to
            ' Label10 and not Label010. Each Case value equals its label's suffix exactly.
            Case 10
                ' Calling again with the same Number replaces the font set by the earlier call.
                ' The last call wins, and nothing here keeps or returns the font the label held
                ' before.
                MainForm.Label10.Font = CFont
            Case 11
                MainForm.Label11.Font = CFont
            Case 12
                MainForm.Label12.Font = CFont
            Case 13
                MainForm.Label13.Font = CFont
            Case 14
                MainForm.Label14.Font = CFont
            Case 15
                MainForm.Label15.Font = CFont
            Case 16
                MainForm.Label16.Font = CFont
            Case 17
                MainForm.Label17.Font = CFont
            Case 18
                MainForm.Label18.Font = CFont
            Case 19
                MainForm.Label19.Font = CFont
            Case 20
                MainForm.Label20.Font = CFont
            Case 21
                MainForm.Label21.Font = CFont
            Case 22
                MainForm.Label22.Font = CFont
            Case 23
                MainForm.Label23.Font = CFont
            Case 24
                MainForm.Label24.Font = CFont
            Case 25
                MainForm.Label25.Font = CFont
            Case 26
                MainForm.Label26.Font = CFont
            Case 27
                MainForm.Label27.Font = CFont
            Case 28
                MainForm.Label28.Font = CFont
            Case 29
                MainForm.Label29.Font = CFont
            Case 30
                MainForm.Label30.Font = CFont
            Case 31
                MainForm.Label31.Font = CFont
            Case 32
                MainForm.Label32.Font = CFont
            Case 33
                MainForm.Label33.Font = CFont
            Case 34
                MainForm.Label34.Font = CFont
            Case 35
                MainForm.Label35.Font = CFont
            Case 36
                MainForm.Label36.Font = CFont
            Case 37
                MainForm.Label37.Font = CFont
            Case 38
                MainForm.Label38.Font = CFont
            Case 39
                MainForm.Label39.Font = CFont
            Case 40
                MainForm.Label40.Font = CFont
            Case 41
                MainForm.Label41.Font = CFont
            Case 42
                MainForm.Label42.Font = CFont
            Case 43
                MainForm.Label43.Font = CFont
            Case 44
                MainForm.Label44.Font = CFont
            Case 45
                MainForm.Label45.Font = CFont
            Case 46
                MainForm.Label46.Font = CFont
            Case 47
                MainForm.Label47.Font = CFont
            Case 48
                MainForm.Label48.Font = CFont
            Case 49
                MainForm.Label49.Font = CFont
            ' To style every cell, a caller can loop For i = 1 To 675 and call FontCell(f, i).
            ' Each call matches exactly one Case, so the loop makes 675 assignments and leaves no
            ' label in the range untouched.
            Case 50
                ' Each branch names its label field directly instead of looking it up by a string.
                ' A control renamed in the designer therefore shows up as a compile error on its
                ' branch, not as a silent miss at run time.
                MainForm.Label50.Font = CFont
            Case 51
                MainForm.Label51.Font = CFont
            Case 52
                MainForm.Label52.Font = CFont
            Case 53
                MainForm.Label53.Font = CFont
            Case 54
                MainForm.Label54.Font = CFont
            Case 55
                MainForm.Label55.Font = CFont
            Case 56
                MainForm.Label56.Font = CFont
            Case 57
                MainForm.Label57.Font = CFont
            Case 58
                MainForm.Label58.Font = CFont
            Case 59
                MainForm.Label59.Font = CFont
            Case 60
                MainForm.Label60.Font = CFont
            Case 61
                MainForm.Label61.Font = CFont
            Case 62
                MainForm.Label62.Font = CFont
            Case 63
                MainForm.Label63.Font = CFont
            Case 64
                MainForm.Label64.Font = CFont
            Case 65
                MainForm.Label65.Font = CFont
            Case 66
                MainForm.Label66.Font = CFont
            Case 67
                MainForm.Label67.Font = CFont
            Case 68
                MainForm.Label68.Font = CFont
            Case 69
                MainForm.Label69.Font = CFont
            Case 70
                MainForm.Label70.Font = CFont
            Case 71
                MainForm.Label71.Font = CFont
            Case 72
                MainForm.Label72.Font = CFont
            Case 73
                MainForm.Label73.Font = CFont
            Case 74
                MainForm.Label74.Font = CFont
            Case 75
                MainForm.Label75.Font = CFont
            Case 76
                MainForm.Label76.Font = CFont
            Case 77
                MainForm.Label77.Font = CFont
            Case 78
                MainForm.Label78.Font = CFont
            Case 79
                MainForm.Label79.Font = CFont
            Case 80
                MainForm.Label80.Font = CFont
            Case 81
                MainForm.Label81.Font = CFont
            Case 82
                MainForm.Label82.Font = CFont
            Case 83
                MainForm.Label83.Font = CFont
            Case 84
                MainForm.Label84.Font = CFont
            Case 85
                MainForm.Label85.Font = CFont
            Case 86
                MainForm.Label86.Font = CFont
            Case 87
                MainForm.Label87.Font = CFont
            Case 88
                MainForm.Label88.Font = CFont
            Case 89
                MainForm.Label89.Font = CFont
            Case 90
                MainForm.Label90.Font = CFont
            Case 91
                MainForm.Label91.Font = CFont
            Case 92
                MainForm.Label92.Font = CFont
            Case 93
                MainForm.Label93.Font = CFont
            Case 94
                MainForm.Label94.Font = CFont
            Case 95
                MainForm.Label95.Font = CFont
            Case 96
                MainForm.Label96.Font = CFont
            Case 97
                MainForm.Label97.Font = CFont
            Case 98
                MainForm.Label98.Font = CFont
            Case 99
                MainForm.Label99.Font = CFont
            ' A loop that runs past the top of the range does no harm. For i = 1 To 700 styles
            ' Label1 through Label675, and its last 25 calls, Numbers 676 through 700, match no
            ' Case and return without changes.
            Case 100
                ' Label fields are reached directly rather than through a lookup such as
                ' Controls("Label" & Number). A label placed inside a panel or other container is
                ' still set here, whatever its parent is.
                MainForm.Label100.Font = CFont
            Case 101
                MainForm.Label101.Font = CFont
            Case 102
                MainForm.Label102.Font = CFont
            Case 103
                MainForm.Label103.Font = CFont
            Case 104
                MainForm.Label104.Font = CFont
            Case 105
                MainForm.Label105.Font = CFont
            Case 106
                MainForm.Label106.Font = CFont
            Case 107
                MainForm.Label107.Font = CFont
            Case 108
                MainForm.Label108.Font = CFont
            Case 109
                MainForm.Label109.Font = CFont
            Case 110
                MainForm.Label110.Font = CFont
            Case 111
                MainForm.Label111.Font = CFont
            Case 112
                MainForm.Label112.Font = CFont
            Case 113
                MainForm.Label113.Font = CFont
            Case 114
                MainForm.Label114.Font = CFont
            Case 115
                MainForm.Label115.Font = CFont
            Case 116
                MainForm.Label116.Font = CFont
            Case 117
                MainForm.Label117.Font = CFont
            Case 118
                MainForm.Label118.Font = CFont
            Case 119
                MainForm.Label119.Font = CFont
            Case 120
                MainForm.Label120.Font = CFont
            Case 121
                MainForm.Label121.Font = CFont
            Case 122
                MainForm.Label122.Font = CFont
            Case 123
                MainForm.Label123.Font = CFont
            Case 124
                MainForm.Label124.Font = CFont
            Case 125
                MainForm.Label125.Font = CFont
            Case 126
                MainForm.Label126.Font = CFont
            Case 127
                MainForm.Label127.Font = CFont
            Case 128
                MainForm.Label128.Font = CFont
            Case 129
                MainForm.Label129.Font = CFont
            Case 130
                MainForm.Label130.Font = CFont
            Case 131
                MainForm.Label131.Font = CFont
            Case 132
                MainForm.Label132.Font = CFont
            Case 133
                MainForm.Label133.Font = CFont
            Case 134
                MainForm.Label134.Font = CFont
            Case 135
                MainForm.Label135.Font = CFont
            Case 136
                MainForm.Label136.Font = CFont
            Case 137
                MainForm.Label137.Font = CFont
            Case 138
                MainForm.Label138.Font = CFont
            Case 139
                MainForm.Label139.Font = CFont
            Case 140
                MainForm.Label140.Font = CFont
            Case 141
                MainForm.Label141.Font = CFont
            Case 142
                MainForm.Label142.Font = CFont
            Case 143
                MainForm.Label143.Font = CFont
            Case 144
                MainForm.Label144.Font = CFont
            Case 145
                MainForm.Label145.Font = CFont
            Case 146
                MainForm.Label146.Font = CFont
            Case 147
                MainForm.Label147.Font = CFont
            Case 148
                MainForm.Label148.Font = CFont
            Case 149
                MainForm.Label149.Font = CFont
            Case 150
                MainForm.Label150.Font = CFont
            Case 151
                MainForm.Label151.Font = CFont
            Case 152
                MainForm.Label152.Font = CFont
            Case 153
                MainForm.Label153.Font = CFont
            Case 154
                MainForm.Label154.Font = CFont
            Case 155
                MainForm.Label155.Font = CFont
            Case 156
                MainForm.Label156.Font = CFont
            Case 157
                MainForm.Label157.Font = CFont
            Case 158
                MainForm.Label158.Font = CFont
            Case 159
                MainForm.Label159.Font = CFont
            Case 160
                MainForm.Label160.Font = CFont
            Case 161
                MainForm.Label161.Font = CFont
            Case 162
                MainForm.Label162.Font = CFont
            Case 163
                MainForm.Label163.Font = CFont
            Case 164
                MainForm.Label164.Font = CFont
            Case 165
                MainForm.Label165.Font = CFont
            Case 166
                MainForm.Label166.Font = CFont
            Case 167
                MainForm.Label167.Font = CFont
            Case 168
                MainForm.Label168.Font = CFont
            Case 169
                MainForm.Label169.Font = CFont
            Case 170
                MainForm.Label170.Font = CFont
            Case 171
                MainForm.Label171.Font = CFont
            Case 172
                MainForm.Label172.Font = CFont
            Case 173
                MainForm.Label173.Font = CFont
            Case 174
                MainForm.Label174.Font = CFont
            Case 175
                MainForm.Label175.Font = CFont
            Case 176
                MainForm.Label176.Font = CFont
            Case 177
                MainForm.Label177.Font = CFont
            Case 178
                MainForm.Label178.Font = CFont
            Case 179
                MainForm.Label179.Font = CFont
            Case 180
                MainForm.Label180.Font = CFont
            Case 181
                MainForm.Label181.Font = CFont
            Case 182
                MainForm.Label182.Font = CFont
            Case 183
                MainForm.Label183.Font = CFont
            Case 184
                MainForm.Label184.Font = CFont
            Case 185
                MainForm.Label185.Font = CFont
            Case 186
                MainForm.Label186.Font = CFont
            Case 187
                MainForm.Label187.Font = CFont
            Case 188
                MainForm.Label188.Font = CFont
            Case 189
                MainForm.Label189.Font = CFont
            Case 190
                MainForm.Label190.Font = CFont
            Case 191
                MainForm.Label191.Font = CFont
            Case 192
                MainForm.Label192.Font = CFont
            Case 193
                MainForm.Label193.Font = CFont
            Case 194
                MainForm.Label194.Font = CFont
            Case 195
                MainForm.Label195.Font = CFont
            Case 196
                MainForm.Label196.Font = CFont
            Case 197
                MainForm.Label197.Font = CFont
            Case 198
                MainForm.Label198.Font = CFont
            Case 199
                MainForm.Label199.Font = CFont
            ' Number is an Integer. A caller that passes a Double with Option Strict Off has it
            ' converted before the Select, and Visual Basic's rounding of halves goes to the
            ' nearest even number. For example, 200.5 becomes 200 and sets Label200, and 201.5
            ' becomes 202.
            Case 200
                ' The method keeps no state between calls and reads nothing from the module's font
                ' collection. The only shared data it touches is the label fields on the default
                ' MainForm instance.
                MainForm.Label200.Font = CFont
            Case 201
                MainForm.Label201.Font = CFont
            Case 202
                MainForm.Label202.Font = CFont
            Case 203
                MainForm.Label203.Font = CFont
            Case 204
                MainForm.Label204.Font = CFont
            Case 205
                MainForm.Label205.Font = CFont
            Case 206
                MainForm.Label206.Font = CFont
            Case 207
                MainForm.Label207.Font = CFont
            Case 208
                MainForm.Label208.Font = CFont
            Case 209
                MainForm.Label209.Font = CFont
            Case 210
                MainForm.Label210.Font = CFont
            Case 211
                MainForm.Label211.Font = CFont
            Case 212
                MainForm.Label212.Font = CFont
            Case 213
                MainForm.Label213.Font = CFont
            Case 214
                MainForm.Label214.Font = CFont
            Case 215
                MainForm.Label215.Font = CFont
            Case 216
                MainForm.Label216.Font = CFont
            Case 217
                MainForm.Label217.Font = CFont
            Case 218
                MainForm.Label218.Font = CFont
            Case 219
                MainForm.Label219.Font = CFont
            Case 220
                MainForm.Label220.Font = CFont
            Case 221
                MainForm.Label221.Font = CFont
            Case 222
                MainForm.Label222.Font = CFont
            Case 223
                MainForm.Label223.Font = CFont
            Case 224
                MainForm.Label224.Font = CFont
            Case 225
                MainForm.Label225.Font = CFont
            Case 226
                MainForm.Label226.Font = CFont
            Case 227
                MainForm.Label227.Font = CFont
            Case 228
                MainForm.Label228.Font = CFont
            Case 229
                MainForm.Label229.Font = CFont
            Case 230
                MainForm.Label230.Font = CFont
            Case 231
                MainForm.Label231.Font = CFont
            Case 232
                MainForm.Label232.Font = CFont
            Case 233
                MainForm.Label233.Font = CFont
            Case 234
                MainForm.Label234.Font = CFont
            Case 235
                MainForm.Label235.Font = CFont
            Case 236
                MainForm.Label236.Font = CFont
            Case 237
                MainForm.Label237.Font = CFont
            Case 238
                MainForm.Label238.Font = CFont
            Case 239
                MainForm.Label239.Font = CFont
            Case 240
                MainForm.Label240.Font = CFont
            Case 241
                MainForm.Label241.Font = CFont
            Case 242
                MainForm.Label242.Font = CFont
            Case 243
                MainForm.Label243.Font = CFont
            Case 244
                MainForm.Label244.Font = CFont
            Case 245
                MainForm.Label245.Font = CFont
            Case 246
                MainForm.Label246.Font = CFont
            Case 247
                MainForm.Label247.Font = CFont
            Case 248
                MainForm.Label248.Font = CFont
            Case 249
                MainForm.Label249.Font = CFont
            Case 250
                MainForm.Label250.Font = CFont
            Case 251
                MainForm.Label251.Font = CFont
            Case 252
                MainForm.Label252.Font = CFont
            Case 253
                MainForm.Label253.Font = CFont
            Case 254
                MainForm.Label254.Font = CFont
            Case 255
                MainForm.Label255.Font = CFont
            ' The mapping is one-to-one, so a caller that works out Number from other data must
            ' keep the result between 1 and 675. An off-by-one start that yields 0 changes nothing
            ' and raises no error. The only sign of that slip is one unstyled label at the other
            ' end of the range.
            Case 256
                ' Fonts for different cells do not have to match. For example, FontCell(a, 256)
                ' followed by FontCell(b, 257) gives the two neighbouring labels different fonts,
                ' since each branch assigns only the CFont passed to that call.
                MainForm.Label256.Font = CFont
            Case 257
                MainForm.Label257.Font = CFont
            Case 258
                MainForm.Label258.Font = CFont
            Case 259
                MainForm.Label259.Font = CFont
            Case 260
                MainForm.Label260.Font = CFont
            Case 261
                MainForm.Label261.Font = CFont
            Case 262
                MainForm.Label262.Font = CFont
            Case 263
                MainForm.Label263.Font = CFont
            Case 264
                MainForm.Label264.Font = CFont
            Case 265
                MainForm.Label265.Font = CFont
            Case 266
                MainForm.Label266.Font = CFont
            Case 267
                MainForm.Label267.Font = CFont
            Case 268
                MainForm.Label268.Font = CFont
            Case 269
                MainForm.Label269.Font = CFont
            Case 270
                MainForm.Label270.Font = CFont
            Case 271
                MainForm.Label271.Font = CFont
            Case 272
                MainForm.Label272.Font = CFont
            Case 273
                MainForm.Label273.Font = CFont
            Case 274
                MainForm.Label274.Font = CFont
            Case 275
                MainForm.Label275.Font = CFont
            Case 276
                MainForm.Label276.Font = CFont
            Case 277
                MainForm.Label277.Font = CFont
            Case 278
                MainForm.Label278.Font = CFont
            Case 279
                MainForm.Label279.Font = CFont
            Case 280
                MainForm.Label280.Font = CFont
            Case 281
                MainForm.Label281.Font = CFont
            Case 282
                MainForm.Label282.Font = CFont
            Case 283
                MainForm.Label283.Font = CFont
            Case 284
                MainForm.Label284.Font = CFont
            Case 285
                MainForm.Label285.Font = CFont
            Case 286
                MainForm.Label286.Font = CFont
            Case 287
                MainForm.Label287.Font = CFont
            Case 288
                MainForm.Label288.Font = CFont
            Case 289
                MainForm.Label289.Font = CFont
            Case 290
                MainForm.Label290.Font = CFont
            Case 291
                MainForm.Label291.Font = CFont
            Case 292
                MainForm.Label292.Font = CFont
            Case 293
                MainForm.Label293.Font = CFont
            Case 294
                MainForm.Label294.Font = CFont
            Case 295
                MainForm.Label295.Font = CFont
            Case 296
                MainForm.Label296.Font = CFont
            Case 297
                MainForm.Label297.Font = CFont
            Case 298
                MainForm.Label298.Font = CFont
            Case 299
                MainForm.Label299.Font = CFont
            Case 300
                MainForm.Label300.Font = CFont
            Case 301
                MainForm.Label301.Font = CFont
            Case 302
                MainForm.Label302.Font = CFont
            Case 303
                MainForm.Label303.Font = CFont
            Case 304
                MainForm.Label304.Font = CFont
            Case 305
                MainForm.Label305.Font = CFont
            Case 306
                MainForm.Label306.Font = CFont
            Case 307
                MainForm.Label307.Font = CFont
            Case 308
                MainForm.Label308.Font = CFont
            Case 309
                MainForm.Label309.Font = CFont
            Case 310
                MainForm.Label310.Font = CFont
            Case 311
                MainForm.Label311.Font = CFont
            Case 312
                MainForm.Label312.Font = CFont
            Case 313
                MainForm.Label313.Font = CFont
            Case 314
                MainForm.Label314.Font = CFont
            Case 315
                MainForm.Label315.Font = CFont
            Case 316
                MainForm.Label316.Font = CFont
            Case 317
                MainForm.Label317.Font = CFont
            Case 318
                MainForm.Label318.Font = CFont
            Case 319
                MainForm.Label319.Font = CFont
            Case 320
                MainForm.Label320.Font = CFont
            Case 321
                MainForm.Label321.Font = CFont
            Case 322
                MainForm.Label322.Font = CFont
            Case 323
                MainForm.Label323.Font = CFont
            Case 324
                MainForm.Label324.Font = CFont
            Case 325
                MainForm.Label325.Font = CFont
            Case 326
                MainForm.Label326.Font = CFont
            Case 327
                MainForm.Label327.Font = CFont
            Case 328
                MainForm.Label328.Font = CFont
            Case 329
                MainForm.Label329.Font = CFont
            Case 330
                MainForm.Label330.Font = CFont
            Case 331
                MainForm.Label331.Font = CFont
            Case 332
                MainForm.Label332.Font = CFont
            Case 333
                MainForm.Label333.Font = CFont
            Case 334
                MainForm.Label334.Font = CFont
            Case 335
                MainForm.Label335.Font = CFont
            Case 336
                MainForm.Label336.Font = CFont
            Case 337
                MainForm.Label337.Font = CFont
            ' The Case list must stay continuous from 1 to 675 for the range stated in the summary
            ' to hold. If a branch is removed, its Number matches nothing and silently leaves that
            ' one label on its old font.
            Case 338
                ' Number 338 selects this branch and sets Label338. The same rule holds at every
                ' point in the list: the Case value and the label suffix are the same integer.
                MainForm.Label338.Font = CFont
            Case 339
                MainForm.Label339.Font = CFont
            Case 340
                MainForm.Label340.Font = CFont
            Case 341
                MainForm.Label341.Font = CFont
            Case 342
                MainForm.Label342.Font = CFont
            Case 343
                MainForm.Label343.Font = CFont
            Case 344
                MainForm.Label344.Font = CFont
            Case 345
                MainForm.Label345.Font = CFont
            Case 346
                MainForm.Label346.Font = CFont
            Case 347
                MainForm.Label347.Font = CFont
            Case 348
                MainForm.Label348.Font = CFont
            Case 349
                MainForm.Label349.Font = CFont
            Case 350
                MainForm.Label350.Font = CFont
            Case 351
                MainForm.Label351.Font = CFont
            Case 352
                MainForm.Label352.Font = CFont
            Case 353
                MainForm.Label353.Font = CFont
            Case 354
                MainForm.Label354.Font = CFont
            Case 355
                MainForm.Label355.Font = CFont
            Case 356
                MainForm.Label356.Font = CFont
            Case 357
                MainForm.Label357.Font = CFont
            Case 358
                MainForm.Label358.Font = CFont
            Case 359
                MainForm.Label359.Font = CFont
            Case 360
                MainForm.Label360.Font = CFont
            Case 361
                MainForm.Label361.Font = CFont
            Case 362
                MainForm.Label362.Font = CFont
            Case 363
                MainForm.Label363.Font = CFont
            Case 364
                MainForm.Label364.Font = CFont
            Case 365
                MainForm.Label365.Font = CFont
            Case 366
                MainForm.Label366.Font = CFont
            Case 367
                MainForm.Label367.Font = CFont
            Case 368
                MainForm.Label368.Font = CFont
            Case 369
                MainForm.Label369.Font = CFont
            Case 370
                MainForm.Label370.Font = CFont
            Case 371
                MainForm.Label371.Font = CFont
            Case 372
                MainForm.Label372.Font = CFont
            Case 373
                MainForm.Label373.Font = CFont
            Case 374
                MainForm.Label374.Font = CFont
            Case 375
                MainForm.Label375.Font = CFont
            Case 376
                MainForm.Label376.Font = CFont
            Case 377
                MainForm.Label377.Font = CFont
            Case 378
                MainForm.Label378.Font = CFont
            Case 379
                MainForm.Label379.Font = CFont
            Case 380
                MainForm.Label380.Font = CFont
            Case 381
                MainForm.Label381.Font = CFont
            Case 382
                MainForm.Label382.Font = CFont
            Case 383
                MainForm.Label383.Font = CFont
            Case 384
                MainForm.Label384.Font = CFont
            Case 385
                MainForm.Label385.Font = CFont
            Case 386
                MainForm.Label386.Font = CFont
            Case 387
                MainForm.Label387.Font = CFont
            Case 388
                MainForm.Label388.Font = CFont
            Case 389
                MainForm.Label389.Font = CFont
            Case 390
                MainForm.Label390.Font = CFont
            Case 391
                MainForm.Label391.Font = CFont
            Case 392
                MainForm.Label392.Font = CFont
            Case 393
                MainForm.Label393.Font = CFont
            Case 394
                MainForm.Label394.Font = CFont
            Case 395
                MainForm.Label395.Font = CFont
            Case 396
                MainForm.Label396.Font = CFont
            Case 397
                MainForm.Label397.Font = CFont
            Case 398
                MainForm.Label398.Font = CFont
            Case 399
                MainForm.Label399.Font = CFont
            ' The order of the Case lines does not change which branch runs, because no two Case
            ' values are equal. The ascending order only makes it easier to find the branch for a
            ' given suffix.
            Case 400
                ' When CFont comes from GetInstance, the label shows glyphs from the first family
                ' in the module's collection. That holds only once LoadFont has filled the
                ' collection, which GetInstance takes care of before it returns a font.
                MainForm.Label400.Font = CFont
            Case 401
                MainForm.Label401.Font = CFont
            Case 402
                MainForm.Label402.Font = CFont
            Case 403
                MainForm.Label403.Font = CFont
            Case 404
                MainForm.Label404.Font = CFont
            Case 405
                MainForm.Label405.Font = CFont
            Case 406
                MainForm.Label406.Font = CFont
            Case 407
                MainForm.Label407.Font = CFont
            Case 408
                MainForm.Label408.Font = CFont
            Case 409
                MainForm.Label409.Font = CFont
            Case 410
                MainForm.Label410.Font = CFont
            Case 411
                MainForm.Label411.Font = CFont
            Case 412
                MainForm.Label412.Font = CFont
            Case 413
                MainForm.Label413.Font = CFont
            Case 414
                MainForm.Label414.Font = CFont
            Case 415
                MainForm.Label415.Font = CFont
            Case 416
                MainForm.Label416.Font = CFont
            Case 417
                MainForm.Label417.Font = CFont
            Case 418
                MainForm.Label418.Font = CFont
            Case 419
                MainForm.Label419.Font = CFont
            Case 420
                MainForm.Label420.Font = CFont
            Case 421
                MainForm.Label421.Font = CFont
            Case 422
                MainForm.Label422.Font = CFont
            Case 423
                MainForm.Label423.Font = CFont
            Case 424
                MainForm.Label424.Font = CFont
            Case 425
                MainForm.Label425.Font = CFont
            Case 426
                MainForm.Label426.Font = CFont
            Case 427
                MainForm.Label427.Font = CFont
            Case 428
                MainForm.Label428.Font = CFont
            Case 429
                MainForm.Label429.Font = CFont
            Case 430
                MainForm.Label430.Font = CFont
            Case 431
                MainForm.Label431.Font = CFont
            Case 432
                MainForm.Label432.Font = CFont
            Case 433
                MainForm.Label433.Font = CFont
            Case 434
                MainForm.Label434.Font = CFont
            Case 435
                MainForm.Label435.Font = CFont
            Case 436
                MainForm.Label436.Font = CFont
            Case 437
                MainForm.Label437.Font = CFont
            Case 438
                MainForm.Label438.Font = CFont
            Case 439
                MainForm.Label439.Font = CFont
            Case 440
                MainForm.Label440.Font = CFont
            Case 441
                MainForm.Label441.Font = CFont
            Case 442
                MainForm.Label442.Font = CFont
            Case 443
                MainForm.Label443.Font = CFont
            Case 444
                MainForm.Label444.Font = CFont
            Case 445
                MainForm.Label445.Font = CFont
            Case 446
                MainForm.Label446.Font = CFont
            Case 447
                MainForm.Label447.Font = CFont
            Case 448
                MainForm.Label448.Font = CFont
            Case 449
                MainForm.Label449.Font = CFont
            Case 450
                MainForm.Label450.Font = CFont
            Case 451
                MainForm.Label451.Font = CFont
            Case 452
                MainForm.Label452.Font = CFont
            Case 453
                MainForm.Label453.Font = CFont
            Case 454
                MainForm.Label454.Font = CFont
            Case 455
                MainForm.Label455.Font = CFont
            Case 456
                MainForm.Label456.Font = CFont
            Case 457
                MainForm.Label457.Font = CFont
            Case 458
                MainForm.Label458.Font = CFont
            Case 459
                MainForm.Label459.Font = CFont
            Case 460
                MainForm.Label460.Font = CFont
            Case 461
                MainForm.Label461.Font = CFont
            Case 462
                MainForm.Label462.Font = CFont
            Case 463
                MainForm.Label463.Font = CFont
            Case 464
                MainForm.Label464.Font = CFont
            Case 465
                MainForm.Label465.Font = CFont
            Case 466
                MainForm.Label466.Font = CFont
            Case 467
                MainForm.Label467.Font = CFont
            Case 468
                MainForm.Label468.Font = CFont
            Case 469
                MainForm.Label469.Font = CFont
            Case 470
                MainForm.Label470.Font = CFont
            Case 471
                MainForm.Label471.Font = CFont
            Case 472
                MainForm.Label472.Font = CFont
            Case 473
                MainForm.Label473.Font = CFont
            Case 474
                MainForm.Label474.Font = CFont
            Case 475
                MainForm.Label475.Font = CFont
            Case 476
                MainForm.Label476.Font = CFont
            Case 477
                MainForm.Label477.Font = CFont
            Case 478
                MainForm.Label478.Font = CFont
            Case 479
                MainForm.Label479.Font = CFont
            Case 480
                MainForm.Label480.Font = CFont
            Case 481
                MainForm.Label481.Font = CFont
            Case 482
                MainForm.Label482.Font = CFont
            Case 483
                MainForm.Label483.Font = CFont
            Case 484
                MainForm.Label484.Font = CFont
            Case 485
                MainForm.Label485.Font = CFont
            Case 486
                MainForm.Label486.Font = CFont
            Case 487
                MainForm.Label487.Font = CFont
            Case 488
                MainForm.Label488.Font = CFont
            Case 489
                MainForm.Label489.Font = CFont
            Case 490
                MainForm.Label490.Font = CFont
            Case 491
                MainForm.Label491.Font = CFont
            Case 492
                MainForm.Label492.Font = CFont
            Case 493
                MainForm.Label493.Font = CFont
            Case 494
                MainForm.Label494.Font = CFont
            Case 495
                MainForm.Label495.Font = CFont
            Case 496
                MainForm.Label496.Font = CFont
            Case 497
                MainForm.Label497.Font = CFont
            Case 498
                MainForm.Label498.Font = CFont
            Case 499
                MainForm.Label499.Font = CFont
            ' Nothing here checks that CFont is still usable. A Font disposed before the call is
            ' stored like any other, and the label uses it the next time it measures or paints its
            ' text.
            Case 500
                ' Number 500 sets Label500. Values in the hundreds follow the same unpadded rule
                ' as smaller ones, so Label500 is the target here, not a label with a longer or
                ' zero-filled name.
                MainForm.Label500.Font = CFont
            Case 501
                MainForm.Label501.Font = CFont
            Case 502
                MainForm.Label502.Font = CFont
            Case 503
                MainForm.Label503.Font = CFont
            Case 504
                MainForm.Label504.Font = CFont
            Case 505
                MainForm.Label505.Font = CFont
            Case 506
                MainForm.Label506.Font = CFont
            Case 507
                MainForm.Label507.Font = CFont
            Case 508
                MainForm.Label508.Font = CFont
            Case 509
                MainForm.Label509.Font = CFont
            Case 510
                MainForm.Label510.Font = CFont
            Case 511
                MainForm.Label511.Font = CFont
            Case 512
                MainForm.Label512.Font = CFont
            Case 513
                MainForm.Label513.Font = CFont
            Case 514
                MainForm.Label514.Font = CFont
            Case 515
                MainForm.Label515.Font = CFont
            Case 516
                MainForm.Label516.Font = CFont
            Case 517
                MainForm.Label517.Font = CFont
            Case 518
                MainForm.Label518.Font = CFont
            Case 519
                MainForm.Label519.Font = CFont
            Case 520
                MainForm.Label520.Font = CFont
            Case 521
                MainForm.Label521.Font = CFont
            Case 522
                MainForm.Label522.Font = CFont
            Case 523
                MainForm.Label523.Font = CFont
            Case 524
                MainForm.Label524.Font = CFont
            Case 525
                MainForm.Label525.Font = CFont
            Case 526
                MainForm.Label526.Font = CFont
            Case 527
                MainForm.Label527.Font = CFont
            Case 528
                MainForm.Label528.Font = CFont
            Case 529
                MainForm.Label529.Font = CFont
            Case 530
                MainForm.Label530.Font = CFont
            Case 531
                MainForm.Label531.Font = CFont
            Case 532
                MainForm.Label532.Font = CFont
            Case 533
                MainForm.Label533.Font = CFont
            Case 534
                MainForm.Label534.Font = CFont
            Case 535
                MainForm.Label535.Font = CFont
            Case 536
                MainForm.Label536.Font = CFont
            Case 537
                MainForm.Label537.Font = CFont
            Case 538
                MainForm.Label538.Font = CFont
            Case 539
                MainForm.Label539.Font = CFont
            Case 540
                MainForm.Label540.Font = CFont
            Case 541
                MainForm.Label541.Font = CFont
            Case 542
                MainForm.Label542.Font = CFont
            Case 543
                MainForm.Label543.Font = CFont
            Case 544
                MainForm.Label544.Font = CFont
            Case 545
                MainForm.Label545.Font = CFont
            Case 546
                MainForm.Label546.Font = CFont
            Case 547
                MainForm.Label547.Font = CFont
            Case 548
                MainForm.Label548.Font = CFont
            Case 549
                MainForm.Label549.Font = CFont
            Case 550
                MainForm.Label550.Font = CFont
            Case 551
                MainForm.Label551.Font = CFont
            Case 552
                MainForm.Label552.Font = CFont
            Case 553
                MainForm.Label553.Font = CFont
            Case 554
                MainForm.Label554.Font = CFont
            Case 555
                MainForm.Label555.Font = CFont
            Case 556
                MainForm.Label556.Font = CFont
            Case 557
                MainForm.Label557.Font = CFont
            Case 558
                MainForm.Label558.Font = CFont
            Case 559
                MainForm.Label559.Font = CFont
            Case 560
                MainForm.Label560.Font = CFont
            Case 561
                MainForm.Label561.Font = CFont
            Case 562
                MainForm.Label562.Font = CFont
            Case 563
                MainForm.Label563.Font = CFont
            Case 564
                MainForm.Label564.Font = CFont
            Case 565
                MainForm.Label565.Font = CFont
            Case 566
                MainForm.Label566.Font = CFont
            Case 567
                MainForm.Label567.Font = CFont
            Case 568
                MainForm.Label568.Font = CFont
            Case 569
                MainForm.Label569.Font = CFont
            Case 570
                MainForm.Label570.Font = CFont
            Case 571
                MainForm.Label571.Font = CFont
            Case 572
                MainForm.Label572.Font = CFont
            Case 573
                MainForm.Label573.Font = CFont
            Case 574
                MainForm.Label574.Font = CFont
            Case 575
                MainForm.Label575.Font = CFont
            Case 576
                MainForm.Label576.Font = CFont
            Case 577
                MainForm.Label577.Font = CFont
            Case 578
                MainForm.Label578.Font = CFont
            Case 579
                MainForm.Label579.Font = CFont
            Case 580
                MainForm.Label580.Font = CFont
            Case 581
                MainForm.Label581.Font = CFont
            Case 582
                MainForm.Label582.Font = CFont
            Case 583
                MainForm.Label583.Font = CFont
            Case 584
                MainForm.Label584.Font = CFont
            Case 585
                MainForm.Label585.Font = CFont
            Case 586
                MainForm.Label586.Font = CFont
            Case 587
                MainForm.Label587.Font = CFont
            Case 588
                MainForm.Label588.Font = CFont
            Case 589
                MainForm.Label589.Font = CFont
            Case 590
                MainForm.Label590.Font = CFont
            Case 591
                MainForm.Label591.Font = CFont
            Case 592
                MainForm.Label592.Font = CFont
            Case 593
                MainForm.Label593.Font = CFont
            Case 594
                MainForm.Label594.Font = CFont
            Case 595
                MainForm.Label595.Font = CFont
            Case 596
                MainForm.Label596.Font = CFont
            Case 597
                MainForm.Label597.Font = CFont
            Case 598
                MainForm.Label598.Font = CFont
            Case 599
                MainForm.Label599.Font = CFont
            ' The method returns nothing. A caller that needs to know whether a label changed must
            ' check for itself that Number lies between 1 and 675 before calling.
            Case 600
                ' Setting the same Font object again on a label that already holds it leaves its
                ' appearance as it was. Repeated calls with an unchanged CFont only cost the
                ' Select and the assignment.
                MainForm.Label600.Font = CFont
            Case 601
                MainForm.Label601.Font = CFont
            Case 602
                MainForm.Label602.Font = CFont
            Case 603
                MainForm.Label603.Font = CFont
            Case 604
                MainForm.Label604.Font = CFont
            Case 605
                MainForm.Label605.Font = CFont
            Case 606
                MainForm.Label606.Font = CFont
            Case 607
                MainForm.Label607.Font = CFont
            Case 608
                MainForm.Label608.Font = CFont
            Case 609
                MainForm.Label609.Font = CFont
            Case 610
                MainForm.Label610.Font = CFont
            Case 611
                MainForm.Label611.Font = CFont
            Case 612
                MainForm.Label612.Font = CFont
            Case 613
                MainForm.Label613.Font = CFont
            Case 614
                MainForm.Label614.Font = CFont
            Case 615
                MainForm.Label615.Font = CFont
            Case 616
                MainForm.Label616.Font = CFont
            Case 617
                MainForm.Label617.Font = CFont
            Case 618
                MainForm.Label618.Font = CFont
            Case 619
                MainForm.Label619.Font = CFont
            Case 620
                MainForm.Label620.Font = CFont
            Case 621
                MainForm.Label621.Font = CFont
            Case 622
                MainForm.Label622.Font = CFont
            Case 623
                MainForm.Label623.Font = CFont
            Case 624
                MainForm.Label624.Font = CFont
            Case 625
                MainForm.Label625.Font = CFont
            Case 626
                MainForm.Label626.Font = CFont
            Case 627
                MainForm.Label627.Font = CFont
            Case 628
                MainForm.Label628.Font = CFont
            Case 629
                MainForm.Label629.Font = CFont
            Case 630
                MainForm.Label630.Font = CFont
            Case 631
                MainForm.Label631.Font = CFont
            Case 632
                MainForm.Label632.Font = CFont
            Case 633
                MainForm.Label633.Font = CFont
            Case 634
                MainForm.Label634.Font = CFont
            Case 635
                MainForm.Label635.Font = CFont
            Case 636
                MainForm.Label636.Font = CFont
            Case 637
                MainForm.Label637.Font = CFont
            Case 638
                MainForm.Label638.Font = CFont
            Case 639
                MainForm.Label639.Font = CFont
            Case 640
                MainForm.Label640.Font = CFont
            Case 641
                MainForm.Label641.Font = CFont
            Case 642
                MainForm.Label642.Font = CFont
            Case 643
                MainForm.Label643.Font = CFont
            Case 644
                MainForm.Label644.Font = CFont
            Case 645
                MainForm.Label645.Font = CFont
            Case 646
                MainForm.Label646.Font = CFont
            Case 647
                MainForm.Label647.Font = CFont
            Case 648
                MainForm.Label648.Font = CFont
            Case 649
                MainForm.Label649.Font = CFont
            Case 650
                MainForm.Label650.Font = CFont
            Case 651
                MainForm.Label651.Font = CFont
            Case 652
                MainForm.Label652.Font = CFont
            Case 653
                MainForm.Label653.Font = CFont
            Case 654
                MainForm.Label654.Font = CFont
            Case 655
                MainForm.Label655.Font = CFont
            Case 656
                MainForm.Label656.Font = CFont
            Case 657
                MainForm.Label657.Font = CFont
            Case 658
                MainForm.Label658.Font = CFont
            Case 659
                MainForm.Label659.Font = CFont
            Case 660
                MainForm.Label660.Font = CFont
            Case 661
                MainForm.Label661.Font = CFont
            Case 662
                MainForm.Label662.Font = CFont
            Case 663
                MainForm.Label663.Font = CFont
            Case 664
                MainForm.Label664.Font = CFont
            Case 665
                MainForm.Label665.Font = CFont
            Case 666
                MainForm.Label666.Font = CFont
            Case 667
                MainForm.Label667.Font = CFont
            Case 668
                MainForm.Label668.Font = CFont
            Case 669
                MainForm.Label669.Font = CFont
            Case 670
                MainForm.Label670.Font = CFont
            Case 671
                MainForm.Label671.Font = CFont
            Case 672
                MainForm.Label672.Font = CFont
            Case 673
                MainForm.Label673.Font = CFont
            ' The branches near the top of the range work exactly like those near the bottom.
            ' Number 674 reaches this branch and sets Label674.
            Case 674
                ' Label674 is the second-last cell. Together with the Case below, it marks the top
                ' of the range covered by the Select.
                MainForm.Label674.Font = CFont
            ' Last cell. Number 676 or above falls through the Select, so no label changes.
            Case 675
                ' This is the highest suffix that FontCell reaches. A Label676 added to the form
                ' would also need its own Case after this one before any call could change its
                ' font.
                MainForm.Label675.Font = CFont
        End Select
    End Sub
#End Region


End Module
