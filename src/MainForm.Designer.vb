<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.Label335 = New System.Windows.Forms.Label()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label343 = New System.Windows.Forms.Label()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.Label348 = New System.Windows.Forms.Label()
        Me.Label349 = New System.Windows.Forms.Label()
        Me.Label350 = New System.Windows.Forms.Label()
        Me.Label351 = New System.Windows.Forms.Label()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.Label353 = New System.Windows.Forms.Label()
        Me.Label354 = New System.Windows.Forms.Label()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.Label356 = New System.Windows.Forms.Label()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.Label358 = New System.Windows.Forms.Label()
        Me.Label359 = New System.Windows.Forms.Label()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.Label364 = New System.Windows.Forms.Label()
        Me.Label365 = New System.Windows.Forms.Label()
        Me.Label366 = New System.Windows.Forms.Label()
        Me.Label367 = New System.Windows.Forms.Label()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.Label369 = New System.Windows.Forms.Label()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label373 = New System.Windows.Forms.Label()
        Me.Label374 = New System.Windows.Forms.Label()
        Me.Label375 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label377 = New System.Windows.Forms.Label()
        Me.Label378 = New System.Windows.Forms.Label()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.Label380 = New System.Windows.Forms.Label()
        Me.Label381 = New System.Windows.Forms.Label()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.Label383 = New System.Windows.Forms.Label()
        Me.Label384 = New System.Windows.Forms.Label()
        Me.Label385 = New System.Windows.Forms.Label()
        Me.Label386 = New System.Windows.Forms.Label()
        Me.Label387 = New System.Windows.Forms.Label()
        Me.Label388 = New System.Windows.Forms.Label()
        Me.Label389 = New System.Windows.Forms.Label()
        Me.Label390 = New System.Windows.Forms.Label()
        Me.Label391 = New System.Windows.Forms.Label()
        Me.Label392 = New System.Windows.Forms.Label()
        Me.Label393 = New System.Windows.Forms.Label()
        Me.Label394 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.Label396 = New System.Windows.Forms.Label()
        Me.Label397 = New System.Windows.Forms.Label()
        Me.Label398 = New System.Windows.Forms.Label()
        Me.Label399 = New System.Windows.Forms.Label()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.Label401 = New System.Windows.Forms.Label()
        Me.Label402 = New System.Windows.Forms.Label()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.Label404 = New System.Windows.Forms.Label()
        Me.Label405 = New System.Windows.Forms.Label()
        Me.Label406 = New System.Windows.Forms.Label()
        Me.Label407 = New System.Windows.Forms.Label()
        Me.Label408 = New System.Windows.Forms.Label()
        Me.Label409 = New System.Windows.Forms.Label()
        Me.Label410 = New System.Windows.Forms.Label()
        Me.Label411 = New System.Windows.Forms.Label()
        Me.Label412 = New System.Windows.Forms.Label()
        Me.Label413 = New System.Windows.Forms.Label()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.Label415 = New System.Windows.Forms.Label()
        Me.Label416 = New System.Windows.Forms.Label()
        Me.Label417 = New System.Windows.Forms.Label()
        Me.Label418 = New System.Windows.Forms.Label()
        Me.Label419 = New System.Windows.Forms.Label()
        Me.Label420 = New System.Windows.Forms.Label()
        Me.Label421 = New System.Windows.Forms.Label()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.Label423 = New System.Windows.Forms.Label()
        Me.Label424 = New System.Windows.Forms.Label()
        Me.Label425 = New System.Windows.Forms.Label()
        Me.Label426 = New System.Windows.Forms.Label()
        Me.Label427 = New System.Windows.Forms.Label()
        Me.Label428 = New System.Windows.Forms.Label()
        Me.Label429 = New System.Windows.Forms.Label()
        Me.Label430 = New System.Windows.Forms.Label()
        Me.Label431 = New System.Windows.Forms.Label()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.Label433 = New System.Windows.Forms.Label()
        Me.Label434 = New System.Windows.Forms.Label()
        Me.Label435 = New System.Windows.Forms.Label()
        Me.Label436 = New System.Windows.Forms.Label()
        Me.Label437 = New System.Windows.Forms.Label()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.Label439 = New System.Windows.Forms.Label()
        Me.Label440 = New System.Windows.Forms.Label()
        Me.Label441 = New System.Windows.Forms.Label()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.Label444 = New System.Windows.Forms.Label()
        Me.Label445 = New System.Windows.Forms.Label()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.Label447 = New System.Windows.Forms.Label()
        Me.Label448 = New System.Windows.Forms.Label()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Label453 = New System.Windows.Forms.Label()
        Me.Label454 = New System.Windows.Forms.Label()
        Me.Label455 = New System.Windows.Forms.Label()
        Me.Label456 = New System.Windows.Forms.Label()
        Me.Label457 = New System.Windows.Forms.Label()
        Me.Label458 = New System.Windows.Forms.Label()
        Me.Label459 = New System.Windows.Forms.Label()
        Me.Label460 = New System.Windows.Forms.Label()
        Me.Label461 = New System.Windows.Forms.Label()
        Me.Label462 = New System.Windows.Forms.Label()
        Me.Label463 = New System.Windows.Forms.Label()
        Me.Label464 = New System.Windows.Forms.Label()
        Me.Label465 = New System.Windows.Forms.Label()
        Me.Label466 = New System.Windows.Forms.Label()
        Me.Label467 = New System.Windows.Forms.Label()
        Me.Label468 = New System.Windows.Forms.Label()
        Me.Label469 = New System.Windows.Forms.Label()
        Me.Label470 = New System.Windows.Forms.Label()
        Me.Label471 = New System.Windows.Forms.Label()
        Me.Label472 = New System.Windows.Forms.Label()
        Me.Label473 = New System.Windows.Forms.Label()
        Me.Label474 = New System.Windows.Forms.Label()
        Me.Label475 = New System.Windows.Forms.Label()
        Me.Label476 = New System.Windows.Forms.Label()
        Me.Label477 = New System.Windows.Forms.Label()
        Me.Label478 = New System.Windows.Forms.Label()
        Me.Label479 = New System.Windows.Forms.Label()
        Me.Label480 = New System.Windows.Forms.Label()
        Me.Label481 = New System.Windows.Forms.Label()
        Me.Label482 = New System.Windows.Forms.Label()
        Me.Label483 = New System.Windows.Forms.Label()
        Me.Label484 = New System.Windows.Forms.Label()
        Me.Label485 = New System.Windows.Forms.Label()
        Me.Label486 = New System.Windows.Forms.Label()
        Me.Label487 = New System.Windows.Forms.Label()
        Me.Label488 = New System.Windows.Forms.Label()
        Me.Label489 = New System.Windows.Forms.Label()
        Me.Label490 = New System.Windows.Forms.Label()
        Me.Label491 = New System.Windows.Forms.Label()
        Me.Label492 = New System.Windows.Forms.Label()
        Me.Label493 = New System.Windows.Forms.Label()
        Me.Label494 = New System.Windows.Forms.Label()
        Me.Label495 = New System.Windows.Forms.Label()
        Me.Label496 = New System.Windows.Forms.Label()
        Me.Label497 = New System.Windows.Forms.Label()
        Me.Label498 = New System.Windows.Forms.Label()
        Me.Label499 = New System.Windows.Forms.Label()
        Me.Label500 = New System.Windows.Forms.Label()
        Me.Label501 = New System.Windows.Forms.Label()
        Me.Label502 = New System.Windows.Forms.Label()
        Me.Label503 = New System.Windows.Forms.Label()
        Me.Label504 = New System.Windows.Forms.Label()
        Me.Label505 = New System.Windows.Forms.Label()
        Me.Label506 = New System.Windows.Forms.Label()
        Me.Label507 = New System.Windows.Forms.Label()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label512 = New System.Windows.Forms.Label()
        Me.Label513 = New System.Windows.Forms.Label()
        Me.Label514 = New System.Windows.Forms.Label()
        Me.Label515 = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.Label519 = New System.Windows.Forms.Label()
        Me.Label520 = New System.Windows.Forms.Label()
        Me.Label521 = New System.Windows.Forms.Label()
        Me.Label522 = New System.Windows.Forms.Label()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.Label524 = New System.Windows.Forms.Label()
        Me.Label525 = New System.Windows.Forms.Label()
        Me.Label526 = New System.Windows.Forms.Label()
        Me.Label527 = New System.Windows.Forms.Label()
        Me.Label528 = New System.Windows.Forms.Label()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.Label530 = New System.Windows.Forms.Label()
        Me.Label531 = New System.Windows.Forms.Label()
        Me.Label532 = New System.Windows.Forms.Label()
        Me.Label533 = New System.Windows.Forms.Label()
        Me.Label534 = New System.Windows.Forms.Label()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.Label536 = New System.Windows.Forms.Label()
        Me.Label537 = New System.Windows.Forms.Label()
        Me.Label538 = New System.Windows.Forms.Label()
        Me.Label539 = New System.Windows.Forms.Label()
        Me.Label540 = New System.Windows.Forms.Label()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Label542 = New System.Windows.Forms.Label()
        Me.Label543 = New System.Windows.Forms.Label()
        Me.Label544 = New System.Windows.Forms.Label()
        Me.Label545 = New System.Windows.Forms.Label()
        Me.Label546 = New System.Windows.Forms.Label()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.Label548 = New System.Windows.Forms.Label()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.Label550 = New System.Windows.Forms.Label()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.Label552 = New System.Windows.Forms.Label()
        Me.Label553 = New System.Windows.Forms.Label()
        Me.Label554 = New System.Windows.Forms.Label()
        Me.Label555 = New System.Windows.Forms.Label()
        Me.Label556 = New System.Windows.Forms.Label()
        Me.Label557 = New System.Windows.Forms.Label()
        Me.Label558 = New System.Windows.Forms.Label()
        Me.Label559 = New System.Windows.Forms.Label()
        Me.Label560 = New System.Windows.Forms.Label()
        Me.Label561 = New System.Windows.Forms.Label()
        Me.Label562 = New System.Windows.Forms.Label()
        Me.Label563 = New System.Windows.Forms.Label()
        Me.Label564 = New System.Windows.Forms.Label()
        Me.Label565 = New System.Windows.Forms.Label()
        Me.Label566 = New System.Windows.Forms.Label()
        Me.Label567 = New System.Windows.Forms.Label()
        Me.Label568 = New System.Windows.Forms.Label()
        Me.Label569 = New System.Windows.Forms.Label()
        Me.Label570 = New System.Windows.Forms.Label()
        Me.Label571 = New System.Windows.Forms.Label()
        Me.Label572 = New System.Windows.Forms.Label()
        Me.Label573 = New System.Windows.Forms.Label()
        Me.Label574 = New System.Windows.Forms.Label()
        Me.Label575 = New System.Windows.Forms.Label()
        Me.Label576 = New System.Windows.Forms.Label()
        Me.Label577 = New System.Windows.Forms.Label()
        Me.Label578 = New System.Windows.Forms.Label()
        Me.Label579 = New System.Windows.Forms.Label()
        Me.Label580 = New System.Windows.Forms.Label()
        Me.Label581 = New System.Windows.Forms.Label()
        Me.Label582 = New System.Windows.Forms.Label()
        Me.Label583 = New System.Windows.Forms.Label()
        Me.Label584 = New System.Windows.Forms.Label()
        Me.Label585 = New System.Windows.Forms.Label()
        Me.Label586 = New System.Windows.Forms.Label()
        Me.Label587 = New System.Windows.Forms.Label()
        Me.Label588 = New System.Windows.Forms.Label()
        Me.Label589 = New System.Windows.Forms.Label()
        Me.Label590 = New System.Windows.Forms.Label()
        Me.Label591 = New System.Windows.Forms.Label()
        Me.Label592 = New System.Windows.Forms.Label()
        Me.Label593 = New System.Windows.Forms.Label()
        Me.Label594 = New System.Windows.Forms.Label()
        Me.Label595 = New System.Windows.Forms.Label()
        Me.Label596 = New System.Windows.Forms.Label()
        Me.Label597 = New System.Windows.Forms.Label()
        Me.Label598 = New System.Windows.Forms.Label()
        Me.Label599 = New System.Windows.Forms.Label()
        Me.Label600 = New System.Windows.Forms.Label()
        Me.Label601 = New System.Windows.Forms.Label()
        Me.Label602 = New System.Windows.Forms.Label()
        Me.Label603 = New System.Windows.Forms.Label()
        Me.Label604 = New System.Windows.Forms.Label()
        Me.Label605 = New System.Windows.Forms.Label()
        Me.Label606 = New System.Windows.Forms.Label()
        Me.Label607 = New System.Windows.Forms.Label()
        Me.Label608 = New System.Windows.Forms.Label()
        Me.Label609 = New System.Windows.Forms.Label()
        Me.Label610 = New System.Windows.Forms.Label()
        Me.Label611 = New System.Windows.Forms.Label()
        Me.Label612 = New System.Windows.Forms.Label()
        Me.Label613 = New System.Windows.Forms.Label()
        Me.Label614 = New System.Windows.Forms.Label()
        Me.Label615 = New System.Windows.Forms.Label()
        Me.Label616 = New System.Windows.Forms.Label()
        Me.Label617 = New System.Windows.Forms.Label()
        Me.Label618 = New System.Windows.Forms.Label()
        Me.Label619 = New System.Windows.Forms.Label()
        Me.Label620 = New System.Windows.Forms.Label()
        Me.Label621 = New System.Windows.Forms.Label()
        Me.Label622 = New System.Windows.Forms.Label()
        Me.Label623 = New System.Windows.Forms.Label()
        Me.Label624 = New System.Windows.Forms.Label()
        Me.Label625 = New System.Windows.Forms.Label()
        Me.Label626 = New System.Windows.Forms.Label()
        Me.Label627 = New System.Windows.Forms.Label()
        Me.Label628 = New System.Windows.Forms.Label()
        Me.Label629 = New System.Windows.Forms.Label()
        Me.Label630 = New System.Windows.Forms.Label()
        Me.Label631 = New System.Windows.Forms.Label()
        Me.Label632 = New System.Windows.Forms.Label()
        Me.Label633 = New System.Windows.Forms.Label()
        Me.Label634 = New System.Windows.Forms.Label()
        Me.Label635 = New System.Windows.Forms.Label()
        Me.Label636 = New System.Windows.Forms.Label()
        Me.Label637 = New System.Windows.Forms.Label()
        Me.Label638 = New System.Windows.Forms.Label()
        Me.Label639 = New System.Windows.Forms.Label()
        Me.Label640 = New System.Windows.Forms.Label()
        Me.Label641 = New System.Windows.Forms.Label()
        Me.Label642 = New System.Windows.Forms.Label()
        Me.Label643 = New System.Windows.Forms.Label()
        Me.Label644 = New System.Windows.Forms.Label()
        Me.Label645 = New System.Windows.Forms.Label()
        Me.Label646 = New System.Windows.Forms.Label()
        Me.Label647 = New System.Windows.Forms.Label()
        Me.Label648 = New System.Windows.Forms.Label()
        Me.Label649 = New System.Windows.Forms.Label()
        Me.Label650 = New System.Windows.Forms.Label()
        Me.Label651 = New System.Windows.Forms.Label()
        Me.Label652 = New System.Windows.Forms.Label()
        Me.Label653 = New System.Windows.Forms.Label()
        Me.Label654 = New System.Windows.Forms.Label()
        Me.Label655 = New System.Windows.Forms.Label()
        Me.Label656 = New System.Windows.Forms.Label()
        Me.Label657 = New System.Windows.Forms.Label()
        Me.Label658 = New System.Windows.Forms.Label()
        Me.Label659 = New System.Windows.Forms.Label()
        Me.Label660 = New System.Windows.Forms.Label()
        Me.Label661 = New System.Windows.Forms.Label()
        Me.Label662 = New System.Windows.Forms.Label()
        Me.Label663 = New System.Windows.Forms.Label()
        Me.Label664 = New System.Windows.Forms.Label()
        Me.Label665 = New System.Windows.Forms.Label()
        Me.Label666 = New System.Windows.Forms.Label()
        Me.Label667 = New System.Windows.Forms.Label()
        Me.Label668 = New System.Windows.Forms.Label()
        Me.Label669 = New System.Windows.Forms.Label()
        Me.Label670 = New System.Windows.Forms.Label()
        Me.Label671 = New System.Windows.Forms.Label()
        Me.Label672 = New System.Windows.Forms.Label()
        Me.Label673 = New System.Windows.Forms.Label()
        Me.Label674 = New System.Windows.Forms.Label()
        Me.Label675 = New System.Windows.Forms.Label()
        Me.Label676 = New System.Windows.Forms.Label()
        Me.Label677 = New System.Windows.Forms.Label()
        Me.Label678 = New System.Windows.Forms.Label()
        Me.Label680 = New System.Windows.Forms.Label()
        Me.Label681 = New System.Windows.Forms.Label()
        Me.Label683 = New System.Windows.Forms.Label()
        Me.Label684 = New System.Windows.Forms.Label()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.Label686 = New System.Windows.Forms.Label()
        Me.Label687 = New System.Windows.Forms.Label()
        Me.Label688 = New System.Windows.Forms.Label()
        Me.Label689 = New System.Windows.Forms.Label()
        Me.Label690 = New System.Windows.Forms.Label()
        Me.Label691 = New System.Windows.Forms.Label()
        Me.Label692 = New System.Windows.Forms.Label()
        Me.Label693 = New System.Windows.Forms.Label()
        Me.Label694 = New System.Windows.Forms.Label()
        Me.Label695 = New System.Windows.Forms.Label()
        Me.Label696 = New System.Windows.Forms.Label()
        Me.Label697 = New System.Windows.Forms.Label()
        Me.Label698 = New System.Windows.Forms.Label()
        Me.Label699 = New System.Windows.Forms.Label()
        Me.Label700 = New System.Windows.Forms.Label()
        Me.Label701 = New System.Windows.Forms.Label()
        Me.Label702 = New System.Windows.Forms.Label()
        Me.Label703 = New System.Windows.Forms.Label()
        Me.Label704 = New System.Windows.Forms.Label()
        Me.Label705 = New System.Windows.Forms.Label()
        Me.Label706 = New System.Windows.Forms.Label()
        Me.Label707 = New System.Windows.Forms.Label()
        Me.Label708 = New System.Windows.Forms.Label()
        Me.Label709 = New System.Windows.Forms.Label()
        Me.Label710 = New System.Windows.Forms.Label()
        Me.Label711 = New System.Windows.Forms.Label()
        Me.Label712 = New System.Windows.Forms.Label()
        Me.Label713 = New System.Windows.Forms.Label()
        Me.Label714 = New System.Windows.Forms.Label()
        Me.Label715 = New System.Windows.Forms.Label()
        Me.Label716 = New System.Windows.Forms.Label()
        Me.Label717 = New System.Windows.Forms.Label()
        Me.Label718 = New System.Windows.Forms.Label()
        Me.Label719 = New System.Windows.Forms.Label()
        Me.Label720 = New System.Windows.Forms.Label()
        Me.Label721 = New System.Windows.Forms.Label()
        Me.Label722 = New System.Windows.Forms.Label()
        Me.Label723 = New System.Windows.Forms.Label()
        Me.Label724 = New System.Windows.Forms.Label()
        Me.Label725 = New System.Windows.Forms.Label()
        Me.Label726 = New System.Windows.Forms.Label()
        Me.Label727 = New System.Windows.Forms.Label()
        Me.Label728 = New System.Windows.Forms.Label()
        Me.Label729 = New System.Windows.Forms.Label()
        Me.Label730 = New System.Windows.Forms.Label()
        Me.Label731 = New System.Windows.Forms.Label()
        Me.Label732 = New System.Windows.Forms.Label()
        Me.Zoom = New System.Windows.Forms.TrackBar()
        Me.AirButton = New System.Windows.Forms.Button()
        Me.WaterButton = New System.Windows.Forms.Button()
        Me.EarthButton = New System.Windows.Forms.Button()
        Me.FireButton = New System.Windows.Forms.Button()
        Me.SpiritButton = New System.Windows.Forms.Button()
        Me.GoldenDawnButton = New System.Windows.Forms.Button()
        Me.EnochianCheckBox = New System.Windows.Forms.CheckBox()
        Me.TitleOutput = New System.Windows.Forms.Label()
        Me.UserOutput = New System.Windows.Forms.TextBox()
        Me.LocationBox = New System.Windows.Forms.TextBox()
        Me.LatitudeLabel = New System.Windows.Forms.Label()
        Me.LongitudeLabel = New System.Windows.Forms.Label()
        Me.MapBox = New System.Windows.Forms.PictureBox()
        Me.AethyrBar = New System.Windows.Forms.TrackBar()
        Me.KeyBar = New System.Windows.Forms.TrackBar()
        Me.AethyrButton = New System.Windows.Forms.Button()
        Me.ClaveButton = New System.Windows.Forms.Button()
        Me.PlanetBox = New System.Windows.Forms.ComboBox()
        Me.PlanetLabel = New System.Windows.Forms.Label()
        Me.PHour1 = New System.Windows.Forms.Label()
        Me.SunriseLabel = New System.Windows.Forms.Label()
        Me.SunsetLabel = New System.Windows.Forms.Label()
        Me.PlanetBar = New System.Windows.Forms.TrackBar()
        Me.WeekdayBar = New System.Windows.Forms.TrackBar()
        Me.DayLightCheckBox = New System.Windows.Forms.CheckBox()
        Me.TwentyFourHourCheckBox = New System.Windows.Forms.CheckBox()
        Me.GematriaTableBox = New System.Windows.Forms.ComboBox()
        Me.GematriaBox = New System.Windows.Forms.TextBox()
        Me.GematriaOutput = New System.Windows.Forms.Label()
        Me.AnimationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        CType(Me.Zoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AethyrBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeyBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanetBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeekdayBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(492, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(472, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(452, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(432, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(412, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(392, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(372, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(352, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 18)
        Me.Label8.TabIndex = 7
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(332, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 18)
        Me.Label9.TabIndex = 8
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(312, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 18)
        Me.Label10.TabIndex = 9
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(292, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 18)
        Me.Label11.TabIndex = 10
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(272, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 18)
        Me.Label12.TabIndex = 11
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(252, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 18)
        Me.Label13.TabIndex = 12
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(232, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 18)
        Me.Label14.TabIndex = 13
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(212, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 18)
        Me.Label15.TabIndex = 14
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(192, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 18)
        Me.Label16.TabIndex = 15
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(172, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 18)
        Me.Label17.TabIndex = 16
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(152, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 18)
        Me.Label18.TabIndex = 17
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(132, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(112, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 18)
        Me.Label20.TabIndex = 19
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(92, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 18)
        Me.Label21.TabIndex = 20
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(72, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 18)
        Me.Label22.TabIndex = 21
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(52, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 18)
        Me.Label23.TabIndex = 22
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(32, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 18)
        Me.Label24.TabIndex = 23
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(12, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 18)
        Me.Label25.TabIndex = 24
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(492, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 18)
        Me.Label26.TabIndex = 25
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(472, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 18)
        Me.Label27.TabIndex = 26
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(452, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 18)
        Me.Label28.TabIndex = 27
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(432, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 18)
        Me.Label29.TabIndex = 28
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(412, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(18, 18)
        Me.Label30.TabIndex = 29
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(392, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 18)
        Me.Label31.TabIndex = 30
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(372, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(18, 18)
        Me.Label32.TabIndex = 31
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(352, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 18)
        Me.Label33.TabIndex = 32
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(332, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(18, 18)
        Me.Label34.TabIndex = 33
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(312, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(18, 18)
        Me.Label35.TabIndex = 34
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(292, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(18, 18)
        Me.Label36.TabIndex = 35
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(272, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(18, 18)
        Me.Label37.TabIndex = 36
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(252, 32)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(18, 18)
        Me.Label38.TabIndex = 37
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(232, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 18)
        Me.Label39.TabIndex = 38
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(212, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(18, 18)
        Me.Label40.TabIndex = 39
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(192, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 18)
        Me.Label41.TabIndex = 40
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(172, 32)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(18, 18)
        Me.Label42.TabIndex = 41
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(152, 32)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(18, 18)
        Me.Label43.TabIndex = 42
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(132, 32)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 18)
        Me.Label44.TabIndex = 43
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(112, 32)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(18, 18)
        Me.Label45.TabIndex = 44
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(92, 32)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 18)
        Me.Label46.TabIndex = 45
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(72, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(18, 18)
        Me.Label47.TabIndex = 46
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(52, 32)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(18, 18)
        Me.Label48.TabIndex = 47
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(32, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(18, 18)
        Me.Label49.TabIndex = 48
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(12, 32)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(18, 18)
        Me.Label50.TabIndex = 49
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(492, 52)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(18, 18)
        Me.Label51.TabIndex = 50
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(472, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(18, 18)
        Me.Label52.TabIndex = 51
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(452, 52)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(18, 18)
        Me.Label53.TabIndex = 52
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(432, 52)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(18, 18)
        Me.Label54.TabIndex = 53
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(412, 52)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(18, 18)
        Me.Label55.TabIndex = 54
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(392, 52)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(18, 18)
        Me.Label56.TabIndex = 55
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(372, 52)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(18, 18)
        Me.Label57.TabIndex = 56
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(352, 52)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(18, 18)
        Me.Label58.TabIndex = 57
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(332, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(18, 18)
        Me.Label59.TabIndex = 58
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(312, 52)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(18, 18)
        Me.Label60.TabIndex = 59
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(292, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 18)
        Me.Label61.TabIndex = 60
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(272, 52)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(18, 18)
        Me.Label62.TabIndex = 61
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(252, 52)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(18, 18)
        Me.Label63.TabIndex = 62
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(232, 52)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(18, 18)
        Me.Label64.TabIndex = 63
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(212, 52)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(18, 18)
        Me.Label65.TabIndex = 64
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(192, 52)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(18, 18)
        Me.Label66.TabIndex = 65
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(172, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(18, 18)
        Me.Label67.TabIndex = 66
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(152, 52)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(18, 18)
        Me.Label68.TabIndex = 67
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(132, 52)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(18, 18)
        Me.Label69.TabIndex = 68
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(112, 52)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(18, 18)
        Me.Label70.TabIndex = 69
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(92, 52)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(18, 18)
        Me.Label71.TabIndex = 70
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(72, 52)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(18, 18)
        Me.Label72.TabIndex = 71
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(52, 52)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(18, 18)
        Me.Label73.TabIndex = 72
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(32, 52)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(18, 18)
        Me.Label74.TabIndex = 73
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(12, 52)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(18, 18)
        Me.Label75.TabIndex = 74
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(492, 72)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(18, 18)
        Me.Label76.TabIndex = 75
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(472, 72)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(18, 18)
        Me.Label77.TabIndex = 76
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(452, 72)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(18, 18)
        Me.Label78.TabIndex = 77
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(432, 72)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(18, 18)
        Me.Label79.TabIndex = 78
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(412, 72)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(18, 18)
        Me.Label80.TabIndex = 79
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(392, 72)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(18, 18)
        Me.Label81.TabIndex = 80
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(372, 72)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(18, 18)
        Me.Label82.TabIndex = 81
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(352, 72)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(18, 18)
        Me.Label83.TabIndex = 82
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(332, 72)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(18, 18)
        Me.Label84.TabIndex = 83
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(312, 72)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(18, 18)
        Me.Label85.TabIndex = 84
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(292, 72)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(18, 18)
        Me.Label86.TabIndex = 85
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(272, 72)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(18, 18)
        Me.Label87.TabIndex = 86
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(252, 72)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(18, 18)
        Me.Label88.TabIndex = 87
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(232, 72)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(18, 18)
        Me.Label89.TabIndex = 88
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(212, 72)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(18, 18)
        Me.Label90.TabIndex = 89
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(192, 72)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(18, 18)
        Me.Label91.TabIndex = 90
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(172, 72)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(18, 18)
        Me.Label92.TabIndex = 91
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(152, 72)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(18, 18)
        Me.Label93.TabIndex = 92
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(132, 72)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(18, 18)
        Me.Label94.TabIndex = 93
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(112, 72)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 18)
        Me.Label95.TabIndex = 94
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(92, 72)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(18, 18)
        Me.Label96.TabIndex = 95
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(72, 72)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(18, 18)
        Me.Label97.TabIndex = 96
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(52, 72)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(18, 18)
        Me.Label98.TabIndex = 97
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(32, 72)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(18, 18)
        Me.Label99.TabIndex = 98
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(12, 72)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(18, 18)
        Me.Label100.TabIndex = 99
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(492, 92)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(18, 18)
        Me.Label101.TabIndex = 100
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(472, 92)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(18, 18)
        Me.Label102.TabIndex = 101
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(452, 92)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(18, 18)
        Me.Label103.TabIndex = 102
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(432, 92)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(18, 18)
        Me.Label104.TabIndex = 103
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(412, 92)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 18)
        Me.Label105.TabIndex = 104
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(392, 92)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(18, 18)
        Me.Label106.TabIndex = 105
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(372, 92)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(18, 18)
        Me.Label107.TabIndex = 106
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(352, 92)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(18, 18)
        Me.Label108.TabIndex = 107
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(332, 92)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(18, 18)
        Me.Label109.TabIndex = 108
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(312, 92)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(18, 18)
        Me.Label110.TabIndex = 109
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(292, 92)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(18, 18)
        Me.Label111.TabIndex = 110
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(272, 92)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(18, 18)
        Me.Label112.TabIndex = 111
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(252, 92)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(18, 18)
        Me.Label113.TabIndex = 112
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(232, 92)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(18, 18)
        Me.Label114.TabIndex = 113
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(212, 92)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(18, 18)
        Me.Label115.TabIndex = 114
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(192, 92)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(18, 18)
        Me.Label116.TabIndex = 115
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(172, 92)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(18, 18)
        Me.Label117.TabIndex = 116
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(152, 92)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(18, 18)
        Me.Label118.TabIndex = 117
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(132, 92)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(18, 18)
        Me.Label119.TabIndex = 118
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(112, 92)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(18, 18)
        Me.Label120.TabIndex = 119
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(92, 92)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(18, 18)
        Me.Label121.TabIndex = 120
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(72, 92)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(18, 18)
        Me.Label122.TabIndex = 121
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(52, 92)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(18, 18)
        Me.Label123.TabIndex = 122
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(32, 92)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(18, 18)
        Me.Label124.TabIndex = 123
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(12, 92)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(18, 18)
        Me.Label125.TabIndex = 124
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(492, 112)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(18, 18)
        Me.Label126.TabIndex = 125
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(472, 112)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(18, 18)
        Me.Label127.TabIndex = 126
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(452, 112)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(18, 18)
        Me.Label128.TabIndex = 127
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(432, 112)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(18, 18)
        Me.Label129.TabIndex = 128
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(412, 112)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(18, 18)
        Me.Label130.TabIndex = 129
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(392, 112)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(18, 18)
        Me.Label131.TabIndex = 130
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(372, 112)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(18, 18)
        Me.Label132.TabIndex = 131
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(352, 112)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(18, 18)
        Me.Label133.TabIndex = 132
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(332, 112)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(18, 18)
        Me.Label134.TabIndex = 133
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(312, 112)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(18, 18)
        Me.Label135.TabIndex = 134
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(292, 112)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(18, 18)
        Me.Label136.TabIndex = 135
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(272, 112)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(18, 18)
        Me.Label137.TabIndex = 136
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(252, 112)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(18, 18)
        Me.Label138.TabIndex = 137
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(232, 112)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(18, 18)
        Me.Label139.TabIndex = 138
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(212, 112)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(18, 18)
        Me.Label140.TabIndex = 139
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(192, 112)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(18, 18)
        Me.Label141.TabIndex = 140
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(172, 112)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(18, 18)
        Me.Label142.TabIndex = 141
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(152, 112)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(18, 18)
        Me.Label143.TabIndex = 142
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(132, 112)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(18, 18)
        Me.Label144.TabIndex = 143
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(112, 112)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(18, 18)
        Me.Label145.TabIndex = 144
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(92, 112)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(18, 18)
        Me.Label146.TabIndex = 145
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(72, 112)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(18, 18)
        Me.Label147.TabIndex = 146
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(52, 112)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(18, 18)
        Me.Label148.TabIndex = 147
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(32, 112)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(18, 18)
        Me.Label149.TabIndex = 148
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(12, 112)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(18, 18)
        Me.Label150.TabIndex = 149
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(492, 132)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(18, 18)
        Me.Label151.TabIndex = 150
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(472, 132)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(18, 18)
        Me.Label152.TabIndex = 151
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(452, 132)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(18, 18)
        Me.Label153.TabIndex = 152
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(432, 132)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(18, 18)
        Me.Label154.TabIndex = 153
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(412, 132)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(18, 18)
        Me.Label155.TabIndex = 154
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(392, 132)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(18, 18)
        Me.Label156.TabIndex = 155
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(372, 132)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(18, 18)
        Me.Label157.TabIndex = 156
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(352, 132)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(18, 18)
        Me.Label158.TabIndex = 157
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(332, 132)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(18, 18)
        Me.Label159.TabIndex = 158
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(312, 132)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(18, 18)
        Me.Label160.TabIndex = 159
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(292, 132)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(18, 18)
        Me.Label161.TabIndex = 160
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(272, 132)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(18, 18)
        Me.Label162.TabIndex = 161
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(252, 132)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(18, 18)
        Me.Label163.TabIndex = 162
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(232, 132)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(18, 18)
        Me.Label164.TabIndex = 163
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(212, 132)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(18, 18)
        Me.Label165.TabIndex = 164
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Me.Label166.Location = New System.Drawing.Point(192, 132)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(18, 18)
        Me.Label166.TabIndex = 165
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(172, 132)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(18, 18)
        Me.Label167.TabIndex = 166
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(152, 132)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(18, 18)
        Me.Label168.TabIndex = 167
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(132, 132)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(18, 18)
        Me.Label169.TabIndex = 168
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(112, 132)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(18, 18)
        Me.Label170.TabIndex = 169
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(92, 132)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(18, 18)
        Me.Label171.TabIndex = 170
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(72, 132)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(18, 18)
        Me.Label172.TabIndex = 171
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.Location = New System.Drawing.Point(52, 132)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(18, 18)
        Me.Label173.TabIndex = 172
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.Location = New System.Drawing.Point(32, 132)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(18, 18)
        Me.Label174.TabIndex = 173
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.Location = New System.Drawing.Point(12, 132)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(18, 18)
        Me.Label175.TabIndex = 174
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(492, 152)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(18, 18)
        Me.Label176.TabIndex = 175
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.Location = New System.Drawing.Point(472, 152)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(18, 18)
        Me.Label177.TabIndex = 176
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(452, 152)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(18, 18)
        Me.Label178.TabIndex = 177
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(432, 152)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(18, 18)
        Me.Label179.TabIndex = 178
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(412, 152)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(18, 18)
        Me.Label180.TabIndex = 179
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(392, 152)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(18, 18)
        Me.Label181.TabIndex = 180
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(372, 152)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(18, 18)
        Me.Label182.TabIndex = 181
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(352, 152)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(18, 18)
        Me.Label183.TabIndex = 182
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(332, 152)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(18, 18)
        Me.Label184.TabIndex = 183
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(312, 152)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(18, 18)
        Me.Label185.TabIndex = 184
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(292, 152)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(18, 18)
        Me.Label186.TabIndex = 185
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(272, 152)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(18, 18)
        Me.Label187.TabIndex = 186
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(252, 152)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(18, 18)
        Me.Label188.TabIndex = 187
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(232, 152)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(18, 18)
        Me.Label189.TabIndex = 188
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(212, 152)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(18, 18)
        Me.Label190.TabIndex = 189
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(192, 152)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(18, 18)
        Me.Label191.TabIndex = 190
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(172, 152)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(18, 18)
        Me.Label192.TabIndex = 191
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(152, 152)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(18, 18)
        Me.Label193.TabIndex = 192
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.Location = New System.Drawing.Point(132, 152)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(18, 18)
        Me.Label194.TabIndex = 193
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(112, 152)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(18, 18)
        Me.Label195.TabIndex = 194
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(92, 152)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(18, 18)
        Me.Label196.TabIndex = 195
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(72, 152)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(18, 18)
        Me.Label197.TabIndex = 196
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(52, 152)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(18, 18)
        Me.Label198.TabIndex = 197
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(32, 152)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(18, 18)
        Me.Label199.TabIndex = 198
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(12, 152)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(18, 18)
        Me.Label200.TabIndex = 199
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(492, 172)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(18, 18)
        Me.Label201.TabIndex = 200
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(472, 172)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(18, 18)
        Me.Label202.TabIndex = 201
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(452, 172)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(18, 18)
        Me.Label203.TabIndex = 202
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.Location = New System.Drawing.Point(432, 172)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(18, 18)
        Me.Label204.TabIndex = 203
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.Location = New System.Drawing.Point(412, 172)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(18, 18)
        Me.Label205.TabIndex = 204
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.Location = New System.Drawing.Point(392, 172)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(18, 18)
        Me.Label206.TabIndex = 205
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.Location = New System.Drawing.Point(372, 172)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(18, 18)
        Me.Label207.TabIndex = 206
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(352, 172)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(18, 18)
        Me.Label208.TabIndex = 207
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(332, 172)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(18, 18)
        Me.Label209.TabIndex = 208
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.Location = New System.Drawing.Point(312, 172)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(18, 18)
        Me.Label210.TabIndex = 209
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(292, 172)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(18, 18)
        Me.Label211.TabIndex = 210
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(272, 172)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(18, 18)
        Me.Label212.TabIndex = 211
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(252, 172)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(18, 18)
        Me.Label213.TabIndex = 212
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(232, 172)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(18, 18)
        Me.Label214.TabIndex = 213
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.Location = New System.Drawing.Point(212, 172)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(18, 18)
        Me.Label215.TabIndex = 214
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(192, 172)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(18, 18)
        Me.Label216.TabIndex = 215
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(172, 172)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(18, 18)
        Me.Label217.TabIndex = 216
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(152, 172)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(18, 18)
        Me.Label218.TabIndex = 217
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(132, 172)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(18, 18)
        Me.Label219.TabIndex = 218
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.Location = New System.Drawing.Point(112, 172)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(18, 18)
        Me.Label220.TabIndex = 219
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(92, 172)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(18, 18)
        Me.Label221.TabIndex = 220
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(72, 172)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(18, 18)
        Me.Label222.TabIndex = 221
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(52, 172)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(18, 18)
        Me.Label223.TabIndex = 222
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.Location = New System.Drawing.Point(32, 172)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(18, 18)
        Me.Label224.TabIndex = 223
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.Location = New System.Drawing.Point(12, 172)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(18, 18)
        Me.Label225.TabIndex = 224
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(492, 192)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(18, 18)
        Me.Label226.TabIndex = 225
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(472, 192)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(18, 18)
        Me.Label227.TabIndex = 226
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(452, 192)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(18, 18)
        Me.Label228.TabIndex = 227
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(432, 192)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 18)
        Me.Label229.TabIndex = 228
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(412, 192)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(18, 18)
        Me.Label230.TabIndex = 229
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(392, 192)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(18, 18)
        Me.Label231.TabIndex = 230
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(372, 192)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(18, 18)
        Me.Label232.TabIndex = 231
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(352, 192)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(18, 18)
        Me.Label233.TabIndex = 232
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label234
        '
        Me.Label234.Location = New System.Drawing.Point(332, 192)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(18, 18)
        Me.Label234.TabIndex = 233
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(312, 192)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(18, 18)
        Me.Label235.TabIndex = 234
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(292, 192)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(18, 18)
        Me.Label236.TabIndex = 235
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(272, 192)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(18, 18)
        Me.Label237.TabIndex = 236
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.Location = New System.Drawing.Point(252, 192)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(18, 18)
        Me.Label238.TabIndex = 237
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(232, 192)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(18, 18)
        Me.Label239.TabIndex = 238
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(212, 192)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(18, 18)
        Me.Label240.TabIndex = 239
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(192, 192)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(18, 18)
        Me.Label241.TabIndex = 240
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(172, 192)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(18, 18)
        Me.Label242.TabIndex = 241
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(152, 192)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(18, 18)
        Me.Label243.TabIndex = 242
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(132, 192)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(18, 18)
        Me.Label244.TabIndex = 243
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(112, 192)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(18, 18)
        Me.Label245.TabIndex = 244
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.Location = New System.Drawing.Point(92, 192)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(18, 18)
        Me.Label246.TabIndex = 245
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(72, 192)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(18, 18)
        Me.Label247.TabIndex = 246
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(52, 192)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(18, 18)
        Me.Label248.TabIndex = 247
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(32, 192)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(18, 18)
        Me.Label249.TabIndex = 248
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(12, 192)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(18, 18)
        Me.Label250.TabIndex = 249
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(492, 212)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(18, 18)
        Me.Label251.TabIndex = 250
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(472, 212)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(18, 18)
        Me.Label252.TabIndex = 251
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(452, 212)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(18, 18)
        Me.Label253.TabIndex = 252
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(432, 212)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(18, 18)
        Me.Label254.TabIndex = 253
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(412, 212)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(18, 18)
        Me.Label255.TabIndex = 254
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.Location = New System.Drawing.Point(392, 212)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(18, 18)
        Me.Label256.TabIndex = 255
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(372, 212)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(18, 18)
        Me.Label257.TabIndex = 256
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(352, 212)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(18, 18)
        Me.Label258.TabIndex = 257
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label259
        '
        Me.Label259.Location = New System.Drawing.Point(332, 212)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(18, 18)
        Me.Label259.TabIndex = 258
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(312, 212)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(18, 18)
        Me.Label260.TabIndex = 259
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.Location = New System.Drawing.Point(292, 212)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(18, 18)
        Me.Label261.TabIndex = 260
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label262
        '
        Me.Label262.Location = New System.Drawing.Point(272, 212)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(18, 18)
        Me.Label262.TabIndex = 261
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label263
        '
        Me.Label263.Location = New System.Drawing.Point(252, 212)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(18, 18)
        Me.Label263.TabIndex = 262
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.Location = New System.Drawing.Point(232, 212)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(18, 18)
        Me.Label264.TabIndex = 263
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(212, 212)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(18, 18)
        Me.Label265.TabIndex = 264
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.Location = New System.Drawing.Point(192, 212)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(18, 18)
        Me.Label266.TabIndex = 265
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(172, 212)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(18, 18)
        Me.Label267.TabIndex = 266
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label268
        '
        Me.Label268.Location = New System.Drawing.Point(152, 212)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(18, 18)
        Me.Label268.TabIndex = 267
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.Location = New System.Drawing.Point(132, 212)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(18, 18)
        Me.Label269.TabIndex = 268
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.Location = New System.Drawing.Point(112, 212)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(18, 18)
        Me.Label270.TabIndex = 269
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.Location = New System.Drawing.Point(92, 212)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(18, 18)
        Me.Label271.TabIndex = 270
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.Location = New System.Drawing.Point(72, 212)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(18, 18)
        Me.Label272.TabIndex = 271
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label273
        '
        Me.Label273.Location = New System.Drawing.Point(52, 212)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(18, 18)
        Me.Label273.TabIndex = 272
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.Location = New System.Drawing.Point(32, 212)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(18, 18)
        Me.Label274.TabIndex = 273
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.Location = New System.Drawing.Point(12, 212)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(18, 18)
        Me.Label275.TabIndex = 274
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label276
        '
        Me.Label276.Location = New System.Drawing.Point(492, 232)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(18, 18)
        Me.Label276.TabIndex = 275
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.Location = New System.Drawing.Point(472, 232)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(18, 18)
        Me.Label277.TabIndex = 276
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.Location = New System.Drawing.Point(452, 232)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(18, 18)
        Me.Label278.TabIndex = 277
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.Location = New System.Drawing.Point(432, 232)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(18, 18)
        Me.Label279.TabIndex = 278
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.Location = New System.Drawing.Point(412, 232)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(18, 18)
        Me.Label280.TabIndex = 279
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.Location = New System.Drawing.Point(392, 232)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(18, 18)
        Me.Label281.TabIndex = 280
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(372, 232)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(18, 18)
        Me.Label282.TabIndex = 281
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.Location = New System.Drawing.Point(352, 232)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(18, 18)
        Me.Label283.TabIndex = 282
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.Location = New System.Drawing.Point(332, 232)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(18, 18)
        Me.Label284.TabIndex = 283
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.Location = New System.Drawing.Point(312, 232)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(18, 18)
        Me.Label285.TabIndex = 284
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.Location = New System.Drawing.Point(292, 232)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(18, 18)
        Me.Label286.TabIndex = 285
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label287
        '
        Me.Label287.Location = New System.Drawing.Point(272, 232)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(18, 18)
        Me.Label287.TabIndex = 286
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label288
        '
        Me.Label288.Location = New System.Drawing.Point(252, 232)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(18, 18)
        Me.Label288.TabIndex = 287
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(232, 232)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(18, 18)
        Me.Label289.TabIndex = 288
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Me.Label290.Location = New System.Drawing.Point(212, 232)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(18, 18)
        Me.Label290.TabIndex = 289
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.Location = New System.Drawing.Point(192, 232)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(18, 18)
        Me.Label291.TabIndex = 290
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.Location = New System.Drawing.Point(172, 232)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(18, 18)
        Me.Label292.TabIndex = 291
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label293
        '
        Me.Label293.Location = New System.Drawing.Point(152, 232)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(18, 18)
        Me.Label293.TabIndex = 292
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.Location = New System.Drawing.Point(132, 232)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(18, 18)
        Me.Label294.TabIndex = 293
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label295
        '
        Me.Label295.Location = New System.Drawing.Point(112, 232)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(18, 18)
        Me.Label295.TabIndex = 294
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label296
        '
        Me.Label296.Location = New System.Drawing.Point(92, 232)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(18, 18)
        Me.Label296.TabIndex = 295
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.Location = New System.Drawing.Point(72, 232)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(18, 18)
        Me.Label297.TabIndex = 296
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label298
        '
        Me.Label298.Location = New System.Drawing.Point(52, 232)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(18, 18)
        Me.Label298.TabIndex = 297
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.Location = New System.Drawing.Point(32, 232)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(18, 18)
        Me.Label299.TabIndex = 298
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(12, 232)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(18, 18)
        Me.Label300.TabIndex = 299
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.Location = New System.Drawing.Point(492, 252)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(18, 18)
        Me.Label301.TabIndex = 300
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.Location = New System.Drawing.Point(472, 252)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(18, 18)
        Me.Label302.TabIndex = 301
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.Location = New System.Drawing.Point(452, 252)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(18, 18)
        Me.Label303.TabIndex = 302
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.Location = New System.Drawing.Point(432, 252)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(18, 18)
        Me.Label304.TabIndex = 303
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.Location = New System.Drawing.Point(412, 252)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(18, 18)
        Me.Label305.TabIndex = 304
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label306
        '
        Me.Label306.Location = New System.Drawing.Point(392, 252)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(18, 18)
        Me.Label306.TabIndex = 305
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label307
        '
        Me.Label307.Location = New System.Drawing.Point(372, 252)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(18, 18)
        Me.Label307.TabIndex = 306
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.Location = New System.Drawing.Point(352, 252)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(18, 18)
        Me.Label308.TabIndex = 307
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label309
        '
        Me.Label309.Location = New System.Drawing.Point(332, 252)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(18, 18)
        Me.Label309.TabIndex = 308
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.Location = New System.Drawing.Point(312, 252)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(18, 18)
        Me.Label310.TabIndex = 309
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label311
        '
        Me.Label311.Location = New System.Drawing.Point(292, 252)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(18, 18)
        Me.Label311.TabIndex = 310
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label312
        '
        Me.Label312.Location = New System.Drawing.Point(272, 252)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(18, 18)
        Me.Label312.TabIndex = 311
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label313
        '
        Me.Label313.Location = New System.Drawing.Point(252, 252)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(18, 18)
        Me.Label313.TabIndex = 312
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label314
        '
        Me.Label314.Location = New System.Drawing.Point(232, 252)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(18, 18)
        Me.Label314.TabIndex = 313
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label315
        '
        Me.Label315.Location = New System.Drawing.Point(212, 252)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(18, 18)
        Me.Label315.TabIndex = 314
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label316
        '
        Me.Label316.Location = New System.Drawing.Point(192, 252)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(18, 18)
        Me.Label316.TabIndex = 315
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.Location = New System.Drawing.Point(172, 252)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(18, 18)
        Me.Label317.TabIndex = 316
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.Location = New System.Drawing.Point(152, 252)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(18, 18)
        Me.Label318.TabIndex = 317
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label319
        '
        Me.Label319.Location = New System.Drawing.Point(132, 252)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(18, 18)
        Me.Label319.TabIndex = 318
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label320
        '
        Me.Label320.Location = New System.Drawing.Point(112, 252)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(18, 18)
        Me.Label320.TabIndex = 319
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label321
        '
        Me.Label321.Location = New System.Drawing.Point(92, 252)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(18, 18)
        Me.Label321.TabIndex = 320
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label322
        '
        Me.Label322.Location = New System.Drawing.Point(72, 252)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(18, 18)
        Me.Label322.TabIndex = 321
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label323
        '
        Me.Label323.Location = New System.Drawing.Point(52, 252)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(18, 18)
        Me.Label323.TabIndex = 322
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label324
        '
        Me.Label324.Location = New System.Drawing.Point(32, 252)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(18, 18)
        Me.Label324.TabIndex = 323
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label325
        '
        Me.Label325.Location = New System.Drawing.Point(12, 252)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(18, 18)
        Me.Label325.TabIndex = 324
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label326
        '
        Me.Label326.Location = New System.Drawing.Point(492, 272)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(18, 18)
        Me.Label326.TabIndex = 325
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label327
        '
        Me.Label327.Location = New System.Drawing.Point(472, 272)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(18, 18)
        Me.Label327.TabIndex = 326
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label328
        '
        Me.Label328.Location = New System.Drawing.Point(452, 272)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(18, 18)
        Me.Label328.TabIndex = 327
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label329
        '
        Me.Label329.Location = New System.Drawing.Point(432, 272)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(18, 18)
        Me.Label329.TabIndex = 328
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.Location = New System.Drawing.Point(412, 272)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(18, 18)
        Me.Label330.TabIndex = 329
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label331
        '
        Me.Label331.Location = New System.Drawing.Point(392, 272)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(18, 18)
        Me.Label331.TabIndex = 330
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label332
        '
        Me.Label332.Location = New System.Drawing.Point(372, 272)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(18, 18)
        Me.Label332.TabIndex = 331
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label333
        '
        Me.Label333.Location = New System.Drawing.Point(352, 272)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(18, 18)
        Me.Label333.TabIndex = 332
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label334
        '
        Me.Label334.Location = New System.Drawing.Point(332, 272)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(18, 18)
        Me.Label334.TabIndex = 333
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label335
        '
        Me.Label335.Location = New System.Drawing.Point(312, 272)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(18, 18)
        Me.Label335.TabIndex = 334
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label336
        '
        Me.Label336.Location = New System.Drawing.Point(292, 272)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(18, 18)
        Me.Label336.TabIndex = 335
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label337
        '
        Me.Label337.Location = New System.Drawing.Point(272, 272)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(18, 18)
        Me.Label337.TabIndex = 336
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label338
        '
        Me.Label338.Location = New System.Drawing.Point(252, 272)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(18, 18)
        Me.Label338.TabIndex = 337
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label339
        '
        Me.Label339.Location = New System.Drawing.Point(232, 272)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(18, 18)
        Me.Label339.TabIndex = 338
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label340
        '
        Me.Label340.Location = New System.Drawing.Point(212, 272)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(18, 18)
        Me.Label340.TabIndex = 339
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label341
        '
        Me.Label341.Location = New System.Drawing.Point(192, 272)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(18, 18)
        Me.Label341.TabIndex = 340
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.Location = New System.Drawing.Point(172, 272)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(18, 18)
        Me.Label342.TabIndex = 341
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label343
        '
        Me.Label343.Location = New System.Drawing.Point(152, 272)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(18, 18)
        Me.Label343.TabIndex = 342
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label344
        '
        Me.Label344.Location = New System.Drawing.Point(132, 272)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(18, 18)
        Me.Label344.TabIndex = 343
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label345
        '
        Me.Label345.Location = New System.Drawing.Point(112, 272)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(18, 18)
        Me.Label345.TabIndex = 344
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label346
        '
        Me.Label346.Location = New System.Drawing.Point(92, 272)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(18, 18)
        Me.Label346.TabIndex = 345
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label347
        '
        Me.Label347.Location = New System.Drawing.Point(72, 272)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(18, 18)
        Me.Label347.TabIndex = 346
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label348
        '
        Me.Label348.Location = New System.Drawing.Point(52, 272)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(18, 18)
        Me.Label348.TabIndex = 347
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label349
        '
        Me.Label349.Location = New System.Drawing.Point(32, 272)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(18, 18)
        Me.Label349.TabIndex = 348
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label350
        '
        Me.Label350.Location = New System.Drawing.Point(12, 272)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(18, 18)
        Me.Label350.TabIndex = 349
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label351
        '
        Me.Label351.Location = New System.Drawing.Point(492, 292)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(18, 18)
        Me.Label351.TabIndex = 350
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label352
        '
        Me.Label352.Location = New System.Drawing.Point(472, 292)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(18, 18)
        Me.Label352.TabIndex = 351
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label353
        '
        Me.Label353.Location = New System.Drawing.Point(452, 292)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(18, 18)
        Me.Label353.TabIndex = 352
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label354
        '
        Me.Label354.Location = New System.Drawing.Point(432, 292)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(18, 18)
        Me.Label354.TabIndex = 353
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label355
        '
        Me.Label355.Location = New System.Drawing.Point(412, 292)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(18, 18)
        Me.Label355.TabIndex = 354
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label356
        '
        Me.Label356.Location = New System.Drawing.Point(392, 292)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(18, 18)
        Me.Label356.TabIndex = 355
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label357
        '
        Me.Label357.Location = New System.Drawing.Point(372, 292)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(18, 18)
        Me.Label357.TabIndex = 356
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.Location = New System.Drawing.Point(352, 292)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(18, 18)
        Me.Label358.TabIndex = 357
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label359
        '
        Me.Label359.Location = New System.Drawing.Point(332, 292)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(18, 18)
        Me.Label359.TabIndex = 358
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label360
        '
        Me.Label360.Location = New System.Drawing.Point(312, 292)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(18, 18)
        Me.Label360.TabIndex = 359
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label361
        '
        Me.Label361.Location = New System.Drawing.Point(292, 292)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(18, 18)
        Me.Label361.TabIndex = 360
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label362
        '
        Me.Label362.Location = New System.Drawing.Point(272, 292)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(18, 18)
        Me.Label362.TabIndex = 361
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label363
        '
        Me.Label363.Location = New System.Drawing.Point(252, 292)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(18, 18)
        Me.Label363.TabIndex = 362
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label364
        '
        Me.Label364.Location = New System.Drawing.Point(232, 292)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(18, 18)
        Me.Label364.TabIndex = 363
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label365
        '
        Me.Label365.Location = New System.Drawing.Point(212, 292)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(18, 18)
        Me.Label365.TabIndex = 364
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label366
        '
        Me.Label366.Location = New System.Drawing.Point(192, 292)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(18, 18)
        Me.Label366.TabIndex = 365
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label367
        '
        Me.Label367.Location = New System.Drawing.Point(172, 292)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(18, 18)
        Me.Label367.TabIndex = 366
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label368
        '
        Me.Label368.Location = New System.Drawing.Point(152, 292)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(18, 18)
        Me.Label368.TabIndex = 367
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label369
        '
        Me.Label369.Location = New System.Drawing.Point(132, 292)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(18, 18)
        Me.Label369.TabIndex = 368
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label370
        '
        Me.Label370.Location = New System.Drawing.Point(112, 292)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(18, 18)
        Me.Label370.TabIndex = 369
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label371
        '
        Me.Label371.Location = New System.Drawing.Point(92, 292)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(18, 18)
        Me.Label371.TabIndex = 370
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label372
        '
        Me.Label372.Location = New System.Drawing.Point(72, 292)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(18, 18)
        Me.Label372.TabIndex = 371
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label373
        '
        Me.Label373.Location = New System.Drawing.Point(52, 292)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(18, 18)
        Me.Label373.TabIndex = 372
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label374
        '
        Me.Label374.Location = New System.Drawing.Point(32, 292)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(18, 18)
        Me.Label374.TabIndex = 373
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label375
        '
        Me.Label375.Location = New System.Drawing.Point(12, 292)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(18, 18)
        Me.Label375.TabIndex = 374
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label376
        '
        Me.Label376.Location = New System.Drawing.Point(492, 312)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(18, 18)
        Me.Label376.TabIndex = 375
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label377
        '
        Me.Label377.Location = New System.Drawing.Point(472, 312)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(18, 18)
        Me.Label377.TabIndex = 376
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label378
        '
        Me.Label378.Location = New System.Drawing.Point(452, 312)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(18, 18)
        Me.Label378.TabIndex = 377
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label379
        '
        Me.Label379.Location = New System.Drawing.Point(432, 312)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(18, 18)
        Me.Label379.TabIndex = 378
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label380
        '
        Me.Label380.Location = New System.Drawing.Point(412, 312)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(18, 18)
        Me.Label380.TabIndex = 379
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label381
        '
        Me.Label381.Location = New System.Drawing.Point(392, 312)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(18, 18)
        Me.Label381.TabIndex = 380
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label382
        '
        Me.Label382.Location = New System.Drawing.Point(372, 312)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(18, 18)
        Me.Label382.TabIndex = 381
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label383
        '
        Me.Label383.Location = New System.Drawing.Point(352, 312)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(18, 18)
        Me.Label383.TabIndex = 382
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label384
        '
        Me.Label384.Location = New System.Drawing.Point(332, 312)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(18, 18)
        Me.Label384.TabIndex = 383
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label385
        '
        Me.Label385.Location = New System.Drawing.Point(312, 312)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(18, 18)
        Me.Label385.TabIndex = 384
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label386
        '
        Me.Label386.Location = New System.Drawing.Point(292, 312)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(18, 18)
        Me.Label386.TabIndex = 385
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label387
        '
        Me.Label387.Location = New System.Drawing.Point(272, 312)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(18, 18)
        Me.Label387.TabIndex = 386
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label388
        '
        Me.Label388.Location = New System.Drawing.Point(252, 312)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(18, 18)
        Me.Label388.TabIndex = 387
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label389
        '
        Me.Label389.Location = New System.Drawing.Point(232, 312)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(18, 18)
        Me.Label389.TabIndex = 388
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label390
        '
        Me.Label390.Location = New System.Drawing.Point(212, 312)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(18, 18)
        Me.Label390.TabIndex = 389
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label391
        '
        Me.Label391.Location = New System.Drawing.Point(192, 312)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(18, 18)
        Me.Label391.TabIndex = 390
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label392
        '
        Me.Label392.Location = New System.Drawing.Point(172, 312)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(18, 18)
        Me.Label392.TabIndex = 391
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label393
        '
        Me.Label393.Location = New System.Drawing.Point(152, 312)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(18, 18)
        Me.Label393.TabIndex = 392
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label394
        '
        Me.Label394.Location = New System.Drawing.Point(132, 312)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(18, 18)
        Me.Label394.TabIndex = 393
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label395
        '
        Me.Label395.Location = New System.Drawing.Point(112, 312)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(18, 18)
        Me.Label395.TabIndex = 394
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label396
        '
        Me.Label396.Location = New System.Drawing.Point(92, 312)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(18, 18)
        Me.Label396.TabIndex = 395
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label397
        '
        Me.Label397.Location = New System.Drawing.Point(72, 312)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(18, 18)
        Me.Label397.TabIndex = 396
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label398
        '
        Me.Label398.Location = New System.Drawing.Point(52, 312)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(18, 18)
        Me.Label398.TabIndex = 397
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label399
        '
        Me.Label399.Location = New System.Drawing.Point(32, 312)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(18, 18)
        Me.Label399.TabIndex = 398
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label400
        '
        Me.Label400.Location = New System.Drawing.Point(12, 312)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(18, 18)
        Me.Label400.TabIndex = 399
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label401
        '
        Me.Label401.Location = New System.Drawing.Point(492, 332)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(18, 18)
        Me.Label401.TabIndex = 400
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label402
        '
        Me.Label402.Location = New System.Drawing.Point(472, 332)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(18, 18)
        Me.Label402.TabIndex = 401
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label403
        '
        Me.Label403.Location = New System.Drawing.Point(452, 332)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(18, 18)
        Me.Label403.TabIndex = 402
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label404
        '
        Me.Label404.Location = New System.Drawing.Point(432, 332)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(18, 18)
        Me.Label404.TabIndex = 403
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label405
        '
        Me.Label405.Location = New System.Drawing.Point(412, 332)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(18, 18)
        Me.Label405.TabIndex = 404
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label406
        '
        Me.Label406.Location = New System.Drawing.Point(392, 332)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(18, 18)
        Me.Label406.TabIndex = 405
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label407
        '
        Me.Label407.Location = New System.Drawing.Point(372, 332)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(18, 18)
        Me.Label407.TabIndex = 406
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label408
        '
        Me.Label408.Location = New System.Drawing.Point(352, 332)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(18, 18)
        Me.Label408.TabIndex = 407
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label409
        '
        Me.Label409.Location = New System.Drawing.Point(332, 332)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(18, 18)
        Me.Label409.TabIndex = 408
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label410
        '
        Me.Label410.Location = New System.Drawing.Point(312, 332)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(18, 18)
        Me.Label410.TabIndex = 409
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label411
        '
        Me.Label411.Location = New System.Drawing.Point(292, 332)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(18, 18)
        Me.Label411.TabIndex = 410
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label412
        '
        Me.Label412.Location = New System.Drawing.Point(272, 332)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(18, 18)
        Me.Label412.TabIndex = 411
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Me.Label413.Location = New System.Drawing.Point(252, 332)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(18, 18)
        Me.Label413.TabIndex = 412
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label414
        '
        Me.Label414.Location = New System.Drawing.Point(232, 332)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(18, 18)
        Me.Label414.TabIndex = 413
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label415
        '
        Me.Label415.Location = New System.Drawing.Point(212, 332)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(18, 18)
        Me.Label415.TabIndex = 414
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label416
        '
        Me.Label416.Location = New System.Drawing.Point(192, 332)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(18, 18)
        Me.Label416.TabIndex = 415
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label417
        '
        Me.Label417.Location = New System.Drawing.Point(172, 332)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(18, 18)
        Me.Label417.TabIndex = 416
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label418
        '
        Me.Label418.Location = New System.Drawing.Point(152, 332)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(18, 18)
        Me.Label418.TabIndex = 417
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label419
        '
        Me.Label419.Location = New System.Drawing.Point(132, 332)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(18, 18)
        Me.Label419.TabIndex = 418
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label420
        '
        Me.Label420.Location = New System.Drawing.Point(112, 332)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(18, 18)
        Me.Label420.TabIndex = 419
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label421
        '
        Me.Label421.Location = New System.Drawing.Point(92, 332)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(18, 18)
        Me.Label421.TabIndex = 420
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label422
        '
        Me.Label422.Location = New System.Drawing.Point(72, 332)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(18, 18)
        Me.Label422.TabIndex = 421
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label423
        '
        Me.Label423.Location = New System.Drawing.Point(52, 332)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(18, 18)
        Me.Label423.TabIndex = 422
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label424
        '
        Me.Label424.Location = New System.Drawing.Point(32, 332)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(18, 18)
        Me.Label424.TabIndex = 423
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label425
        '
        Me.Label425.Location = New System.Drawing.Point(12, 332)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(18, 18)
        Me.Label425.TabIndex = 424
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label426
        '
        Me.Label426.Location = New System.Drawing.Point(492, 352)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(18, 18)
        Me.Label426.TabIndex = 425
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label427
        '
        Me.Label427.Location = New System.Drawing.Point(472, 352)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(18, 18)
        Me.Label427.TabIndex = 426
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label428
        '
        Me.Label428.Location = New System.Drawing.Point(452, 352)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(18, 18)
        Me.Label428.TabIndex = 427
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label429
        '
        Me.Label429.Location = New System.Drawing.Point(432, 352)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(18, 18)
        Me.Label429.TabIndex = 428
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label430
        '
        Me.Label430.Location = New System.Drawing.Point(412, 352)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(18, 18)
        Me.Label430.TabIndex = 429
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label431
        '
        Me.Label431.Location = New System.Drawing.Point(392, 352)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(18, 18)
        Me.Label431.TabIndex = 430
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label432
        '
        Me.Label432.Location = New System.Drawing.Point(372, 352)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(18, 18)
        Me.Label432.TabIndex = 431
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label433
        '
        Me.Label433.Location = New System.Drawing.Point(352, 352)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(18, 18)
        Me.Label433.TabIndex = 432
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label434
        '
        Me.Label434.Location = New System.Drawing.Point(332, 352)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(18, 18)
        Me.Label434.TabIndex = 433
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label435
        '
        Me.Label435.Location = New System.Drawing.Point(312, 352)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(18, 18)
        Me.Label435.TabIndex = 434
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label436
        '
        Me.Label436.Location = New System.Drawing.Point(292, 352)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(18, 18)
        Me.Label436.TabIndex = 435
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label437
        '
        Me.Label437.Location = New System.Drawing.Point(272, 352)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(18, 18)
        Me.Label437.TabIndex = 436
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label438
        '
        Me.Label438.Location = New System.Drawing.Point(252, 352)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(18, 18)
        Me.Label438.TabIndex = 437
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label439
        '
        Me.Label439.Location = New System.Drawing.Point(232, 352)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(18, 18)
        Me.Label439.TabIndex = 438
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label440
        '
        Me.Label440.Location = New System.Drawing.Point(212, 352)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(18, 18)
        Me.Label440.TabIndex = 439
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label441
        '
        Me.Label441.Location = New System.Drawing.Point(192, 352)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(18, 18)
        Me.Label441.TabIndex = 440
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label442
        '
        Me.Label442.Location = New System.Drawing.Point(172, 352)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(18, 18)
        Me.Label442.TabIndex = 441
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label443
        '
        Me.Label443.Location = New System.Drawing.Point(152, 352)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(18, 18)
        Me.Label443.TabIndex = 442
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label444
        '
        Me.Label444.Location = New System.Drawing.Point(132, 352)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(18, 18)
        Me.Label444.TabIndex = 443
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label445
        '
        Me.Label445.Location = New System.Drawing.Point(112, 352)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(18, 18)
        Me.Label445.TabIndex = 444
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label446
        '
        Me.Label446.Location = New System.Drawing.Point(92, 352)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(18, 18)
        Me.Label446.TabIndex = 445
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label447
        '
        Me.Label447.Location = New System.Drawing.Point(72, 352)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(18, 18)
        Me.Label447.TabIndex = 446
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label448
        '
        Me.Label448.Location = New System.Drawing.Point(52, 352)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(18, 18)
        Me.Label448.TabIndex = 447
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label449
        '
        Me.Label449.Location = New System.Drawing.Point(32, 352)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(18, 18)
        Me.Label449.TabIndex = 448
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label450
        '
        Me.Label450.Location = New System.Drawing.Point(12, 352)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(18, 18)
        Me.Label450.TabIndex = 449
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label451
        '
        Me.Label451.Location = New System.Drawing.Point(492, 372)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(18, 18)
        Me.Label451.TabIndex = 450
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label452
        '
        Me.Label452.Location = New System.Drawing.Point(472, 372)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(18, 18)
        Me.Label452.TabIndex = 451
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label453
        '
        Me.Label453.Location = New System.Drawing.Point(452, 372)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(18, 18)
        Me.Label453.TabIndex = 452
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label454
        '
        Me.Label454.Location = New System.Drawing.Point(432, 372)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(18, 18)
        Me.Label454.TabIndex = 453
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label455
        '
        Me.Label455.Location = New System.Drawing.Point(412, 372)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(18, 18)
        Me.Label455.TabIndex = 454
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label456
        '
        Me.Label456.Location = New System.Drawing.Point(392, 372)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(18, 18)
        Me.Label456.TabIndex = 455
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label457
        '
        Me.Label457.Location = New System.Drawing.Point(372, 372)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(18, 18)
        Me.Label457.TabIndex = 456
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label458
        '
        Me.Label458.Location = New System.Drawing.Point(352, 372)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(18, 18)
        Me.Label458.TabIndex = 457
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label459
        '
        Me.Label459.Location = New System.Drawing.Point(332, 372)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(18, 18)
        Me.Label459.TabIndex = 458
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label460
        '
        Me.Label460.Location = New System.Drawing.Point(312, 372)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(18, 18)
        Me.Label460.TabIndex = 459
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label461
        '
        Me.Label461.Location = New System.Drawing.Point(292, 372)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(18, 18)
        Me.Label461.TabIndex = 460
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label462
        '
        Me.Label462.Location = New System.Drawing.Point(272, 372)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(18, 18)
        Me.Label462.TabIndex = 461
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label463
        '
        Me.Label463.Location = New System.Drawing.Point(252, 372)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(18, 18)
        Me.Label463.TabIndex = 462
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label464
        '
        Me.Label464.Location = New System.Drawing.Point(232, 372)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(18, 18)
        Me.Label464.TabIndex = 463
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label465
        '
        Me.Label465.Location = New System.Drawing.Point(212, 372)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(18, 18)
        Me.Label465.TabIndex = 464
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label466
        '
        Me.Label466.Location = New System.Drawing.Point(192, 372)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(18, 18)
        Me.Label466.TabIndex = 465
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label467
        '
        Me.Label467.Location = New System.Drawing.Point(172, 372)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(18, 18)
        Me.Label467.TabIndex = 466
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label468
        '
        Me.Label468.Location = New System.Drawing.Point(152, 372)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(18, 18)
        Me.Label468.TabIndex = 467
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label469
        '
        Me.Label469.Location = New System.Drawing.Point(132, 372)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(18, 18)
        Me.Label469.TabIndex = 468
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label470
        '
        Me.Label470.Location = New System.Drawing.Point(112, 372)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(18, 18)
        Me.Label470.TabIndex = 469
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label471
        '
        Me.Label471.Location = New System.Drawing.Point(92, 372)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(18, 18)
        Me.Label471.TabIndex = 470
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label472
        '
        Me.Label472.Location = New System.Drawing.Point(72, 372)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(18, 18)
        Me.Label472.TabIndex = 471
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label473
        '
        Me.Label473.Location = New System.Drawing.Point(52, 372)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(18, 18)
        Me.Label473.TabIndex = 472
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label474
        '
        Me.Label474.Location = New System.Drawing.Point(32, 372)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(18, 18)
        Me.Label474.TabIndex = 473
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label475
        '
        Me.Label475.Location = New System.Drawing.Point(12, 372)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(18, 18)
        Me.Label475.TabIndex = 474
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label476
        '
        Me.Label476.Location = New System.Drawing.Point(492, 392)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(18, 18)
        Me.Label476.TabIndex = 475
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label477
        '
        Me.Label477.Location = New System.Drawing.Point(472, 392)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(18, 18)
        Me.Label477.TabIndex = 476
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label478
        '
        Me.Label478.Location = New System.Drawing.Point(452, 392)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(18, 18)
        Me.Label478.TabIndex = 477
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label479
        '
        Me.Label479.Location = New System.Drawing.Point(432, 392)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(18, 18)
        Me.Label479.TabIndex = 478
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label480
        '
        Me.Label480.Location = New System.Drawing.Point(412, 392)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(18, 18)
        Me.Label480.TabIndex = 479
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label481
        '
        Me.Label481.Location = New System.Drawing.Point(392, 392)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(18, 18)
        Me.Label481.TabIndex = 480
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label482
        '
        Me.Label482.Location = New System.Drawing.Point(372, 392)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(18, 18)
        Me.Label482.TabIndex = 481
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label483
        '
        Me.Label483.Location = New System.Drawing.Point(352, 392)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(18, 18)
        Me.Label483.TabIndex = 482
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label484
        '
        Me.Label484.Location = New System.Drawing.Point(332, 392)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(18, 18)
        Me.Label484.TabIndex = 483
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label485
        '
        Me.Label485.Location = New System.Drawing.Point(312, 392)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(18, 18)
        Me.Label485.TabIndex = 484
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label486
        '
        Me.Label486.Location = New System.Drawing.Point(292, 392)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(18, 18)
        Me.Label486.TabIndex = 485
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label487
        '
        Me.Label487.Location = New System.Drawing.Point(272, 392)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(18, 18)
        Me.Label487.TabIndex = 486
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label488
        '
        Me.Label488.Location = New System.Drawing.Point(252, 392)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(18, 18)
        Me.Label488.TabIndex = 487
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label489
        '
        Me.Label489.Location = New System.Drawing.Point(232, 392)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(18, 18)
        Me.Label489.TabIndex = 488
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label490
        '
        Me.Label490.Location = New System.Drawing.Point(212, 392)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(18, 18)
        Me.Label490.TabIndex = 489
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label491
        '
        Me.Label491.Location = New System.Drawing.Point(192, 392)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(18, 18)
        Me.Label491.TabIndex = 490
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label492
        '
        Me.Label492.Location = New System.Drawing.Point(172, 392)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(18, 18)
        Me.Label492.TabIndex = 491
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label493
        '
        Me.Label493.Location = New System.Drawing.Point(152, 392)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(18, 18)
        Me.Label493.TabIndex = 492
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label494
        '
        Me.Label494.Location = New System.Drawing.Point(132, 392)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(18, 18)
        Me.Label494.TabIndex = 493
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label495
        '
        Me.Label495.Location = New System.Drawing.Point(112, 392)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(18, 18)
        Me.Label495.TabIndex = 494
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label496
        '
        Me.Label496.Location = New System.Drawing.Point(92, 392)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(18, 18)
        Me.Label496.TabIndex = 495
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label497
        '
        Me.Label497.Location = New System.Drawing.Point(72, 392)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(18, 18)
        Me.Label497.TabIndex = 496
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label498
        '
        Me.Label498.Location = New System.Drawing.Point(52, 392)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(18, 18)
        Me.Label498.TabIndex = 497
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label499
        '
        Me.Label499.Location = New System.Drawing.Point(32, 392)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(18, 18)
        Me.Label499.TabIndex = 498
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label500
        '
        Me.Label500.Location = New System.Drawing.Point(12, 392)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(18, 18)
        Me.Label500.TabIndex = 499
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label501
        '
        Me.Label501.Location = New System.Drawing.Point(492, 412)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(18, 18)
        Me.Label501.TabIndex = 500
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label502
        '
        Me.Label502.Location = New System.Drawing.Point(472, 412)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(18, 18)
        Me.Label502.TabIndex = 501
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label503
        '
        Me.Label503.Location = New System.Drawing.Point(452, 412)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(18, 18)
        Me.Label503.TabIndex = 502
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label504
        '
        Me.Label504.Location = New System.Drawing.Point(432, 412)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(18, 18)
        Me.Label504.TabIndex = 503
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label505
        '
        Me.Label505.Location = New System.Drawing.Point(412, 412)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(18, 18)
        Me.Label505.TabIndex = 504
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label506
        '
        Me.Label506.Location = New System.Drawing.Point(392, 412)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(18, 18)
        Me.Label506.TabIndex = 505
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label507
        '
        Me.Label507.Location = New System.Drawing.Point(372, 412)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(18, 18)
        Me.Label507.TabIndex = 506
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label508
        '
        Me.Label508.Location = New System.Drawing.Point(352, 412)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(18, 18)
        Me.Label508.TabIndex = 507
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label509
        '
        Me.Label509.Location = New System.Drawing.Point(332, 412)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(18, 18)
        Me.Label509.TabIndex = 508
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label510
        '
        Me.Label510.Location = New System.Drawing.Point(312, 412)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(18, 18)
        Me.Label510.TabIndex = 509
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label511
        '
        Me.Label511.Location = New System.Drawing.Point(292, 412)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(18, 18)
        Me.Label511.TabIndex = 510
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label512
        '
        Me.Label512.Location = New System.Drawing.Point(272, 412)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(18, 18)
        Me.Label512.TabIndex = 511
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label513
        '
        Me.Label513.Location = New System.Drawing.Point(252, 412)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(18, 18)
        Me.Label513.TabIndex = 512
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label514
        '
        Me.Label514.Location = New System.Drawing.Point(232, 412)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(18, 18)
        Me.Label514.TabIndex = 513
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label515
        '
        Me.Label515.Location = New System.Drawing.Point(212, 412)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(18, 18)
        Me.Label515.TabIndex = 514
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label516
        '
        Me.Label516.Location = New System.Drawing.Point(192, 412)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(18, 18)
        Me.Label516.TabIndex = 515
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label517
        '
        Me.Label517.Location = New System.Drawing.Point(172, 412)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(18, 18)
        Me.Label517.TabIndex = 516
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label518
        '
        Me.Label518.Location = New System.Drawing.Point(152, 412)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(18, 18)
        Me.Label518.TabIndex = 517
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label519
        '
        Me.Label519.Location = New System.Drawing.Point(132, 412)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(18, 18)
        Me.Label519.TabIndex = 518
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label520
        '
        Me.Label520.Location = New System.Drawing.Point(112, 412)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(18, 18)
        Me.Label520.TabIndex = 519
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label521
        '
        Me.Label521.Location = New System.Drawing.Point(92, 412)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(18, 18)
        Me.Label521.TabIndex = 520
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label522
        '
        Me.Label522.Location = New System.Drawing.Point(72, 412)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(18, 18)
        Me.Label522.TabIndex = 521
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label523
        '
        Me.Label523.Location = New System.Drawing.Point(52, 412)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(18, 18)
        Me.Label523.TabIndex = 522
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label524
        '
        Me.Label524.Location = New System.Drawing.Point(32, 412)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(18, 18)
        Me.Label524.TabIndex = 523
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label525
        '
        Me.Label525.Location = New System.Drawing.Point(12, 412)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(18, 18)
        Me.Label525.TabIndex = 524
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label526
        '
        Me.Label526.Location = New System.Drawing.Point(492, 432)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(18, 18)
        Me.Label526.TabIndex = 525
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label527
        '
        Me.Label527.Location = New System.Drawing.Point(472, 432)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(18, 18)
        Me.Label527.TabIndex = 526
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label528
        '
        Me.Label528.Location = New System.Drawing.Point(452, 432)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(18, 18)
        Me.Label528.TabIndex = 527
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label529
        '
        Me.Label529.Location = New System.Drawing.Point(432, 432)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(18, 18)
        Me.Label529.TabIndex = 528
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label530
        '
        Me.Label530.Location = New System.Drawing.Point(412, 432)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(18, 18)
        Me.Label530.TabIndex = 529
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label531
        '
        Me.Label531.Location = New System.Drawing.Point(392, 432)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(18, 18)
        Me.Label531.TabIndex = 530
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label532
        '
        Me.Label532.Location = New System.Drawing.Point(372, 432)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(18, 18)
        Me.Label532.TabIndex = 531
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label533
        '
        Me.Label533.Location = New System.Drawing.Point(352, 432)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(18, 18)
        Me.Label533.TabIndex = 532
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label534
        '
        Me.Label534.Location = New System.Drawing.Point(332, 432)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(18, 18)
        Me.Label534.TabIndex = 533
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label535
        '
        Me.Label535.Location = New System.Drawing.Point(312, 432)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(18, 18)
        Me.Label535.TabIndex = 534
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label536
        '
        Me.Label536.Location = New System.Drawing.Point(292, 432)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(18, 18)
        Me.Label536.TabIndex = 535
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label537
        '
        Me.Label537.Location = New System.Drawing.Point(272, 432)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(18, 18)
        Me.Label537.TabIndex = 536
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label538
        '
        Me.Label538.Location = New System.Drawing.Point(252, 432)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(18, 18)
        Me.Label538.TabIndex = 537
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label539
        '
        Me.Label539.Location = New System.Drawing.Point(232, 432)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(18, 18)
        Me.Label539.TabIndex = 538
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label540
        '
        Me.Label540.Location = New System.Drawing.Point(212, 432)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(18, 18)
        Me.Label540.TabIndex = 539
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label541
        '
        Me.Label541.Location = New System.Drawing.Point(192, 432)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(18, 18)
        Me.Label541.TabIndex = 540
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label542
        '
        Me.Label542.Location = New System.Drawing.Point(172, 432)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(18, 18)
        Me.Label542.TabIndex = 541
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label543
        '
        Me.Label543.Location = New System.Drawing.Point(152, 432)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(18, 18)
        Me.Label543.TabIndex = 542
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label544
        '
        Me.Label544.Location = New System.Drawing.Point(132, 432)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(18, 18)
        Me.Label544.TabIndex = 543
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label545
        '
        Me.Label545.Location = New System.Drawing.Point(112, 432)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(18, 18)
        Me.Label545.TabIndex = 544
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label546
        '
        Me.Label546.Location = New System.Drawing.Point(92, 432)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(18, 18)
        Me.Label546.TabIndex = 545
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label547
        '
        Me.Label547.Location = New System.Drawing.Point(72, 432)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(18, 18)
        Me.Label547.TabIndex = 546
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label548
        '
        Me.Label548.Location = New System.Drawing.Point(52, 432)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(18, 18)
        Me.Label548.TabIndex = 547
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label549
        '
        Me.Label549.Location = New System.Drawing.Point(32, 432)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(18, 18)
        Me.Label549.TabIndex = 548
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label550
        '
        Me.Label550.Location = New System.Drawing.Point(12, 432)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(18, 18)
        Me.Label550.TabIndex = 549
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label551
        '
        Me.Label551.Location = New System.Drawing.Point(492, 452)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(18, 18)
        Me.Label551.TabIndex = 550
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label552
        '
        Me.Label552.Location = New System.Drawing.Point(472, 452)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(18, 18)
        Me.Label552.TabIndex = 551
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label553
        '
        Me.Label553.Location = New System.Drawing.Point(452, 452)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(18, 18)
        Me.Label553.TabIndex = 552
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label554
        '
        Me.Label554.Location = New System.Drawing.Point(432, 452)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(18, 18)
        Me.Label554.TabIndex = 553
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label555
        '
        Me.Label555.Location = New System.Drawing.Point(412, 452)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(18, 18)
        Me.Label555.TabIndex = 554
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label556
        '
        Me.Label556.Location = New System.Drawing.Point(392, 452)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(18, 18)
        Me.Label556.TabIndex = 555
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label557
        '
        Me.Label557.Location = New System.Drawing.Point(372, 452)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(18, 18)
        Me.Label557.TabIndex = 556
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label558
        '
        Me.Label558.Location = New System.Drawing.Point(352, 452)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(18, 18)
        Me.Label558.TabIndex = 557
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label559
        '
        Me.Label559.Location = New System.Drawing.Point(332, 452)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(18, 18)
        Me.Label559.TabIndex = 558
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label560
        '
        Me.Label560.Location = New System.Drawing.Point(312, 452)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(18, 18)
        Me.Label560.TabIndex = 559
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label561
        '
        Me.Label561.Location = New System.Drawing.Point(292, 452)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(18, 18)
        Me.Label561.TabIndex = 560
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label562
        '
        Me.Label562.Location = New System.Drawing.Point(272, 452)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(18, 18)
        Me.Label562.TabIndex = 561
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label563
        '
        Me.Label563.Location = New System.Drawing.Point(252, 452)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(18, 18)
        Me.Label563.TabIndex = 562
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label564
        '
        Me.Label564.Location = New System.Drawing.Point(232, 452)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(18, 18)
        Me.Label564.TabIndex = 563
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label565
        '
        Me.Label565.Location = New System.Drawing.Point(212, 452)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(18, 18)
        Me.Label565.TabIndex = 564
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label566
        '
        Me.Label566.Location = New System.Drawing.Point(192, 452)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(18, 18)
        Me.Label566.TabIndex = 565
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label567
        '
        Me.Label567.Location = New System.Drawing.Point(172, 452)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(18, 18)
        Me.Label567.TabIndex = 566
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label568
        '
        Me.Label568.Location = New System.Drawing.Point(152, 452)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(18, 18)
        Me.Label568.TabIndex = 567
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label569
        '
        Me.Label569.Location = New System.Drawing.Point(132, 452)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(18, 18)
        Me.Label569.TabIndex = 568
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label570
        '
        Me.Label570.Location = New System.Drawing.Point(112, 452)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(18, 18)
        Me.Label570.TabIndex = 569
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label571
        '
        Me.Label571.Location = New System.Drawing.Point(92, 452)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(18, 18)
        Me.Label571.TabIndex = 570
        Me.Label571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label572
        '
        Me.Label572.Location = New System.Drawing.Point(72, 452)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(18, 18)
        Me.Label572.TabIndex = 571
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label573
        '
        Me.Label573.Location = New System.Drawing.Point(52, 452)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(18, 18)
        Me.Label573.TabIndex = 572
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label574
        '
        Me.Label574.Location = New System.Drawing.Point(32, 452)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(18, 18)
        Me.Label574.TabIndex = 573
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label575
        '
        Me.Label575.Location = New System.Drawing.Point(12, 452)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(18, 18)
        Me.Label575.TabIndex = 574
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label576
        '
        Me.Label576.Location = New System.Drawing.Point(492, 472)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(18, 18)
        Me.Label576.TabIndex = 575
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label577
        '
        Me.Label577.Location = New System.Drawing.Point(472, 472)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(18, 18)
        Me.Label577.TabIndex = 576
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label578
        '
        Me.Label578.Location = New System.Drawing.Point(452, 472)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(18, 18)
        Me.Label578.TabIndex = 577
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label579
        '
        Me.Label579.Location = New System.Drawing.Point(432, 472)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(18, 18)
        Me.Label579.TabIndex = 578
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label580
        '
        Me.Label580.Location = New System.Drawing.Point(412, 472)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(18, 18)
        Me.Label580.TabIndex = 579
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label581
        '
        Me.Label581.Location = New System.Drawing.Point(392, 472)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(18, 18)
        Me.Label581.TabIndex = 580
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label582
        '
        Me.Label582.Location = New System.Drawing.Point(372, 472)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(18, 18)
        Me.Label582.TabIndex = 581
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label583
        '
        Me.Label583.Location = New System.Drawing.Point(352, 472)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(18, 18)
        Me.Label583.TabIndex = 582
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label584
        '
        Me.Label584.Location = New System.Drawing.Point(332, 472)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(18, 18)
        Me.Label584.TabIndex = 583
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label585
        '
        Me.Label585.Location = New System.Drawing.Point(312, 472)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(18, 18)
        Me.Label585.TabIndex = 584
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label586
        '
        Me.Label586.Location = New System.Drawing.Point(292, 472)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(18, 18)
        Me.Label586.TabIndex = 585
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label587
        '
        Me.Label587.Location = New System.Drawing.Point(272, 472)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(18, 18)
        Me.Label587.TabIndex = 586
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label588
        '
        Me.Label588.Location = New System.Drawing.Point(252, 472)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(18, 18)
        Me.Label588.TabIndex = 587
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label589
        '
        Me.Label589.Location = New System.Drawing.Point(232, 472)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(18, 18)
        Me.Label589.TabIndex = 588
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label590
        '
        Me.Label590.Location = New System.Drawing.Point(212, 472)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(18, 18)
        Me.Label590.TabIndex = 589
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label591
        '
        Me.Label591.Location = New System.Drawing.Point(192, 472)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(18, 18)
        Me.Label591.TabIndex = 590
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label592
        '
        Me.Label592.Location = New System.Drawing.Point(172, 472)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(18, 18)
        Me.Label592.TabIndex = 591
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label593
        '
        Me.Label593.Location = New System.Drawing.Point(152, 472)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(18, 18)
        Me.Label593.TabIndex = 592
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label594
        '
        Me.Label594.Location = New System.Drawing.Point(132, 472)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(18, 18)
        Me.Label594.TabIndex = 593
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label595
        '
        Me.Label595.Location = New System.Drawing.Point(112, 472)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(18, 18)
        Me.Label595.TabIndex = 594
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label596
        '
        Me.Label596.Location = New System.Drawing.Point(92, 472)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(18, 18)
        Me.Label596.TabIndex = 595
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label597
        '
        Me.Label597.Location = New System.Drawing.Point(72, 472)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(18, 18)
        Me.Label597.TabIndex = 596
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label598
        '
        Me.Label598.Location = New System.Drawing.Point(52, 472)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(18, 18)
        Me.Label598.TabIndex = 597
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label599
        '
        Me.Label599.Location = New System.Drawing.Point(32, 472)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(18, 18)
        Me.Label599.TabIndex = 598
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label600
        '
        Me.Label600.Location = New System.Drawing.Point(12, 472)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(18, 18)
        Me.Label600.TabIndex = 599
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label601
        '
        Me.Label601.Location = New System.Drawing.Point(492, 492)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(18, 18)
        Me.Label601.TabIndex = 600
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label602
        '
        Me.Label602.Location = New System.Drawing.Point(472, 492)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(18, 18)
        Me.Label602.TabIndex = 601
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label603
        '
        Me.Label603.Location = New System.Drawing.Point(452, 492)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(18, 18)
        Me.Label603.TabIndex = 602
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label604
        '
        Me.Label604.Location = New System.Drawing.Point(432, 492)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(18, 18)
        Me.Label604.TabIndex = 603
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label605
        '
        Me.Label605.Location = New System.Drawing.Point(412, 492)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(18, 18)
        Me.Label605.TabIndex = 604
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label606
        '
        Me.Label606.Location = New System.Drawing.Point(392, 492)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(18, 18)
        Me.Label606.TabIndex = 605
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label607
        '
        Me.Label607.Location = New System.Drawing.Point(372, 492)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(18, 18)
        Me.Label607.TabIndex = 606
        Me.Label607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label608
        '
        Me.Label608.Location = New System.Drawing.Point(352, 492)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(18, 18)
        Me.Label608.TabIndex = 607
        Me.Label608.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label609
        '
        Me.Label609.Location = New System.Drawing.Point(332, 492)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(18, 18)
        Me.Label609.TabIndex = 608
        Me.Label609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label610
        '
        Me.Label610.Location = New System.Drawing.Point(312, 492)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(18, 18)
        Me.Label610.TabIndex = 609
        Me.Label610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label611
        '
        Me.Label611.Location = New System.Drawing.Point(292, 492)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(18, 18)
        Me.Label611.TabIndex = 610
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label612
        '
        Me.Label612.Location = New System.Drawing.Point(272, 492)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(18, 18)
        Me.Label612.TabIndex = 611
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label613
        '
        Me.Label613.Location = New System.Drawing.Point(252, 492)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(18, 18)
        Me.Label613.TabIndex = 612
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label614
        '
        Me.Label614.Location = New System.Drawing.Point(232, 492)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(18, 18)
        Me.Label614.TabIndex = 613
        Me.Label614.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label615
        '
        Me.Label615.Location = New System.Drawing.Point(212, 492)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(18, 18)
        Me.Label615.TabIndex = 614
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label616
        '
        Me.Label616.Location = New System.Drawing.Point(192, 492)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(18, 18)
        Me.Label616.TabIndex = 615
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label617
        '
        Me.Label617.Location = New System.Drawing.Point(172, 492)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(18, 18)
        Me.Label617.TabIndex = 616
        Me.Label617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label618
        '
        Me.Label618.Location = New System.Drawing.Point(152, 492)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(18, 18)
        Me.Label618.TabIndex = 617
        Me.Label618.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label619
        '
        Me.Label619.Location = New System.Drawing.Point(132, 492)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(18, 18)
        Me.Label619.TabIndex = 618
        Me.Label619.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label620
        '
        Me.Label620.Location = New System.Drawing.Point(112, 492)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(18, 18)
        Me.Label620.TabIndex = 619
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label621
        '
        Me.Label621.Location = New System.Drawing.Point(92, 492)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(18, 18)
        Me.Label621.TabIndex = 620
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label622
        '
        Me.Label622.Location = New System.Drawing.Point(72, 492)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(18, 18)
        Me.Label622.TabIndex = 621
        Me.Label622.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label623
        '
        Me.Label623.Location = New System.Drawing.Point(52, 492)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(18, 18)
        Me.Label623.TabIndex = 622
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label624
        '
        Me.Label624.Location = New System.Drawing.Point(32, 492)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(18, 18)
        Me.Label624.TabIndex = 623
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label625
        '
        Me.Label625.Location = New System.Drawing.Point(12, 492)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(18, 18)
        Me.Label625.TabIndex = 624
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label626
        '
        Me.Label626.Location = New System.Drawing.Point(492, 512)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(18, 18)
        Me.Label626.TabIndex = 625
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label627
        '
        Me.Label627.Location = New System.Drawing.Point(472, 512)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(18, 18)
        Me.Label627.TabIndex = 626
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label628
        '
        Me.Label628.Location = New System.Drawing.Point(452, 512)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(18, 18)
        Me.Label628.TabIndex = 627
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label629
        '
        Me.Label629.Location = New System.Drawing.Point(432, 512)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(18, 18)
        Me.Label629.TabIndex = 628
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label630
        '
        Me.Label630.Location = New System.Drawing.Point(412, 512)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(18, 18)
        Me.Label630.TabIndex = 629
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label631
        '
        Me.Label631.Location = New System.Drawing.Point(392, 512)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(18, 18)
        Me.Label631.TabIndex = 630
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label632
        '
        Me.Label632.Location = New System.Drawing.Point(372, 512)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(18, 18)
        Me.Label632.TabIndex = 631
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label633
        '
        Me.Label633.Location = New System.Drawing.Point(352, 512)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(18, 18)
        Me.Label633.TabIndex = 632
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label634
        '
        Me.Label634.Location = New System.Drawing.Point(332, 512)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(18, 18)
        Me.Label634.TabIndex = 633
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label635
        '
        Me.Label635.Location = New System.Drawing.Point(312, 512)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(18, 18)
        Me.Label635.TabIndex = 634
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label636
        '
        Me.Label636.Location = New System.Drawing.Point(292, 512)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(18, 18)
        Me.Label636.TabIndex = 635
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label637
        '
        Me.Label637.Location = New System.Drawing.Point(272, 512)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(18, 18)
        Me.Label637.TabIndex = 636
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label638
        '
        Me.Label638.Location = New System.Drawing.Point(252, 512)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(18, 18)
        Me.Label638.TabIndex = 637
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label639
        '
        Me.Label639.Location = New System.Drawing.Point(232, 512)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(18, 18)
        Me.Label639.TabIndex = 638
        Me.Label639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label640
        '
        Me.Label640.Location = New System.Drawing.Point(212, 512)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(18, 18)
        Me.Label640.TabIndex = 639
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label641
        '
        Me.Label641.Location = New System.Drawing.Point(192, 512)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(18, 18)
        Me.Label641.TabIndex = 640
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label642
        '
        Me.Label642.Location = New System.Drawing.Point(172, 512)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(18, 18)
        Me.Label642.TabIndex = 641
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label643
        '
        Me.Label643.Location = New System.Drawing.Point(152, 512)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(18, 18)
        Me.Label643.TabIndex = 642
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label644
        '
        Me.Label644.Location = New System.Drawing.Point(132, 512)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(18, 18)
        Me.Label644.TabIndex = 643
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label645
        '
        Me.Label645.Location = New System.Drawing.Point(112, 512)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(18, 18)
        Me.Label645.TabIndex = 644
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label646
        '
        Me.Label646.Location = New System.Drawing.Point(92, 512)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(18, 18)
        Me.Label646.TabIndex = 645
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label647
        '
        Me.Label647.Location = New System.Drawing.Point(72, 512)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(18, 18)
        Me.Label647.TabIndex = 646
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label648
        '
        Me.Label648.Location = New System.Drawing.Point(52, 512)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(18, 18)
        Me.Label648.TabIndex = 647
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label649
        '
        Me.Label649.Location = New System.Drawing.Point(32, 512)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(18, 18)
        Me.Label649.TabIndex = 648
        Me.Label649.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label650
        '
        Me.Label650.Location = New System.Drawing.Point(12, 512)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(18, 18)
        Me.Label650.TabIndex = 649
        Me.Label650.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label651
        '
        Me.Label651.Location = New System.Drawing.Point(492, 532)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(18, 18)
        Me.Label651.TabIndex = 650
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label652
        '
        Me.Label652.Location = New System.Drawing.Point(472, 532)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(18, 18)
        Me.Label652.TabIndex = 651
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label653
        '
        Me.Label653.Location = New System.Drawing.Point(452, 532)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(18, 18)
        Me.Label653.TabIndex = 652
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label654
        '
        Me.Label654.Location = New System.Drawing.Point(432, 532)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(18, 18)
        Me.Label654.TabIndex = 653
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label655
        '
        Me.Label655.Location = New System.Drawing.Point(412, 532)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(18, 18)
        Me.Label655.TabIndex = 654
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label656
        '
        Me.Label656.Location = New System.Drawing.Point(392, 532)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(18, 18)
        Me.Label656.TabIndex = 655
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label657
        '
        Me.Label657.Location = New System.Drawing.Point(372, 532)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(18, 18)
        Me.Label657.TabIndex = 656
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label658
        '
        Me.Label658.Location = New System.Drawing.Point(352, 532)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(18, 18)
        Me.Label658.TabIndex = 657
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label659
        '
        Me.Label659.Location = New System.Drawing.Point(332, 532)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(18, 18)
        Me.Label659.TabIndex = 658
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label660
        '
        Me.Label660.Location = New System.Drawing.Point(312, 532)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(18, 18)
        Me.Label660.TabIndex = 659
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label661
        '
        Me.Label661.Location = New System.Drawing.Point(292, 532)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(18, 18)
        Me.Label661.TabIndex = 660
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label662
        '
        Me.Label662.Location = New System.Drawing.Point(272, 532)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(18, 18)
        Me.Label662.TabIndex = 661
        Me.Label662.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label663
        '
        Me.Label663.Location = New System.Drawing.Point(252, 532)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(18, 18)
        Me.Label663.TabIndex = 662
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label664
        '
        Me.Label664.Location = New System.Drawing.Point(232, 532)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(18, 18)
        Me.Label664.TabIndex = 663
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label665
        '
        Me.Label665.Location = New System.Drawing.Point(212, 532)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(18, 18)
        Me.Label665.TabIndex = 664
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label666
        '
        Me.Label666.Location = New System.Drawing.Point(192, 532)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(18, 18)
        Me.Label666.TabIndex = 665
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label667
        '
        Me.Label667.Location = New System.Drawing.Point(172, 532)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(18, 18)
        Me.Label667.TabIndex = 666
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label668
        '
        Me.Label668.Location = New System.Drawing.Point(152, 532)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(18, 18)
        Me.Label668.TabIndex = 667
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label669
        '
        Me.Label669.Location = New System.Drawing.Point(132, 532)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(18, 18)
        Me.Label669.TabIndex = 668
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label670
        '
        Me.Label670.Location = New System.Drawing.Point(112, 532)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(18, 18)
        Me.Label670.TabIndex = 669
        Me.Label670.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label671
        '
        Me.Label671.Location = New System.Drawing.Point(92, 532)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(18, 18)
        Me.Label671.TabIndex = 670
        Me.Label671.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label672
        '
        Me.Label672.Location = New System.Drawing.Point(72, 532)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(18, 18)
        Me.Label672.TabIndex = 671
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label673
        '
        Me.Label673.Location = New System.Drawing.Point(52, 532)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(18, 18)
        Me.Label673.TabIndex = 672
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label674
        '
        Me.Label674.Location = New System.Drawing.Point(32, 532)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(18, 18)
        Me.Label674.TabIndex = 673
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label675
        '
        Me.Label675.Location = New System.Drawing.Point(12, 532)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(18, 18)
        Me.Label675.TabIndex = 674
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label676
        '
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(18, 18)
        Me.Label676.TabIndex = 675
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label676.Visible = False
        '
        'Label677
        '
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(18, 18)
        Me.Label677.TabIndex = 676
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label677.Visible = False
        '
        'Label678
        '
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(18, 18)
        Me.Label678.TabIndex = 677
        Me.Label678.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label678.Visible = False
        '
        'Label680
        '
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(18, 18)
        Me.Label680.TabIndex = 678
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label680.Visible = False
        '
        'Label681
        '
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(18, 18)
        Me.Label681.TabIndex = 679
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label681.Visible = False
        '
        'Label683
        '
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(18, 18)
        Me.Label683.TabIndex = 680
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label683.Visible = False
        '
        'Label684
        '
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(18, 18)
        Me.Label684.TabIndex = 681
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label684.Visible = False
        '
        'Label685
        '
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(18, 18)
        Me.Label685.TabIndex = 682
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label685.Visible = False
        '
        'Label686
        '
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(18, 18)
        Me.Label686.TabIndex = 683
        Me.Label686.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label686.Visible = False
        '
        'Label687
        '
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(18, 18)
        Me.Label687.TabIndex = 684
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label687.Visible = False
        '
        'Label688
        '
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(18, 18)
        Me.Label688.TabIndex = 685
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label688.Visible = False
        '
        'Label689
        '
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(18, 18)
        Me.Label689.TabIndex = 686
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label689.Visible = False
        '
        'Label690
        '
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(18, 18)
        Me.Label690.TabIndex = 687
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label690.Visible = False
        '
        'Label691
        '
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(18, 18)
        Me.Label691.TabIndex = 688
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label691.Visible = False
        '
        'Label692
        '
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(18, 18)
        Me.Label692.TabIndex = 689
        Me.Label692.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label692.Visible = False
        '
        'Label693
        '
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(18, 18)
        Me.Label693.TabIndex = 690
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label693.Visible = False
        '
        'Label694
        '
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(18, 18)
        Me.Label694.TabIndex = 691
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label694.Visible = False
        '
        'Label695
        '
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(18, 18)
        Me.Label695.TabIndex = 692
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label695.Visible = False
        '
        'Label696
        '
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(18, 18)
        Me.Label696.TabIndex = 693
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label696.Visible = False
        '
        'Label697
        '
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(18, 18)
        Me.Label697.TabIndex = 694
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label697.Visible = False
        '
        'Label698
        '
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(18, 18)
        Me.Label698.TabIndex = 695
        Me.Label698.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label698.Visible = False
        '
        'Label699
        '
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(18, 18)
        Me.Label699.TabIndex = 696
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label699.Visible = False
        '
        'Label700
        '
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(18, 18)
        Me.Label700.TabIndex = 697
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label700.Visible = False
        '
        'Label701
        '
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(18, 18)
        Me.Label701.TabIndex = 698
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label701.Visible = False
        '
        'Label702
        '
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(18, 18)
        Me.Label702.TabIndex = 699
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label702.Visible = False
        '
        'Label703
        '
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(18, 18)
        Me.Label703.TabIndex = 700
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label703.Visible = False
        '
        'Label704
        '
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(18, 18)
        Me.Label704.TabIndex = 701
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label704.Visible = False
        '
        'Label705
        '
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(18, 18)
        Me.Label705.TabIndex = 702
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label705.Visible = False
        '
        'Label706
        '
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(18, 18)
        Me.Label706.TabIndex = 703
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label706.Visible = False
        '
        'Label707
        '
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(18, 18)
        Me.Label707.TabIndex = 704
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label707.Visible = False
        '
        'Label708
        '
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(18, 18)
        Me.Label708.TabIndex = 705
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label708.Visible = False
        '
        'Label709
        '
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(18, 18)
        Me.Label709.TabIndex = 706
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label709.Visible = False
        '
        'Label710
        '
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(18, 18)
        Me.Label710.TabIndex = 707
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label710.Visible = False
        '
        'Label711
        '
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(18, 18)
        Me.Label711.TabIndex = 708
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label711.Visible = False
        '
        'Label712
        '
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(18, 18)
        Me.Label712.TabIndex = 709
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label712.Visible = False
        '
        'Label713
        '
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(18, 18)
        Me.Label713.TabIndex = 710
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label713.Visible = False
        '
        'Label714
        '
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(18, 18)
        Me.Label714.TabIndex = 711
        Me.Label714.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label714.Visible = False
        '
        'Label715
        '
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(18, 18)
        Me.Label715.TabIndex = 712
        Me.Label715.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label715.Visible = False
        '
        'Label716
        '
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(18, 18)
        Me.Label716.TabIndex = 713
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label716.Visible = False
        '
        'Label717
        '
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(18, 18)
        Me.Label717.TabIndex = 714
        Me.Label717.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label717.Visible = False
        '
        'Label718
        '
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(18, 18)
        Me.Label718.TabIndex = 715
        Me.Label718.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label718.Visible = False
        '
        'Label719
        '
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(18, 18)
        Me.Label719.TabIndex = 716
        Me.Label719.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label719.Visible = False
        '
        'Label720
        '
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(18, 18)
        Me.Label720.TabIndex = 717
        Me.Label720.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label720.Visible = False
        '
        'Label721
        '
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(18, 18)
        Me.Label721.TabIndex = 718
        Me.Label721.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label721.Visible = False
        '
        'Label722
        '
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(18, 18)
        Me.Label722.TabIndex = 719
        Me.Label722.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label722.Visible = False
        '
        'Label723
        '
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(18, 18)
        Me.Label723.TabIndex = 720
        Me.Label723.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label723.Visible = False
        '
        'Label724
        '
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(18, 18)
        Me.Label724.TabIndex = 721
        Me.Label724.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label724.Visible = False
        '
        'Label725
        '
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(18, 18)
        Me.Label725.TabIndex = 722
        Me.Label725.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label725.Visible = False
        '
        'Label726
        '
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(18, 18)
        Me.Label726.TabIndex = 723
        Me.Label726.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label726.Visible = False
        '
        'Label727
        '
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(18, 18)
        Me.Label727.TabIndex = 724
        Me.Label727.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label727.Visible = False
        '
        'Label728
        '
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(18, 18)
        Me.Label728.TabIndex = 725
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label728.Visible = False
        '
        'Label729
        '
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(18, 18)
        Me.Label729.TabIndex = 726
        Me.Label729.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label729.Visible = False
        '
        'Label730
        '
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(18, 18)
        Me.Label730.TabIndex = 727
        Me.Label730.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label730.Visible = False
        '
        'Label731
        '
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(18, 18)
        Me.Label731.TabIndex = 728
        Me.Label731.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label731.Visible = False
        '
        'Label732
        '
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(18, 18)
        Me.Label732.TabIndex = 729
        Me.Label732.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label732.Visible = False
        '
        'Zoom
        '
        Me.Zoom.LargeChange = 1
        Me.Zoom.Location = New System.Drawing.Point(530, 12)
        Me.Zoom.Maximum = 8
        Me.Zoom.Minimum = 3
        Me.Zoom.Name = "Zoom"
        Me.Zoom.Size = New System.Drawing.Size(200, 45)
        Me.Zoom.TabIndex = 730
        Me.Zoom.Value = 8
        '
        'AirButton
        '
        Me.AirButton.Location = New System.Drawing.Point(530, 60)
        Me.AirButton.Name = "AirButton"
        Me.AirButton.Size = New System.Drawing.Size(75, 23)
        Me.AirButton.TabIndex = 731
        Me.AirButton.Text = "Air"
        Me.AirButton.UseVisualStyleBackColor = False
        '
        'WaterButton
        '
        Me.WaterButton.Location = New System.Drawing.Point(610, 60)
        Me.WaterButton.Name = "WaterButton"
        Me.WaterButton.Size = New System.Drawing.Size(75, 23)
        Me.WaterButton.TabIndex = 732
        Me.WaterButton.Text = "Water"
        Me.WaterButton.UseVisualStyleBackColor = False
        '
        'EarthButton
        '
        Me.EarthButton.Location = New System.Drawing.Point(690, 60)
        Me.EarthButton.Name = "EarthButton"
        Me.EarthButton.Size = New System.Drawing.Size(75, 23)
        Me.EarthButton.TabIndex = 733
        Me.EarthButton.Text = "Earth"
        Me.EarthButton.UseVisualStyleBackColor = False
        '
        'FireButton
        '
        Me.FireButton.Location = New System.Drawing.Point(770, 60)
        Me.FireButton.Name = "FireButton"
        Me.FireButton.Size = New System.Drawing.Size(75, 23)
        Me.FireButton.TabIndex = 734
        Me.FireButton.Text = "Fire"
        Me.FireButton.UseVisualStyleBackColor = False
        '
        'SpiritButton
        '
        Me.SpiritButton.Location = New System.Drawing.Point(850, 60)
        Me.SpiritButton.Name = "SpiritButton"
        Me.SpiritButton.Size = New System.Drawing.Size(75, 23)
        Me.SpiritButton.TabIndex = 735
        Me.SpiritButton.Text = "Spirit"
        Me.SpiritButton.UseVisualStyleBackColor = False
        '
        'GoldenDawnButton
        '
        Me.GoldenDawnButton.Location = New System.Drawing.Point(530, 90)
        Me.GoldenDawnButton.Name = "GoldenDawnButton"
        Me.GoldenDawnButton.Size = New System.Drawing.Size(120, 23)
        Me.GoldenDawnButton.TabIndex = 736
        Me.GoldenDawnButton.Text = "Golden Dawn"
        Me.GoldenDawnButton.UseVisualStyleBackColor = True
        '
        'EnochianCheckBox
        '
        Me.EnochianCheckBox.AutoSize = True
        Me.EnochianCheckBox.Location = New System.Drawing.Point(665, 93)
        Me.EnochianCheckBox.Name = "EnochianCheckBox"
        Me.EnochianCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.EnochianCheckBox.TabIndex = 737
        Me.EnochianCheckBox.Text = "Enochian letters"
        Me.EnochianCheckBox.UseVisualStyleBackColor = True
        '
        'TitleOutput
        '
        Me.TitleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TitleOutput.Location = New System.Drawing.Point(530, 122)
        Me.TitleOutput.Name = "TitleOutput"
        Me.TitleOutput.Size = New System.Drawing.Size(450, 20)
        Me.TitleOutput.TabIndex = 738
        '
        'UserOutput
        '
        Me.UserOutput.Location = New System.Drawing.Point(530, 145)
        Me.UserOutput.Multiline = True
        Me.UserOutput.Name = "UserOutput"
        Me.UserOutput.ReadOnly = True
        Me.UserOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UserOutput.Size = New System.Drawing.Size(450, 130)
        Me.UserOutput.TabIndex = 739
        '
        'LocationBox
        '
        Me.LocationBox.Location = New System.Drawing.Point(530, 285)
        Me.LocationBox.Name = "LocationBox"
        Me.LocationBox.Size = New System.Drawing.Size(130, 20)
        Me.LocationBox.TabIndex = 740
        Me.LocationBox.Text = "Aegyptus"
        '
        'LatitudeLabel
        '
        Me.LatitudeLabel.Location = New System.Drawing.Point(530, 312)
        Me.LatitudeLabel.Name = "LatitudeLabel"
        Me.LatitudeLabel.Size = New System.Drawing.Size(60, 20)
        Me.LatitudeLabel.TabIndex = 741
        Me.LatitudeLabel.Text = "26°N"
        '
        'LongitudeLabel
        '
        Me.LongitudeLabel.Location = New System.Drawing.Point(600, 312)
        Me.LongitudeLabel.Name = "LongitudeLabel"
        Me.LongitudeLabel.Size = New System.Drawing.Size(60, 20)
        Me.LongitudeLabel.TabIndex = 742
        Me.LongitudeLabel.Text = "31°E"
        '
        'MapBox
        '
        Me.MapBox.BackColor = System.Drawing.Color.White
        Me.MapBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MapBox.Location = New System.Drawing.Point(680, 285)
        Me.MapBox.Name = "MapBox"
        Me.MapBox.Size = New System.Drawing.Size(180, 90)
        Me.MapBox.TabStop = False
        '
        'AethyrBar
        '
        Me.AethyrBar.LargeChange = 1
        Me.AethyrBar.Location = New System.Drawing.Point(530, 385)
        Me.AethyrBar.Maximum = 30
        Me.AethyrBar.Minimum = 1
        Me.AethyrBar.Name = "AethyrBar"
        Me.AethyrBar.Size = New System.Drawing.Size(200, 45)
        Me.AethyrBar.TabIndex = 744
        Me.AethyrBar.Value = 1
        '
        'KeyBar
        '
        Me.KeyBar.LargeChange = 1
        Me.KeyBar.Location = New System.Drawing.Point(530, 430)
        Me.KeyBar.Maximum = 19
        Me.KeyBar.Minimum = 1
        Me.KeyBar.Name = "KeyBar"
        Me.KeyBar.Size = New System.Drawing.Size(200, 45)
        Me.KeyBar.TabIndex = 745
        Me.KeyBar.Value = 1
        '
        'AethyrButton
        '
        Me.AethyrButton.Location = New System.Drawing.Point(740, 390)
        Me.AethyrButton.Name = "AethyrButton"
        Me.AethyrButton.Size = New System.Drawing.Size(75, 23)
        Me.AethyrButton.TabIndex = 746
        Me.AethyrButton.Text = "LIL"
        Me.AethyrButton.UseVisualStyleBackColor = True
        '
        'ClaveButton
        '
        Me.ClaveButton.Location = New System.Drawing.Point(740, 435)
        Me.ClaveButton.Name = "ClaveButton"
        Me.ClaveButton.Size = New System.Drawing.Size(75, 23)
        Me.ClaveButton.TabIndex = 747
        Me.ClaveButton.Text = "I"
        Me.ClaveButton.UseVisualStyleBackColor = True
        '
        'PlanetBox
        '
        Me.PlanetBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PlanetBox.FormattingEnabled = True
        Me.PlanetBox.Items.AddRange(New Object() {"MOON", "SATURN", "JUPITER", "MARS", "SUN", "VENUS", "MERCURY"})
        Me.PlanetBox.Location = New System.Drawing.Point(530, 480)
        Me.PlanetBox.Name = "PlanetBox"
        Me.PlanetBox.Size = New System.Drawing.Size(100, 21)
        Me.PlanetBox.TabIndex = 748
        '
        'PlanetLabel
        '
        Me.PlanetLabel.Location = New System.Drawing.Point(640, 483)
        Me.PlanetLabel.Name = "PlanetLabel"
        Me.PlanetLabel.Size = New System.Drawing.Size(150, 20)
        Me.PlanetLabel.TabIndex = 749
        '
        'PHour1
        '
        Me.PHour1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.PHour1.Location = New System.Drawing.Point(800, 480)
        Me.PHour1.Name = "PHour1"
        Me.PHour1.Size = New System.Drawing.Size(30, 24)
        Me.PHour1.TabIndex = 750
        '
        'SunriseLabel
        '
        Me.SunriseLabel.Location = New System.Drawing.Point(840, 483)
        Me.SunriseLabel.Name = "SunriseLabel"
        Me.SunriseLabel.Size = New System.Drawing.Size(70, 20)
        Me.SunriseLabel.TabIndex = 751
        '
        'SunsetLabel
        '
        Me.SunsetLabel.Location = New System.Drawing.Point(910, 483)
        Me.SunsetLabel.Name = "SunsetLabel"
        Me.SunsetLabel.Size = New System.Drawing.Size(70, 20)
        Me.SunsetLabel.TabIndex = 752
        '
        'PlanetBar
        '
        Me.PlanetBar.LargeChange = 1
        Me.PlanetBar.Location = New System.Drawing.Point(530, 505)
        Me.PlanetBar.Maximum = 7
        Me.PlanetBar.Minimum = 1
        Me.PlanetBar.Name = "PlanetBar"
        Me.PlanetBar.Size = New System.Drawing.Size(150, 45)
        Me.PlanetBar.TabIndex = 753
        Me.PlanetBar.Value = 1
        '
        'WeekdayBar
        '
        Me.WeekdayBar.LargeChange = 1
        Me.WeekdayBar.Location = New System.Drawing.Point(690, 505)
        Me.WeekdayBar.Maximum = 7
        Me.WeekdayBar.Minimum = 1
        Me.WeekdayBar.Name = "WeekdayBar"
        Me.WeekdayBar.Size = New System.Drawing.Size(150, 45)
        Me.WeekdayBar.TabIndex = 754
        Me.WeekdayBar.Value = 1
        '
        'DayLightCheckBox
        '
        Me.DayLightCheckBox.AutoSize = True
        Me.DayLightCheckBox.Location = New System.Drawing.Point(850, 507)
        Me.DayLightCheckBox.Name = "DayLightCheckBox"
        Me.DayLightCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.DayLightCheckBox.TabIndex = 755
        Me.DayLightCheckBox.Text = "Daylight saving"
        Me.DayLightCheckBox.UseVisualStyleBackColor = True
        '
        'TwentyFourHourCheckBox
        '
        Me.TwentyFourHourCheckBox.AutoSize = True
        Me.TwentyFourHourCheckBox.Location = New System.Drawing.Point(850, 530)
        Me.TwentyFourHourCheckBox.Name = "TwentyFourHourCheckBox"
        Me.TwentyFourHourCheckBox.Size = New System.Drawing.Size(90, 17)
        Me.TwentyFourHourCheckBox.TabIndex = 756
        Me.TwentyFourHourCheckBox.Text = "24-hour clock"
        Me.TwentyFourHourCheckBox.UseVisualStyleBackColor = True
        '
        'GematriaTableBox
        '
        Me.GematriaTableBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GematriaTableBox.FormattingEnabled = True
        Me.GematriaTableBox.Items.AddRange(New Object() {"GEMATRIC VALUE", "HEBREW TRANSLATION VALUE", "GREEK TRANSLATION VALUE", "ENGLISH TRANSLATION VALUE", "GOLDEN DAWN VALUE", "AURUM SOLIS", "ALEISTER CROWLEY VALUE"})
        Me.GematriaTableBox.Location = New System.Drawing.Point(530, 555)
        Me.GematriaTableBox.Name = "GematriaTableBox"
        Me.GematriaTableBox.Size = New System.Drawing.Size(200, 21)
        Me.GematriaTableBox.TabIndex = 757
        '
        'GematriaBox
        '
        Me.GematriaBox.Location = New System.Drawing.Point(740, 555)
        Me.GematriaBox.Name = "GematriaBox"
        Me.GematriaBox.Size = New System.Drawing.Size(150, 20)
        Me.GematriaBox.TabIndex = 758
        '
        'GematriaOutput
        '
        Me.GematriaOutput.Location = New System.Drawing.Point(900, 558)
        Me.GematriaOutput.Name = "GematriaOutput"
        Me.GematriaOutput.Size = New System.Drawing.Size(80, 20)
        Me.GematriaOutput.TabIndex = 759
        '
        'AnimationTimer
        '
        Me.AnimationTimer.Interval = 200
        '
        'MainForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1000, 590)
        Me.Controls.Add(Me.GematriaOutput)
        Me.Controls.Add(Me.GematriaBox)
        Me.Controls.Add(Me.GematriaTableBox)
        Me.Controls.Add(Me.TwentyFourHourCheckBox)
        Me.Controls.Add(Me.DayLightCheckBox)
        Me.Controls.Add(Me.WeekdayBar)
        Me.Controls.Add(Me.PlanetBar)
        Me.Controls.Add(Me.SunsetLabel)
        Me.Controls.Add(Me.SunriseLabel)
        Me.Controls.Add(Me.PHour1)
        Me.Controls.Add(Me.PlanetLabel)
        Me.Controls.Add(Me.PlanetBox)
        Me.Controls.Add(Me.ClaveButton)
        Me.Controls.Add(Me.AethyrButton)
        Me.Controls.Add(Me.KeyBar)
        Me.Controls.Add(Me.AethyrBar)
        Me.Controls.Add(Me.MapBox)
        Me.Controls.Add(Me.LongitudeLabel)
        Me.Controls.Add(Me.LatitudeLabel)
        Me.Controls.Add(Me.LocationBox)
        Me.Controls.Add(Me.UserOutput)
        Me.Controls.Add(Me.TitleOutput)
        Me.Controls.Add(Me.EnochianCheckBox)
        Me.Controls.Add(Me.GoldenDawnButton)
        Me.Controls.Add(Me.SpiritButton)
        Me.Controls.Add(Me.FireButton)
        Me.Controls.Add(Me.EarthButton)
        Me.Controls.Add(Me.WaterButton)
        Me.Controls.Add(Me.AirButton)
        Me.Controls.Add(Me.Zoom)
        Me.Controls.Add(Me.Label732)
        Me.Controls.Add(Me.Label731)
        Me.Controls.Add(Me.Label730)
        Me.Controls.Add(Me.Label729)
        Me.Controls.Add(Me.Label728)
        Me.Controls.Add(Me.Label727)
        Me.Controls.Add(Me.Label726)
        Me.Controls.Add(Me.Label725)
        Me.Controls.Add(Me.Label724)
        Me.Controls.Add(Me.Label723)
        Me.Controls.Add(Me.Label722)
        Me.Controls.Add(Me.Label721)
        Me.Controls.Add(Me.Label720)
        Me.Controls.Add(Me.Label719)
        Me.Controls.Add(Me.Label718)
        Me.Controls.Add(Me.Label717)
        Me.Controls.Add(Me.Label716)
        Me.Controls.Add(Me.Label715)
        Me.Controls.Add(Me.Label714)
        Me.Controls.Add(Me.Label713)
        Me.Controls.Add(Me.Label712)
        Me.Controls.Add(Me.Label711)
        Me.Controls.Add(Me.Label710)
        Me.Controls.Add(Me.Label709)
        Me.Controls.Add(Me.Label708)
        Me.Controls.Add(Me.Label707)
        Me.Controls.Add(Me.Label706)
        Me.Controls.Add(Me.Label705)
        Me.Controls.Add(Me.Label704)
        Me.Controls.Add(Me.Label703)
        Me.Controls.Add(Me.Label702)
        Me.Controls.Add(Me.Label701)
        Me.Controls.Add(Me.Label700)
        Me.Controls.Add(Me.Label699)
        Me.Controls.Add(Me.Label698)
        Me.Controls.Add(Me.Label697)
        Me.Controls.Add(Me.Label696)
        Me.Controls.Add(Me.Label695)
        Me.Controls.Add(Me.Label694)
        Me.Controls.Add(Me.Label693)
        Me.Controls.Add(Me.Label692)
        Me.Controls.Add(Me.Label691)
        Me.Controls.Add(Me.Label690)
        Me.Controls.Add(Me.Label689)
        Me.Controls.Add(Me.Label688)
        Me.Controls.Add(Me.Label687)
        Me.Controls.Add(Me.Label686)
        Me.Controls.Add(Me.Label685)
        Me.Controls.Add(Me.Label684)
        Me.Controls.Add(Me.Label683)
        Me.Controls.Add(Me.Label681)
        Me.Controls.Add(Me.Label680)
        Me.Controls.Add(Me.Label678)
        Me.Controls.Add(Me.Label677)
        Me.Controls.Add(Me.Label676)
        Me.Controls.Add(Me.Label675)
        Me.Controls.Add(Me.Label674)
        Me.Controls.Add(Me.Label673)
        Me.Controls.Add(Me.Label672)
        Me.Controls.Add(Me.Label671)
        Me.Controls.Add(Me.Label670)
        Me.Controls.Add(Me.Label669)
        Me.Controls.Add(Me.Label668)
        Me.Controls.Add(Me.Label667)
        Me.Controls.Add(Me.Label666)
        Me.Controls.Add(Me.Label665)
        Me.Controls.Add(Me.Label664)
        Me.Controls.Add(Me.Label663)
        Me.Controls.Add(Me.Label662)
        Me.Controls.Add(Me.Label661)
        Me.Controls.Add(Me.Label660)
        Me.Controls.Add(Me.Label659)
        Me.Controls.Add(Me.Label658)
        Me.Controls.Add(Me.Label657)
        Me.Controls.Add(Me.Label656)
        Me.Controls.Add(Me.Label655)
        Me.Controls.Add(Me.Label654)
        Me.Controls.Add(Me.Label653)
        Me.Controls.Add(Me.Label652)
        Me.Controls.Add(Me.Label651)
        Me.Controls.Add(Me.Label650)
        Me.Controls.Add(Me.Label649)
        Me.Controls.Add(Me.Label648)
        Me.Controls.Add(Me.Label647)
        Me.Controls.Add(Me.Label646)
        Me.Controls.Add(Me.Label645)
        Me.Controls.Add(Me.Label644)
        Me.Controls.Add(Me.Label643)
        Me.Controls.Add(Me.Label642)
        Me.Controls.Add(Me.Label641)
        Me.Controls.Add(Me.Label640)
        Me.Controls.Add(Me.Label639)
        Me.Controls.Add(Me.Label638)
        Me.Controls.Add(Me.Label637)
        Me.Controls.Add(Me.Label636)
        Me.Controls.Add(Me.Label635)
        Me.Controls.Add(Me.Label634)
        Me.Controls.Add(Me.Label633)
        Me.Controls.Add(Me.Label632)
        Me.Controls.Add(Me.Label631)
        Me.Controls.Add(Me.Label630)
        Me.Controls.Add(Me.Label629)
        Me.Controls.Add(Me.Label628)
        Me.Controls.Add(Me.Label627)
        Me.Controls.Add(Me.Label626)
        Me.Controls.Add(Me.Label625)
        Me.Controls.Add(Me.Label624)
        Me.Controls.Add(Me.Label623)
        Me.Controls.Add(Me.Label622)
        Me.Controls.Add(Me.Label621)
        Me.Controls.Add(Me.Label620)
        Me.Controls.Add(Me.Label619)
        Me.Controls.Add(Me.Label618)
        Me.Controls.Add(Me.Label617)
        Me.Controls.Add(Me.Label616)
        Me.Controls.Add(Me.Label615)
        Me.Controls.Add(Me.Label614)
        Me.Controls.Add(Me.Label613)
        Me.Controls.Add(Me.Label612)
        Me.Controls.Add(Me.Label611)
        Me.Controls.Add(Me.Label610)
        Me.Controls.Add(Me.Label609)
        Me.Controls.Add(Me.Label608)
        Me.Controls.Add(Me.Label607)
        Me.Controls.Add(Me.Label606)
        Me.Controls.Add(Me.Label605)
        Me.Controls.Add(Me.Label604)
        Me.Controls.Add(Me.Label603)
        Me.Controls.Add(Me.Label602)
        Me.Controls.Add(Me.Label601)
        Me.Controls.Add(Me.Label600)
        Me.Controls.Add(Me.Label599)
        Me.Controls.Add(Me.Label598)
        Me.Controls.Add(Me.Label597)
        Me.Controls.Add(Me.Label596)
        Me.Controls.Add(Me.Label595)
        Me.Controls.Add(Me.Label594)
        Me.Controls.Add(Me.Label593)
        Me.Controls.Add(Me.Label592)
        Me.Controls.Add(Me.Label591)
        Me.Controls.Add(Me.Label590)
        Me.Controls.Add(Me.Label589)
        Me.Controls.Add(Me.Label588)
        Me.Controls.Add(Me.Label587)
        Me.Controls.Add(Me.Label586)
        Me.Controls.Add(Me.Label585)
        Me.Controls.Add(Me.Label584)
        Me.Controls.Add(Me.Label583)
        Me.Controls.Add(Me.Label582)
        Me.Controls.Add(Me.Label581)
        Me.Controls.Add(Me.Label580)
        Me.Controls.Add(Me.Label579)
        Me.Controls.Add(Me.Label578)
        Me.Controls.Add(Me.Label577)
        Me.Controls.Add(Me.Label576)
        Me.Controls.Add(Me.Label575)
        Me.Controls.Add(Me.Label574)
        Me.Controls.Add(Me.Label573)
        Me.Controls.Add(Me.Label572)
        Me.Controls.Add(Me.Label571)
        Me.Controls.Add(Me.Label570)
        Me.Controls.Add(Me.Label569)
        Me.Controls.Add(Me.Label568)
        Me.Controls.Add(Me.Label567)
        Me.Controls.Add(Me.Label566)
        Me.Controls.Add(Me.Label565)
        Me.Controls.Add(Me.Label564)
        Me.Controls.Add(Me.Label563)
        Me.Controls.Add(Me.Label562)
        Me.Controls.Add(Me.Label561)
        Me.Controls.Add(Me.Label560)
        Me.Controls.Add(Me.Label559)
        Me.Controls.Add(Me.Label558)
        Me.Controls.Add(Me.Label557)
        Me.Controls.Add(Me.Label556)
        Me.Controls.Add(Me.Label555)
        Me.Controls.Add(Me.Label554)
        Me.Controls.Add(Me.Label553)
        Me.Controls.Add(Me.Label552)
        Me.Controls.Add(Me.Label551)
        Me.Controls.Add(Me.Label550)
        Me.Controls.Add(Me.Label549)
        Me.Controls.Add(Me.Label548)
        Me.Controls.Add(Me.Label547)
        Me.Controls.Add(Me.Label546)
        Me.Controls.Add(Me.Label545)
        Me.Controls.Add(Me.Label544)
        Me.Controls.Add(Me.Label543)
        Me.Controls.Add(Me.Label542)
        Me.Controls.Add(Me.Label541)
        Me.Controls.Add(Me.Label540)
        Me.Controls.Add(Me.Label539)
        Me.Controls.Add(Me.Label538)
        Me.Controls.Add(Me.Label537)
        Me.Controls.Add(Me.Label536)
        Me.Controls.Add(Me.Label535)
        Me.Controls.Add(Me.Label534)
        Me.Controls.Add(Me.Label533)
        Me.Controls.Add(Me.Label532)
        Me.Controls.Add(Me.Label531)
        Me.Controls.Add(Me.Label530)
        Me.Controls.Add(Me.Label529)
        Me.Controls.Add(Me.Label528)
        Me.Controls.Add(Me.Label527)
        Me.Controls.Add(Me.Label526)
        Me.Controls.Add(Me.Label525)
        Me.Controls.Add(Me.Label524)
        Me.Controls.Add(Me.Label523)
        Me.Controls.Add(Me.Label522)
        Me.Controls.Add(Me.Label521)
        Me.Controls.Add(Me.Label520)
        Me.Controls.Add(Me.Label519)
        Me.Controls.Add(Me.Label518)
        Me.Controls.Add(Me.Label517)
        Me.Controls.Add(Me.Label516)
        Me.Controls.Add(Me.Label515)
        Me.Controls.Add(Me.Label514)
        Me.Controls.Add(Me.Label513)
        Me.Controls.Add(Me.Label512)
        Me.Controls.Add(Me.Label511)
        Me.Controls.Add(Me.Label510)
        Me.Controls.Add(Me.Label509)
        Me.Controls.Add(Me.Label508)
        Me.Controls.Add(Me.Label507)
        Me.Controls.Add(Me.Label506)
        Me.Controls.Add(Me.Label505)
        Me.Controls.Add(Me.Label504)
        Me.Controls.Add(Me.Label503)
        Me.Controls.Add(Me.Label502)
        Me.Controls.Add(Me.Label501)
        Me.Controls.Add(Me.Label500)
        Me.Controls.Add(Me.Label499)
        Me.Controls.Add(Me.Label498)
        Me.Controls.Add(Me.Label497)
        Me.Controls.Add(Me.Label496)
        Me.Controls.Add(Me.Label495)
        Me.Controls.Add(Me.Label494)
        Me.Controls.Add(Me.Label493)
        Me.Controls.Add(Me.Label492)
        Me.Controls.Add(Me.Label491)
        Me.Controls.Add(Me.Label490)
        Me.Controls.Add(Me.Label489)
        Me.Controls.Add(Me.Label488)
        Me.Controls.Add(Me.Label487)
        Me.Controls.Add(Me.Label486)
        Me.Controls.Add(Me.Label485)
        Me.Controls.Add(Me.Label484)
        Me.Controls.Add(Me.Label483)
        Me.Controls.Add(Me.Label482)
        Me.Controls.Add(Me.Label481)
        Me.Controls.Add(Me.Label480)
        Me.Controls.Add(Me.Label479)
        Me.Controls.Add(Me.Label478)
        Me.Controls.Add(Me.Label477)
        Me.Controls.Add(Me.Label476)
        Me.Controls.Add(Me.Label475)
        Me.Controls.Add(Me.Label474)
        Me.Controls.Add(Me.Label473)
        Me.Controls.Add(Me.Label472)
        Me.Controls.Add(Me.Label471)
        Me.Controls.Add(Me.Label470)
        Me.Controls.Add(Me.Label469)
        Me.Controls.Add(Me.Label468)
        Me.Controls.Add(Me.Label467)
        Me.Controls.Add(Me.Label466)
        Me.Controls.Add(Me.Label465)
        Me.Controls.Add(Me.Label464)
        Me.Controls.Add(Me.Label463)
        Me.Controls.Add(Me.Label462)
        Me.Controls.Add(Me.Label461)
        Me.Controls.Add(Me.Label460)
        Me.Controls.Add(Me.Label459)
        Me.Controls.Add(Me.Label458)
        Me.Controls.Add(Me.Label457)
        Me.Controls.Add(Me.Label456)
        Me.Controls.Add(Me.Label455)
        Me.Controls.Add(Me.Label454)
        Me.Controls.Add(Me.Label453)
        Me.Controls.Add(Me.Label452)
        Me.Controls.Add(Me.Label451)
        Me.Controls.Add(Me.Label450)
        Me.Controls.Add(Me.Label449)
        Me.Controls.Add(Me.Label448)
        Me.Controls.Add(Me.Label447)
        Me.Controls.Add(Me.Label446)
        Me.Controls.Add(Me.Label445)
        Me.Controls.Add(Me.Label444)
        Me.Controls.Add(Me.Label443)
        Me.Controls.Add(Me.Label442)
        Me.Controls.Add(Me.Label441)
        Me.Controls.Add(Me.Label440)
        Me.Controls.Add(Me.Label439)
        Me.Controls.Add(Me.Label438)
        Me.Controls.Add(Me.Label437)
        Me.Controls.Add(Me.Label436)
        Me.Controls.Add(Me.Label435)
        Me.Controls.Add(Me.Label434)
        Me.Controls.Add(Me.Label433)
        Me.Controls.Add(Me.Label432)
        Me.Controls.Add(Me.Label431)
        Me.Controls.Add(Me.Label430)
        Me.Controls.Add(Me.Label429)
        Me.Controls.Add(Me.Label428)
        Me.Controls.Add(Me.Label427)
        Me.Controls.Add(Me.Label426)
        Me.Controls.Add(Me.Label425)
        Me.Controls.Add(Me.Label424)
        Me.Controls.Add(Me.Label423)
        Me.Controls.Add(Me.Label422)
        Me.Controls.Add(Me.Label421)
        Me.Controls.Add(Me.Label420)
        Me.Controls.Add(Me.Label419)
        Me.Controls.Add(Me.Label418)
        Me.Controls.Add(Me.Label417)
        Me.Controls.Add(Me.Label416)
        Me.Controls.Add(Me.Label415)
        Me.Controls.Add(Me.Label414)
        Me.Controls.Add(Me.Label413)
        Me.Controls.Add(Me.Label412)
        Me.Controls.Add(Me.Label411)
        Me.Controls.Add(Me.Label410)
        Me.Controls.Add(Me.Label409)
        Me.Controls.Add(Me.Label408)
        Me.Controls.Add(Me.Label407)
        Me.Controls.Add(Me.Label406)
        Me.Controls.Add(Me.Label405)
        Me.Controls.Add(Me.Label404)
        Me.Controls.Add(Me.Label403)
        Me.Controls.Add(Me.Label402)
        Me.Controls.Add(Me.Label401)
        Me.Controls.Add(Me.Label400)
        Me.Controls.Add(Me.Label399)
        Me.Controls.Add(Me.Label398)
        Me.Controls.Add(Me.Label397)
        Me.Controls.Add(Me.Label396)
        Me.Controls.Add(Me.Label395)
        Me.Controls.Add(Me.Label394)
        Me.Controls.Add(Me.Label393)
        Me.Controls.Add(Me.Label392)
        Me.Controls.Add(Me.Label391)
        Me.Controls.Add(Me.Label390)
        Me.Controls.Add(Me.Label389)
        Me.Controls.Add(Me.Label388)
        Me.Controls.Add(Me.Label387)
        Me.Controls.Add(Me.Label386)
        Me.Controls.Add(Me.Label385)
        Me.Controls.Add(Me.Label384)
        Me.Controls.Add(Me.Label383)
        Me.Controls.Add(Me.Label382)
        Me.Controls.Add(Me.Label381)
        Me.Controls.Add(Me.Label380)
        Me.Controls.Add(Me.Label379)
        Me.Controls.Add(Me.Label378)
        Me.Controls.Add(Me.Label377)
        Me.Controls.Add(Me.Label376)
        Me.Controls.Add(Me.Label375)
        Me.Controls.Add(Me.Label374)
        Me.Controls.Add(Me.Label373)
        Me.Controls.Add(Me.Label372)
        Me.Controls.Add(Me.Label371)
        Me.Controls.Add(Me.Label370)
        Me.Controls.Add(Me.Label369)
        Me.Controls.Add(Me.Label368)
        Me.Controls.Add(Me.Label367)
        Me.Controls.Add(Me.Label366)
        Me.Controls.Add(Me.Label365)
        Me.Controls.Add(Me.Label364)
        Me.Controls.Add(Me.Label363)
        Me.Controls.Add(Me.Label362)
        Me.Controls.Add(Me.Label361)
        Me.Controls.Add(Me.Label360)
        Me.Controls.Add(Me.Label359)
        Me.Controls.Add(Me.Label358)
        Me.Controls.Add(Me.Label357)
        Me.Controls.Add(Me.Label356)
        Me.Controls.Add(Me.Label355)
        Me.Controls.Add(Me.Label354)
        Me.Controls.Add(Me.Label353)
        Me.Controls.Add(Me.Label352)
        Me.Controls.Add(Me.Label351)
        Me.Controls.Add(Me.Label350)
        Me.Controls.Add(Me.Label349)
        Me.Controls.Add(Me.Label348)
        Me.Controls.Add(Me.Label347)
        Me.Controls.Add(Me.Label346)
        Me.Controls.Add(Me.Label345)
        Me.Controls.Add(Me.Label344)
        Me.Controls.Add(Me.Label343)
        Me.Controls.Add(Me.Label342)
        Me.Controls.Add(Me.Label341)
        Me.Controls.Add(Me.Label340)
        Me.Controls.Add(Me.Label339)
        Me.Controls.Add(Me.Label338)
        Me.Controls.Add(Me.Label337)
        Me.Controls.Add(Me.Label336)
        Me.Controls.Add(Me.Label335)
        Me.Controls.Add(Me.Label334)
        Me.Controls.Add(Me.Label333)
        Me.Controls.Add(Me.Label332)
        Me.Controls.Add(Me.Label331)
        Me.Controls.Add(Me.Label330)
        Me.Controls.Add(Me.Label329)
        Me.Controls.Add(Me.Label328)
        Me.Controls.Add(Me.Label327)
        Me.Controls.Add(Me.Label326)
        Me.Controls.Add(Me.Label325)
        Me.Controls.Add(Me.Label324)
        Me.Controls.Add(Me.Label323)
        Me.Controls.Add(Me.Label322)
        Me.Controls.Add(Me.Label321)
        Me.Controls.Add(Me.Label320)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.Label318)
        Me.Controls.Add(Me.Label317)
        Me.Controls.Add(Me.Label316)
        Me.Controls.Add(Me.Label315)
        Me.Controls.Add(Me.Label314)
        Me.Controls.Add(Me.Label313)
        Me.Controls.Add(Me.Label312)
        Me.Controls.Add(Me.Label311)
        Me.Controls.Add(Me.Label310)
        Me.Controls.Add(Me.Label309)
        Me.Controls.Add(Me.Label308)
        Me.Controls.Add(Me.Label307)
        Me.Controls.Add(Me.Label306)
        Me.Controls.Add(Me.Label305)
        Me.Controls.Add(Me.Label304)
        Me.Controls.Add(Me.Label303)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.Label301)
        Me.Controls.Add(Me.Label300)
        Me.Controls.Add(Me.Label299)
        Me.Controls.Add(Me.Label298)
        Me.Controls.Add(Me.Label297)
        Me.Controls.Add(Me.Label296)
        Me.Controls.Add(Me.Label295)
        Me.Controls.Add(Me.Label294)
        Me.Controls.Add(Me.Label293)
        Me.Controls.Add(Me.Label292)
        Me.Controls.Add(Me.Label291)
        Me.Controls.Add(Me.Label290)
        Me.Controls.Add(Me.Label289)
        Me.Controls.Add(Me.Label288)
        Me.Controls.Add(Me.Label287)
        Me.Controls.Add(Me.Label286)
        Me.Controls.Add(Me.Label285)
        Me.Controls.Add(Me.Label284)
        Me.Controls.Add(Me.Label283)
        Me.Controls.Add(Me.Label282)
        Me.Controls.Add(Me.Label281)
        Me.Controls.Add(Me.Label280)
        Me.Controls.Add(Me.Label279)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.Label277)
        Me.Controls.Add(Me.Label276)
        Me.Controls.Add(Me.Label275)
        Me.Controls.Add(Me.Label274)
        Me.Controls.Add(Me.Label273)
        Me.Controls.Add(Me.Label272)
        Me.Controls.Add(Me.Label271)
        Me.Controls.Add(Me.Label270)
        Me.Controls.Add(Me.Label269)
        Me.Controls.Add(Me.Label268)
        Me.Controls.Add(Me.Label267)
        Me.Controls.Add(Me.Label266)
        Me.Controls.Add(Me.Label265)
        Me.Controls.Add(Me.Label264)
        Me.Controls.Add(Me.Label263)
        Me.Controls.Add(Me.Label262)
        Me.Controls.Add(Me.Label261)
        Me.Controls.Add(Me.Label260)
        Me.Controls.Add(Me.Label259)
        Me.Controls.Add(Me.Label258)
        Me.Controls.Add(Me.Label257)
        Me.Controls.Add(Me.Label256)
        Me.Controls.Add(Me.Label255)
        Me.Controls.Add(Me.Label254)
        Me.Controls.Add(Me.Label253)
        Me.Controls.Add(Me.Label252)
        Me.Controls.Add(Me.Label251)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.Label247)
        Me.Controls.Add(Me.Label246)
        Me.Controls.Add(Me.Label245)
        Me.Controls.Add(Me.Label244)
        Me.Controls.Add(Me.Label243)
        Me.Controls.Add(Me.Label242)
        Me.Controls.Add(Me.Label241)
        Me.Controls.Add(Me.Label240)
        Me.Controls.Add(Me.Label239)
        Me.Controls.Add(Me.Label238)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.Label233)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.Label231)
        Me.Controls.Add(Me.Label230)
        Me.Controls.Add(Me.Label229)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.Label227)
        Me.Controls.Add(Me.Label226)
        Me.Controls.Add(Me.Label225)
        Me.Controls.Add(Me.Label224)
        Me.Controls.Add(Me.Label223)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.Label180)
        Me.Controls.Add(Me.Label179)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "MainForm"
        Me.Text = "Magick Lab"
        CType(Me.Zoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AethyrBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeyBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanetBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeekdayBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents Label348 As System.Windows.Forms.Label
    Friend WithEvents Label349 As System.Windows.Forms.Label
    Friend WithEvents Label350 As System.Windows.Forms.Label
    Friend WithEvents Label351 As System.Windows.Forms.Label
    Friend WithEvents Label352 As System.Windows.Forms.Label
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label359 As System.Windows.Forms.Label
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents Label471 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents Label527 As System.Windows.Forms.Label
    Friend WithEvents Label528 As System.Windows.Forms.Label
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents Label531 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label533 As System.Windows.Forms.Label
    Friend WithEvents Label534 As System.Windows.Forms.Label
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Label536 As System.Windows.Forms.Label
    Friend WithEvents Label537 As System.Windows.Forms.Label
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents Label539 As System.Windows.Forms.Label
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents Label541 As System.Windows.Forms.Label
    Friend WithEvents Label542 As System.Windows.Forms.Label
    Friend WithEvents Label543 As System.Windows.Forms.Label
    Friend WithEvents Label544 As System.Windows.Forms.Label
    Friend WithEvents Label545 As System.Windows.Forms.Label
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents Label547 As System.Windows.Forms.Label
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label550 As System.Windows.Forms.Label
    Friend WithEvents Label551 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label553 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents Label587 As System.Windows.Forms.Label
    Friend WithEvents Label588 As System.Windows.Forms.Label
    Friend WithEvents Label589 As System.Windows.Forms.Label
    Friend WithEvents Label590 As System.Windows.Forms.Label
    Friend WithEvents Label591 As System.Windows.Forms.Label
    Friend WithEvents Label592 As System.Windows.Forms.Label
    Friend WithEvents Label593 As System.Windows.Forms.Label
    Friend WithEvents Label594 As System.Windows.Forms.Label
    Friend WithEvents Label595 As System.Windows.Forms.Label
    Friend WithEvents Label596 As System.Windows.Forms.Label
    Friend WithEvents Label597 As System.Windows.Forms.Label
    Friend WithEvents Label598 As System.Windows.Forms.Label
    Friend WithEvents Label599 As System.Windows.Forms.Label
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Label606 As System.Windows.Forms.Label
    Friend WithEvents Label607 As System.Windows.Forms.Label
    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents Label609 As System.Windows.Forms.Label
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents Label611 As System.Windows.Forms.Label
    Friend WithEvents Label612 As System.Windows.Forms.Label
    Friend WithEvents Label613 As System.Windows.Forms.Label
    Friend WithEvents Label614 As System.Windows.Forms.Label
    Friend WithEvents Label615 As System.Windows.Forms.Label
    Friend WithEvents Label616 As System.Windows.Forms.Label
    Friend WithEvents Label617 As System.Windows.Forms.Label
    Friend WithEvents Label618 As System.Windows.Forms.Label
    Friend WithEvents Label619 As System.Windows.Forms.Label
    Friend WithEvents Label620 As System.Windows.Forms.Label
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents Label622 As System.Windows.Forms.Label
    Friend WithEvents Label623 As System.Windows.Forms.Label
    Friend WithEvents Label624 As System.Windows.Forms.Label
    Friend WithEvents Label625 As System.Windows.Forms.Label
    Friend WithEvents Label626 As System.Windows.Forms.Label
    Friend WithEvents Label627 As System.Windows.Forms.Label
    Friend WithEvents Label628 As System.Windows.Forms.Label
    Friend WithEvents Label629 As System.Windows.Forms.Label
    Friend WithEvents Label630 As System.Windows.Forms.Label
    Friend WithEvents Label631 As System.Windows.Forms.Label
    Friend WithEvents Label632 As System.Windows.Forms.Label
    Friend WithEvents Label633 As System.Windows.Forms.Label
    Friend WithEvents Label634 As System.Windows.Forms.Label
    Friend WithEvents Label635 As System.Windows.Forms.Label
    Friend WithEvents Label636 As System.Windows.Forms.Label
    Friend WithEvents Label637 As System.Windows.Forms.Label
    Friend WithEvents Label638 As System.Windows.Forms.Label
    Friend WithEvents Label639 As System.Windows.Forms.Label
    Friend WithEvents Label640 As System.Windows.Forms.Label
    Friend WithEvents Label641 As System.Windows.Forms.Label
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents Label643 As System.Windows.Forms.Label
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents Label646 As System.Windows.Forms.Label
    Friend WithEvents Label647 As System.Windows.Forms.Label
    Friend WithEvents Label648 As System.Windows.Forms.Label
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents Label651 As System.Windows.Forms.Label
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Label653 As System.Windows.Forms.Label
    Friend WithEvents Label654 As System.Windows.Forms.Label
    Friend WithEvents Label655 As System.Windows.Forms.Label
    Friend WithEvents Label656 As System.Windows.Forms.Label
    Friend WithEvents Label657 As System.Windows.Forms.Label
    Friend WithEvents Label658 As System.Windows.Forms.Label
    Friend WithEvents Label659 As System.Windows.Forms.Label
    Friend WithEvents Label660 As System.Windows.Forms.Label
    Friend WithEvents Label661 As System.Windows.Forms.Label
    Friend WithEvents Label662 As System.Windows.Forms.Label
    Friend WithEvents Label663 As System.Windows.Forms.Label
    Friend WithEvents Label664 As System.Windows.Forms.Label
    Friend WithEvents Label665 As System.Windows.Forms.Label
    Friend WithEvents Label666 As System.Windows.Forms.Label
    Friend WithEvents Label667 As System.Windows.Forms.Label
    Friend WithEvents Label668 As System.Windows.Forms.Label
    Friend WithEvents Label669 As System.Windows.Forms.Label
    Friend WithEvents Label670 As System.Windows.Forms.Label
    Friend WithEvents Label671 As System.Windows.Forms.Label
    Friend WithEvents Label672 As System.Windows.Forms.Label
    Friend WithEvents Label673 As System.Windows.Forms.Label
    Friend WithEvents Label674 As System.Windows.Forms.Label
    Friend WithEvents Label675 As System.Windows.Forms.Label
    Friend WithEvents Label676 As System.Windows.Forms.Label
    Friend WithEvents Label677 As System.Windows.Forms.Label
    Friend WithEvents Label678 As System.Windows.Forms.Label
    Friend WithEvents Label680 As System.Windows.Forms.Label
    Friend WithEvents Label681 As System.Windows.Forms.Label
    Friend WithEvents Label683 As System.Windows.Forms.Label
    Friend WithEvents Label684 As System.Windows.Forms.Label
    Friend WithEvents Label685 As System.Windows.Forms.Label
    Friend WithEvents Label686 As System.Windows.Forms.Label
    Friend WithEvents Label687 As System.Windows.Forms.Label
    Friend WithEvents Label688 As System.Windows.Forms.Label
    Friend WithEvents Label689 As System.Windows.Forms.Label
    Friend WithEvents Label690 As System.Windows.Forms.Label
    Friend WithEvents Label691 As System.Windows.Forms.Label
    Friend WithEvents Label692 As System.Windows.Forms.Label
    Friend WithEvents Label693 As System.Windows.Forms.Label
    Friend WithEvents Label694 As System.Windows.Forms.Label
    Friend WithEvents Label695 As System.Windows.Forms.Label
    Friend WithEvents Label696 As System.Windows.Forms.Label
    Friend WithEvents Label697 As System.Windows.Forms.Label
    Friend WithEvents Label698 As System.Windows.Forms.Label
    Friend WithEvents Label699 As System.Windows.Forms.Label
    Friend WithEvents Label700 As System.Windows.Forms.Label
    Friend WithEvents Label701 As System.Windows.Forms.Label
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents Label706 As System.Windows.Forms.Label
    Friend WithEvents Label707 As System.Windows.Forms.Label
    Friend WithEvents Label708 As System.Windows.Forms.Label
    Friend WithEvents Label709 As System.Windows.Forms.Label
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents Label711 As System.Windows.Forms.Label
    Friend WithEvents Label712 As System.Windows.Forms.Label
    Friend WithEvents Label713 As System.Windows.Forms.Label
    Friend WithEvents Label714 As System.Windows.Forms.Label
    Friend WithEvents Label715 As System.Windows.Forms.Label
    Friend WithEvents Label716 As System.Windows.Forms.Label
    Friend WithEvents Label717 As System.Windows.Forms.Label
    Friend WithEvents Label718 As System.Windows.Forms.Label
    Friend WithEvents Label719 As System.Windows.Forms.Label
    Friend WithEvents Label720 As System.Windows.Forms.Label
    Friend WithEvents Label721 As System.Windows.Forms.Label
    Friend WithEvents Label722 As System.Windows.Forms.Label
    Friend WithEvents Label723 As System.Windows.Forms.Label
    Friend WithEvents Label724 As System.Windows.Forms.Label
    Friend WithEvents Label725 As System.Windows.Forms.Label
    Friend WithEvents Label726 As System.Windows.Forms.Label
    Friend WithEvents Label727 As System.Windows.Forms.Label
    Friend WithEvents Label728 As System.Windows.Forms.Label
    Friend WithEvents Label729 As System.Windows.Forms.Label
    Friend WithEvents Label730 As System.Windows.Forms.Label
    Friend WithEvents Label731 As System.Windows.Forms.Label
    Friend WithEvents Label732 As System.Windows.Forms.Label
    Friend WithEvents Zoom As System.Windows.Forms.TrackBar
    Friend WithEvents AirButton As System.Windows.Forms.Button
    Friend WithEvents WaterButton As System.Windows.Forms.Button
    Friend WithEvents EarthButton As System.Windows.Forms.Button
    Friend WithEvents FireButton As System.Windows.Forms.Button
    Friend WithEvents SpiritButton As System.Windows.Forms.Button
    Friend WithEvents GoldenDawnButton As System.Windows.Forms.Button
    Friend WithEvents EnochianCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TitleOutput As System.Windows.Forms.Label
    Friend WithEvents UserOutput As System.Windows.Forms.TextBox
    Friend WithEvents LocationBox As System.Windows.Forms.TextBox
    Friend WithEvents LatitudeLabel As System.Windows.Forms.Label
    Friend WithEvents LongitudeLabel As System.Windows.Forms.Label
    Friend WithEvents MapBox As System.Windows.Forms.PictureBox
    Friend WithEvents AethyrBar As System.Windows.Forms.TrackBar
    Friend WithEvents KeyBar As System.Windows.Forms.TrackBar
    Friend WithEvents AethyrButton As System.Windows.Forms.Button
    Friend WithEvents ClaveButton As System.Windows.Forms.Button
    Friend WithEvents PlanetBox As System.Windows.Forms.ComboBox
    Friend WithEvents PlanetLabel As System.Windows.Forms.Label
    Friend WithEvents PHour1 As System.Windows.Forms.Label
    Friend WithEvents SunriseLabel As System.Windows.Forms.Label
    Friend WithEvents SunsetLabel As System.Windows.Forms.Label
    Friend WithEvents PlanetBar As System.Windows.Forms.TrackBar
    Friend WithEvents WeekdayBar As System.Windows.Forms.TrackBar
    Friend WithEvents DayLightCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TwentyFourHourCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GematriaTableBox As System.Windows.Forms.ComboBox
    Friend WithEvents GematriaBox As System.Windows.Forms.TextBox
    Friend WithEvents GematriaOutput As System.Windows.Forms.Label
    Friend WithEvents AnimationTimer As System.Windows.Forms.Timer
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
