Partial Module Module1

    ''' <summary>
    ''' Fills the module-level reference arrays from literals, then writes the tablet letters into
    ''' the grid through ChangeTextCell. Every array is used from index 1, and index 0 is never set
    ''' here. All values are fixed literals, so calling this again stores the same data once more.
    ''' Row must be filled before the final loop, which reads nothing else.
    ''' </summary>
    Public Sub FillTablet()
        ' Outer row counter for the final loop, running from 1 to 27.
        Dim X As Integer
        'ENOCHIAN KEYS TABLET -----------------------------------------------------
        Row(1) = "rZilafAYtlpaeTaOAdvptDnim"
        ' The space is a cell of its own, not padding. Removing it makes the row 24 characters
        ' long. Every character after it then moves one cell up, and the lowest cell of this row,
        ' 26, is never written.
        Row(2) = "ardZaidpaLam aabcooromebb"
        Row(3) = "czonsaroYavbxTogconxmalGm"
        ' Row(4) has no spaces, so each of its cells, 100 down to 76, gets a letter. LayOut puts
        ' cell 100 in the leftmost column ((100 - 1) Mod 25 is 24, giving x = 12), so each string
        ' reads left to right on screen.
        Row(4) = "ToiTtzoPacoCanhodDialeaoc"
        Row(5) = "SigasomrbznhrpatAxioVsPsN"
        Row(6) = "fmondaTdiaripSaaixaarVroi"
        ' The space is the 13th character, so it goes to cell 7 * 25 - 13 + 1 = 163, in the middle
        ' column that Spirit colours. Moving it by one place would put a letter in 163 and the
        ' space into Air's or Water's block.
        Row(7) = "oroibAhaozpi mpharslgaiol"
        Row(8) = "tNabrVixgasdhMamgloinLirx"
        ' Here too the space is the 13th character, so cell 9 * 25 - 12 = 213, another of Spirit's
        ' labels, receives it.
        Row(9) = "OiiitTpalOai olaaDngaTapa"
        Row(10) = "AbamoooaCucaCpaLcoidxPacn"
        Row(11) = "NaocOTtnprnTondazNziVaasa"
        Row(12) = "ocanmagotroimiidPonsdAspi"
        ' This is the last row above the middle row. Its 25th character goes to cell 13 * 25 - 25
        ' + 1 = 301, the lowest cell of Water's final pass. 301 is also the first number in
        ' PartiumTerrae entries 28 and 93.
        Row(13) = "ShialrapmzoxaxrinhtarndiL"
        ' This row holds five spaces. Each one counts toward the 25 and keeps the letters after it
        ' in their cells.
        Row(14) = "motib  aTnan nanTa  bitom"
        ' This is the first row below the middle row, cells 375 down to 351. Characters 1 to 12 go
        ' to 375 to 364, which Earth paints. Character 13 goes to 363, a Spirit label. Characters
        ' 14 to 25 go to 362 to 351, which Fire paints. Above the cross the first twelve
        ' characters of a row fall in Air's block; below it they fall in Earth's.
        Row(15) = "bOaZaRophaRaadonpaTdanVaa"
        Row(16) = "uNnaxoPSondnmoloaGeoobaua"
        Row(17) = "aigranoomaggoOPamnoVGmdnm"
        Row(18) = "orpmningbealCaplsTedecaop"
        ' The 13th character is a space, written to cell 19 * 25 - 12 = 463 in Spirit's column.
        Row(19) = "rsOnizirlemv scmioonAmlox"
        Row(20) = "izinrCziaMhlhVarsGdLbriap"
        ' The space again sits 13th and lands in cell 21 * 25 - 12 = 513, one of Spirit's labels.
        Row(21) = "MordialhCtGa oiPteaapDoce"
        Row(22) = "ROcamchiasomppsuacnrZirZa"
        Row(23) = "ArbizmiilpizrSiodaoinrzfm"
        Row(24) = "OpanalamSmaPadaltTdnadire"
        Row(25) = "dOloPinianbaxdixomonsiosp"
        ' The 13th-character space goes to cell 26 * 25 - 12 = 638, the last space of the middle
        ' column.
        Row(26) = "rxpaocsizixp OoDpziApanli"
        ' The last row fills cells 675 down to 651. 675 is the final Finale of Earth's loop and
        ' the top of the 1 to 675 loops in MainForm_Load, so a 28th row would address cells that
        ' LayOut does not place.
        Row(27) = "axtirVastrimergoannPACrar"
        ' Each entry is one letter followed by seven zero-padded three-digit numbers, 22
        ' characters in all, so a reader has to split it by position. Entry 1 gives W and then 10,
        ' 21, 33, 20, 45, 32, 31. The numbers are not sorted, so their order is part of the data.
        ' There are seven of them to go with the seven letters of each PTName.
        PartiumTerrae(1) = "W010021033020045032031"
        ' The letter sits at position 1, and the numbers start at position 2. Reading three
        ' characters at a time from there gives 51, 39, 50, 37, 38, 25 and 13. A read that began
        ' at position 1 would mix the letter into the first number.
        PartiumTerrae(2) = "W051039050037038025013"
        PartiumTerrae(3) = "W053066078077076065052"
        PartiumTerrae(4) = "W104091103102089090079"
        PartiumTerrae(5) = "W112111110123122109121"
        PartiumTerrae(6) = "W044043042041054055067"
        PartiumTerrae(7) = "W072071084095083082070"
        PartiumTerrae(8) = "W064075063062074073061"
        PartiumTerrae(9) = "W136148147146135134133"
        PartiumTerrae(10) = "W036047046058059048060"
        PartiumTerrae(11) = "W057056068069081080093"
        PartiumTerrae(12) = "W141140151152153154155"
        PartiumTerrae(13) = "W118130129142143156144"
        PartiumTerrae(14) = "W128116117106094105092"
        PartiumTerrae(15) = "W100087099086098097085"
        ' The prefix letters do not follow index ranges. W covers 1-15, 31-32, 65 and 88-91; F
        ' covers 16-27 and 33-42; A covers 43-64; E covers 66-87; S covers 28-30 and 92-95. Code
        ' that groups entries has to read the first character rather than rely on position.
        PartiumTerrae(16) = "F108119130117129128141"
        ' Number 1 appears here under F, and also in entries 89 (W), 54 (A) and 75 (E). So one
        ' number can fall under all four of those letters, and a number alone does not tell which
        ' letter it belongs to.
        PartiumTerrae(17) = "F003002014001013025037"
        PartiumTerrae(18) = "F089088087099111100112"
        ' Numbers are shared between entries: this list and entry 10 both contain 36, 47, 48, 59
        ' and 60. A cell number can therefore belong to more than one region.
        PartiumTerrae(19) = "F036047058071059048060"
        PartiumTerrae(20) = "F068080091104105106118"
        PartiumTerrae(21) = "F138125137124136123135"
        PartiumTerrae(22) = "F086085097098110109122"
        PartiumTerrae(23) = "F116103115114113127126"
        PartiumTerrae(24) = "F082070057069081093092"
        PartiumTerrae(25) = "F144132120131143156155"
        PartiumTerrae(26) = "F148147146134121133145"
        PartiumTerrae(27) = "F142154153152140139151"
        ' Under W, F, A and E the numbers never go above 156. The S entries here and at 92-95 run
        ' from 13 to 663, which still lies within the 1 to 675 numbering of the cells the final
        ' loop writes.
        PartiumTerrae(28) = "S301663613588563538488"
        PartiumTerrae(29) = "S438413388363339340341"
        PartiumTerrae(30) = "S342343346347348349350"
        PartiumTerrae(31) = "W096108107120119132131"
        PartiumTerrae(32) = "W125138139150149137124"
        PartiumTerrae(33) = "F035022010011012024023"
        PartiumTerrae(34) = "F007008009021033034046"
        PartiumTerrae(35) = "F020019006018031032045"
        PartiumTerrae(36) = "F053052065064063050051"
        PartiumTerrae(37) = "F029041040039038026027"
        PartiumTerrae(38) = "F066078077079090102101"
        PartiumTerrae(39) = "F076075074073061062049"
        PartiumTerrae(40) = "F044043042055056054067"
        PartiumTerrae(41) = "F072083094107096084095"
        PartiumTerrae(42) = "F030017005004015028016"
        PartiumTerrae(43) = "A066077078067054065076"
        PartiumTerrae(44) = "A095084096107094093105"
        PartiumTerrae(45) = "A045057056044055043042"
        PartiumTerrae(46) = "A112111110122123124136"
        PartiumTerrae(47) = "A015014026027039038050"
        PartiumTerrae(48) = "A156144143155154153152"
        PartiumTerrae(49) = "A060059058071070083072"
        PartiumTerrae(50) = "A006005018030029017004"
        PartiumTerrae(51) = "A048047036024012035046"
        PartiumTerrae(52) = "A132131119118130117106"
        PartiumTerrae(53) = "A021008007020032031019"
        PartiumTerrae(54) = "A028016003002001013025"
        PartiumTerrae(55) = "A121134135147146145133"
        PartiumTerrae(56) = "A079080092081082069068"
        PartiumTerrae(57) = "A128140139138151150149"
        PartiumTerrae(58) = "A011010009022023034033"
        PartiumTerrae(59) = "A041040053051064052063"
        PartiumTerrae(60) = "A103115104116129142141"
        PartiumTerrae(61) = "A037049061062075074087"
        PartiumTerrae(62) = "A127114113125126137148"
        PartiumTerrae(63) = "A091090089102101100088"
        PartiumTerrae(64) = "A099086073085098097109"
        ' With this entry, W has 22 entries (1-15, 31-32, 65, 88-91). F has 22 (16-27, 33-42), A
        ' has 22 (43-64) and E has 22 (66-87). Only S differs, with 7 (28-30, 92-95), for 95 in
        ' all.
        PartiumTerrae(65) = "W088101113114126127115"
        PartiumTerrae(66) = "E067079078066065053041"
        PartiumTerrae(67) = "E007019031030029028040"
        PartiumTerrae(68) = "E058057056055054045046"
        PartiumTerrae(69) = "E009008020032044043042"
        PartiumTerrae(70) = "E083082094093092080068"
        PartiumTerrae(71) = "E076077089088100099087"
        PartiumTerrae(72) = "E017016027026039051052"
        PartiumTerrae(73) = "E084072060071070069081"
        PartiumTerrae(74) = "E011012024036048047059"
        PartiumTerrae(75) = "E002001013025037038050"
        PartiumTerrae(76) = "E018006005004003015014"
        PartiumTerrae(77) = "E023035034033021022010"
        PartiumTerrae(78) = "E115116104091090101113"
        PartiumTerrae(79) = "E112124136125114103102"
        PartiumTerrae(80) = "E063064075062049061073"
        PartiumTerrae(81) = "E095107119118117105106"
        PartiumTerrae(82) = "E109121122123135134133"
        PartiumTerrae(83) = "E128140139127138126137"
        PartiumTerrae(84) = "E131143130129142141152"
        PartiumTerrae(85) = "E151150149148147146145"
        PartiumTerrae(86) = "E120132144156155154153"
        PartiumTerrae(87) = "E074086085097098110111"
        PartiumTerrae(88) = "W012011024035034022023"
        PartiumTerrae(89) = "W026015016003002001014"
        PartiumTerrae(90) = "W009008007019018006005"
        PartiumTerrae(91) = "W004017030029028040027"
        ' The colon puts two statements on one line, so the name of entry 92 is set here rather
        ' than with 93 to 95 below.
        PartiumTerrae(92) = "S656655550575225250101" : PTName(92) = "PARAOAN"
        ' These are the middle-column cells from 13 to 188, minus the space cells 38 and 163, plus
        ' 301 again. The order is kept as written.
        PartiumTerrae(93) = "S301013063088113138188"
        ' The list runs down the middle column from 238 to 313, then along row 14 from 337 down to
        ' 335. The order is not numeric.
        PartiumTerrae(94) = "S238263288313337336335"
        ' This list covers row 14 from 334 down to 326 but skips 332 and 331. Those two cells
        ' receive the spaces at characters 19 and 20 of Row(14).
        PartiumTerrae(95) = "S334333330329328327326"
        ' The names, servant counts, kings and earthly names of 93 to 95 repeat those of 28 to 30,
        ' but their cell lists above differ. Changing one set does not change the other.
        PTName(93) = "LEXARPH"
        PTName(94) = "COMANAN"
        PTName(95) = "TABITOM"
        ' The main PTServants run ends at 91, so these three values are the only ones stored for
        ' 93 to 95.
        PTServants(93) = 8880
        PTServants(94) = 1230
        PTServants(95) = 1617
        ' These values index AngelKing. 11 leads to ZINGGEN with Direction "W-R", 7 to ALPVDVS
        ' with "W-L", and 9 to ZARZILG with "E-R".
        PTAngelKing(93) = 11
        PTAngelKing(94) = 7
        PTAngelKing(95) = 9
        ' The place table further down turns Caspis into 42°N, 50°E and Germania into 51°N, 10°E.
        ' Trenam matches no case there, so entry 95 gets no coordinates.
        HumanName(93) = "Caspis"
        HumanName(94) = "Germania"
        HumanName(95) = "Trenam"


        ' PTName, PTServants, PTAngelKing and HumanName are parallel to PartiumTerrae: the same
        ' index describes the same region. Names are not unique: PACASNA is at both 5 and 32, and
        ' 28 to 30 reappear at 93 to 95. Look entries up by index, not by name. Every name is
        ' seven letters long.
        PTName(1) = "OCCODON"
        PTName(2) = "PASCOMB"
        PTName(3) = "VALGARS"
        PTName(4) = "DOAGNIS"
        PTName(5) = "PACASNA"
        PTName(6) = "DIALIVA"
        PTName(7) = "SAMAPHA"
        PTName(8) = "VIROOLI"
        PTName(9) = "ANDISPI"
        PTName(10) = "THOTANP"
        PTName(11) = "AXZIARG"
        PTName(12) = "POTHNIR"
        PTName(13) = "LAZDIXI"
        PTName(14) = "NOCAMAL"
        PTName(15) = "TIARPAX"
        PTName(16) = "SAXTOMP"
        ' The earthly name at index 17 is Vavaamp, the same letters as this PTName but in mixed
        ' case. Select Case compares whole strings, and the place table has no case for it, so
        ' entry 17 gets no coordinates.
        PTName(17) = "VAVAAMP"
        PTName(18) = "ZIRZIRD"
        PTName(19) = "OPMACAS"
        PTName(20) = "GENADOL"
        PTName(21) = "ASPIAON"
        PTName(22) = "ZAMFRES"
        PTName(23) = "TODNAON"
        PTName(24) = "PRISTAC"
        PTName(25) = "ODDIORG"
        PTName(26) = "CRALPIR"
        PTName(27) = "DOANZIN"
        PTName(28) = "LEXARPH"
        PTName(29) = "COMANAN"
        PTName(30) = "TABITOM"
        PTName(31) = "MOLPAND"
        PTName(32) = "PACASNA"
        PTName(33) = "DIALOIA"
        PTName(34) = "TAPAMAL"
        PTName(35) = "GEDOONS"
        PTName(36) = "AMBRIOL"
        PTName(37) = "GECAOND"
        PTName(38) = "LAPARIN"
        PTName(39) = "DOCEPAX"
        PTName(40) = "TEDOOND"
        PTName(41) = "VIVIPOS"
        PTName(42) = "OOANAMB"
        PTName(43) = "TAHAMDO"
        PTName(44) = "NOCIABI"
        PTName(45) = "TASTOXO"
        PTName(46) = "CUCARPT"
        PTName(47) = "LAVACON"
        PTName(48) = "SOCHIAL"
        PTName(49) = "SIGMORF"
        PTName(50) = "AYDROPT"
        PTName(51) = "TOCARZI"
        PTName(52) = "NABAOMI"
        PTName(53) = "ZAFASAI"
        PTName(54) = "YALPAMB"
        PTName(55) = "TORZOXI"
        PTName(56) = "ABRIOND"
        PTName(57) = "OMAGRAP"
        PTName(58) = "ZILDRON"
        PTName(59) = "PARZIBA"
        PTName(60) = "TOTOCAN"
        PTName(61) = "CHIRZPA"
        PTName(62) = "TOANTOM"
        PTName(63) = "VIXPALG"
        PTName(64) = "OZIDAIA"
        PTName(65) = "LAXDIZI"
        PTName(66) = "CALZIRG"
        PTName(67) = "RONOOMB"
        PTName(68) = "ONIZIMP"
        PTName(69) = "ZAXANIN"
        PTName(70) = "ORCAMIR"
        PTName(71) = "CHIALPS"
        PTName(72) = "SOAGEEL"
        PTName(73) = "MIRZIND"
        PTName(74) = "OBUAORS"
        PTName(75) = "RANGLAM"
        PTName(76) = "POPHAND"
        PTName(77) = "NIGRANA"
        PTName(78) = "BAZCHIM"
        PTName(79) = "SAZIAMI"
        PTName(80) = "MATHVLA"
        PTName(81) = "ORPANIB"
        PTName(82) = "LABNIXP"
        PTName(83) = "POCISNI"
        PTName(84) = "OXLOPAR"
        PTName(85) = "VASTRIM"
        PTName(86) = "ODRAXTI"
        PTName(87) = "GOMZIAM"
        PTName(88) = "TAOAGLA"
        PTName(89) = "GEMNIMB"
        PTName(90) = "ADVORPT"
        PTName(91) = "DOZINAL"
        ' Values are four-digit counts from 1230 to 9996, and they repeat between regions: 2360 is
        ' at 2 and 10, and 3620 is at 16, 26, 56 and 77. A count therefore does not identify a
        ' region.
        PTServants(1) = 7209
        PTServants(2) = 2360
        PTServants(3) = 5362
        PTServants(4) = 3636
        PTServants(5) = 2362
        PTServants(6) = 8962
        PTServants(7) = 4440
        PTServants(8) = 3660
        PTServants(9) = 9236
        PTServants(10) = 2360
        PTServants(11) = 3000
        PTServants(12) = 6300
        PTServants(13) = 8630
        PTServants(14) = 2306
        PTServants(15) = 5802
        PTServants(16) = 3620
        PTServants(17) = 9200
        PTServants(18) = 7220
        PTServants(19) = 6363
        PTServants(20) = 7706
        PTServants(21) = 6320
        PTServants(22) = 4362
        PTServants(23) = 7236
        PTServants(24) = 2302
        PTServants(25) = 9996
        PTServants(26) = 3620
        PTServants(27) = 4230
        PTServants(28) = 8880
        PTServants(29) = 1230
        PTServants(30) = 1617
        ' Entries 31, 32 and 33 repeat the counts of 4, 5 and 6 (3636, 2362, 8962). Entry 35
        ' repeats 7236 from 23 and 83, and 41 repeats 9236 from 9.
        PTServants(31) = 3636
        PTServants(32) = 2362
        PTServants(33) = 8962
        PTServants(34) = 3472
        PTServants(35) = 7236
        PTServants(36) = 5234
        PTServants(37) = 8111
        PTServants(38) = 3360
        PTServants(39) = 4213
        PTServants(40) = 2673
        PTServants(41) = 9236
        PTServants(42) = 8230
        ' Entries 43 and 44 hold the same count, 1367, side by side. They are separate
        ' assignments, so changing one leaves the other as it is.
        PTServants(43) = 1367
        PTServants(44) = 1367
        PTServants(45) = 1886
        PTServants(46) = 9920
        PTServants(47) = 9230
        PTServants(48) = 9240
        PTServants(49) = 7623
        PTServants(50) = 7132
        PTServants(51) = 2634
        PTServants(52) = 2346
        PTServants(53) = 7689
        PTServants(54) = 2634
        ' Entries 55 to 60 repeat the counts of 25 to 30 in the same order: 9996, 3620, 4230,
        ' 8880, 1230 and 1617.
        PTServants(55) = 9996
        PTServants(56) = 3620
        PTServants(57) = 4230
        PTServants(58) = 8880
        PTServants(59) = 1230
        PTServants(60) = 1617
        PTServants(61) = 5536
        PTServants(62) = 5635
        PTServants(63) = 5658
        PTServants(64) = 2232
        PTServants(65) = 2326
        PTServants(66) = 2237
        PTServants(67) = 7320
        PTServants(68) = 7262
        PTServants(69) = 7333
        PTServants(70) = 8200
        PTServants(71) = 8360
        PTServants(72) = 8236
        PTServants(73) = 5632
        PTServants(74) = 6333
        PTServants(75) = 6236
        PTServants(76) = 9232
        PTServants(77) = 3620
        PTServants(78) = 5637
        PTServants(79) = 7220
        PTServants(80) = 7560
        PTServants(81) = 7263
        PTServants(82) = 2630
        PTServants(83) = 7236
        PTServants(84) = 8200
        PTServants(85) = 9632
        PTServants(86) = 4236
        PTServants(87) = 7635
        PTServants(88) = 4632
        PTServants(89) = 9636
        PTServants(90) = 7632
        PTServants(91) = 5632


        ' Indexed 1 to 30 in step with Aethyr below, so AethyrServants(n) belongs to Aethyr(n).
        ' Values run from 4620 at 15 to 28390 at 16. Some repeat: 15960 is at 2 and 11, and 17389
        ' is at 17 and 18.
        AethyrServants(1) = 14931
        AethyrServants(2) = 15960
        AethyrServants(3) = 17296
        AethyrServants(4) = 11660
        AethyrServants(5) = 16738
        AethyrServants(6) = 20040
        AethyrServants(7) = 20389
        AethyrServants(8) = 13900
        AethyrServants(9) = 17846
        AethyrServants(10) = 11727
        AethyrServants(11) = 15960
        AethyrServants(12) = 15942
        AethyrServants(13) = 15684
        AethyrServants(14) = 20139
        AethyrServants(15) = 4620
        AethyrServants(16) = 28390
        AethyrServants(17) = 17389
        AethyrServants(18) = 17389
        AethyrServants(19) = 15358
        AethyrServants(20) = 14889
        AethyrServants(21) = 16829
        AethyrServants(22) = 6925
        AethyrServants(23) = 21915
        AethyrServants(24) = 24796
        AethyrServants(25) = 18201
        AethyrServants(26) = 18489
        AethyrServants(27) = 22043
        AethyrServants(28) = 18066
        AethyrServants(29) = 21503
        AethyrServants(30) = 27532

        ' Each value lies in 1 to 12, the same range as the twelve AngelKing entries filled below.
        ' A value outside that range would have no entry there.
        PTAngelKing(1) = 9
        PTAngelKing(2) = 11
        PTAngelKing(3) = 7
        PTAngelKing(4) = 4
        PTAngelKing(5) = 2
        PTAngelKing(6) = 2
        PTAngelKing(7) = 9
        PTAngelKing(8) = 7
        PTAngelKing(9) = 10
        PTAngelKing(10) = 10
        PTAngelKing(11) = 10
        PTAngelKing(12) = 12
        PTAngelKing(13) = 1
        PTAngelKing(14) = 7
        PTAngelKing(15) = 11
        PTAngelKing(16) = 5
        PTAngelKing(17) = 12
        PTAngelKing(18) = 5
        PTAngelKing(19) = 4
        PTAngelKing(20) = 3
        PTAngelKing(21) = 11
        PTAngelKing(22) = 5
        PTAngelKing(23) = 1
        PTAngelKing(24) = 9
        PTAngelKing(25) = 3
        PTAngelKing(26) = 10
        PTAngelKing(27) = 9
        ' 28 to 30 hold 11, 7 and 9, the same values set earlier for 93 to 95. The copies match
        ' here, just as their names and counts do.
        PTAngelKing(28) = 11
        PTAngelKing(29) = 7
        PTAngelKing(30) = 9
        PTAngelKing(31) = 10
        PTAngelKing(32) = 6
        PTAngelKing(33) = 3
        PTAngelKing(34) = 6
        PTAngelKing(35) = 8
        PTAngelKing(36) = 2
        PTAngelKing(37) = 10
        PTAngelKing(38) = 1
        PTAngelKing(39) = 7
        PTAngelKing(40) = 8
        PTAngelKing(41) = 7
        PTAngelKing(42) = 12
        PTAngelKing(43) = 9
        PTAngelKing(44) = 10
        PTAngelKing(45) = 12
        PTAngelKing(46) = 2
        PTAngelKing(47) = 3
        PTAngelKing(48) = 2
        PTAngelKing(49) = 2
        PTAngelKing(50) = 1
        PTAngelKing(51) = 9
        PTAngelKing(52) = 5
        PTAngelKing(53) = 7
        PTAngelKing(54) = 12
        ' 55 to 60 hold 12, 8, 11, 5, 3 and 7. Entries 25 to 30 hold 3, 10, 9, 11, 7 and 9. So
        ' equal servant counts do not mean the same king.
        PTAngelKing(55) = 12
        PTAngelKing(56) = 8
        PTAngelKing(57) = 11
        PTAngelKing(58) = 5
        PTAngelKing(59) = 3
        PTAngelKing(60) = 7
        PTAngelKing(61) = 12
        PTAngelKing(62) = 8
        PTAngelKing(63) = 6
        PTAngelKing(64) = 12
        PTAngelKing(65) = 1
        PTAngelKing(66) = 12
        PTAngelKing(67) = 4
        PTAngelKing(68) = 10
        PTAngelKing(69) = 11
        PTAngelKing(70) = 4
        PTAngelKing(71) = 10
        PTAngelKing(72) = 11
        PTAngelKing(73) = 4
        PTAngelKing(74) = 2
        PTAngelKing(75) = 12
        PTAngelKing(76) = 12
        PTAngelKing(77) = 8
        PTAngelKing(78) = 12
        PTAngelKing(79) = 2
        PTAngelKing(80) = 4
        PTAngelKing(81) = 8
        PTAngelKing(82) = 10
        PTAngelKing(83) = 9
        PTAngelKing(84) = 6
        PTAngelKing(85) = 3
        PTAngelKing(86) = 4
        PTAngelKing(87) = 12
        PTAngelKing(88) = 12
        PTAngelKing(89) = 4
        PTAngelKing(90) = 3
        PTAngelKing(91) = 6

        ' Names are stored exactly as written, including spaces, hyphens and the trailing tabs at
        ' 12 and 76. Cilicia appears at both 14 and 39, so the name alone does not identify a
        ' region.
        HumanName(1) = "Aegyptus"
        HumanName(2) = "Syria"
        HumanName(3) = "Mesopotamia"
        HumanName(4) = "Cappadocia"
        HumanName(5) = "Tuscia"
        HumanName(6) = "Parva"
        HumanName(7) = "Hyrcania"
        HumanName(8) = "Thracia"
        HumanName(9) = "Gosmam"
        HumanName(10) = "Thebaidi"
        HumanName(11) = "Parsadal"
        ' The vbTab is part of the stored value. This string is 6 characters long and does not
        ' equal plain "India" in a comparison; the same holds for "Gorsim" at 76.
        HumanName(12) = "India" & vbTab
        HumanName(13) = "Bactriane"
        HumanName(14) = "Cilicia"
        HumanName(15) = "Oxiana"
        HumanName(16) = "Numidia"
        ' This name, Vavaamp, has no case in the place table below, so LocationPlace(17) keeps
        ' whatever its fields held before the loop.
        HumanName(17) = "Vavaamp"
        HumanName(18) = "Parthia"
        HumanName(19) = "Getulia"
        HumanName(20) = "Arabia"
        HumanName(21) = "Phalagon"
        HumanName(22) = "Mantiana"
        HumanName(23) = "Soxia"
        HumanName(24) = "Gallia"
        HumanName(25) = "Illyria"
        HumanName(26) = "Sogdiana"
        HumanName(27) = "Lydia"
        HumanName(28) = "Caspis"
        HumanName(29) = "Germania"
        ' Trenam, here and at 95, has no case in the place table. Both entries get no coordinates,
        ' and DisplayMap draws no marker for them.
        HumanName(30) = "Trenam"
        HumanName(31) = "Bithynia"
        HumanName(32) = "Graecia"
        HumanName(33) = "Licia"
        HumanName(34) = "Onigap"
        HumanName(35) = "India Major"
        HumanName(36) = "Orcheny"
        HumanName(37) = "Achaia"
        HumanName(38) = "Armenia"
        ' This is the second Cilicia. The single "Cilicia" case in the place table gives it the
        ' same 37°N, 35°E as entry 14.
        HumanName(39) = "Cilicia"
        HumanName(40) = "Paphlagonia"
        HumanName(41) = "Phasiana"
        HumanName(42) = "Chaldei"
        HumanName(43) = "Itergi"
        HumanName(44) = "Macedonia"
        HumanName(45) = "Garamantica"
        HumanName(46) = "Sauromatica"
        HumanName(47) = "Aethiopia"
        HumanName(48) = "Fiacim"
        HumanName(49) = "Colchia"
        HumanName(50) = "Cireniaca"
        HumanName(51) = "Nasamonia"
        HumanName(52) = "Carthago"
        HumanName(53) = "Coxlant"
        HumanName(54) = "Idumea"
        HumanName(55) = "Parstavia"
        HumanName(56) = "Celtica"
        HumanName(57) = "Vinsan"
        HumanName(58) = "Tolpam"
        HumanName(59) = "Carcedonia"
        HumanName(60) = "Italia"
        HumanName(61) = "Brytania"
        HumanName(62) = "Phenices"
        HumanName(63) = "Comaginen"
        HumanName(64) = "Apulia"
        HumanName(65) = "Marmarcia"
        HumanName(66) = "Concava-Syria"
        HumanName(67) = "Gebal"
        HumanName(68) = "Elam"
        HumanName(69) = "Idunia"
        HumanName(70) = "Media"
        HumanName(71) = "Ariana"
        HumanName(72) = "Chaldea"
        ' Sericipopuli maps to 104°E, the largest longitude in the table. It still lies well
        ' inside the -180 to 180 span that DisplayMap spreads across the map width.
        HumanName(73) = "Sericipopuli"
        HumanName(74) = "Persia"
        HumanName(75) = "Gongatha"
        ' The place table has a case for "India" & vbTab but none for "Gorsim" & vbTab, so entry
        ' 76 gets no coordinates.
        HumanName(76) = "Gorsim" & vbTab
        HumanName(77) = "Hispania"
        HumanName(78) = "Pamphilia"
        HumanName(79) = "Oacidi"
        ' Babylon shares one case with Mesopotamia, so entries 3 and 80 both get 33°N, 44°E.
        HumanName(80) = "Babylon"
        HumanName(81) = "Median"
        HumanName(82) = "Idumian"
        HumanName(83) = "Felix Arabia"
        HumanName(84) = "Metagonitidim"
        HumanName(85) = "Assyria"
        HumanName(86) = "Affrica"
        HumanName(87) = "Bactriani"
        HumanName(88) = "Afran"
        HumanName(89) = "Phrygia"
        HumanName(90) = "Creta"
        HumanName(91) = "Mauritania"

        ' Whole degrees of each region whose earthly name is a known place. Unknown places stay empty.
        For X = 1 To 95
            ' Every matching case sets Latitude and Longitude together. DisplayMap draws a marker
            ' only when both are non-empty, so each matched place can be drawn.
            With LocationPlace(X)
                ' Each case compares whole strings, and the first matching case wins. A name
                ' carrying a trailing vbTab needs the tab in its case. Names that match nothing
                ' are left untouched, and so keep any values from an earlier run of this method.
                Select Case HumanName(X)
                    ' Worked through DisplayMap: Degrees takes Val("26°N"), which stops at the
                    ' degree sign and gives 26, and "31°E" gives 31. On a 360 by 180 map, the
                    ' marker's left is (31 + 180) / 360 * 360 - 3 = 208 and its top is (90 - 26) /
                    ' 180 * 180 - 3 = 61.
                    Case "Aegyptus" : .Latitude = "26°N" : .Longitude = "31°E"
                    Case "Syria" : .Latitude = "35°N" : .Longitude = "38°E"
                    ' Listing several names in one case gives them all the same coordinates. Here
                    ' Mesopotamia (3) and Babylon (80) share a point.
                    Case "Mesopotamia", "Babylon" : .Latitude = "33°N" : .Longitude = "44°E"
                    Case "Cappadocia" : .Latitude = "39°N" : .Longitude = "35°E"
                    Case "Tuscia" : .Latitude = "43°N" : .Longitude = "11°E"
                    Case "Hyrcania" : .Latitude = "37°N" : .Longitude = "54°E"
                    Case "Thracia" : .Latitude = "42°N" : .Longitude = "26°E"
                    Case "Thebaidi" : .Latitude = "26°N" : .Longitude = "33°E"
                    ' The vbTab is part of the case value, so the stored "India" & vbTab at 12
                    ' matches. Plain "India" would not.
                    Case "India" & vbTab : .Latitude = "22°N" : .Longitude = "79°E"
                    Case "India Major" : .Latitude = "20°N" : .Longitude = "78°E"
                    Case "Bactriane", "Bactriani" : .Latitude = "36°N" : .Longitude = "67°E"
                    ' Entries 14 and 39 both match this one case.
                    Case "Cilicia" : .Latitude = "37°N" : .Longitude = "35°E"
                    Case "Oxiana" : .Latitude = "39°N" : .Longitude = "64°E"
                    Case "Numidia" : .Latitude = "36°N" : .Longitude = "7°E"
                    Case "Parthia" : .Latitude = "36°N" : .Longitude = "58°E"
                    Case "Getulia" : .Latitude = "30°N" : .Longitude = "5°E"
                    Case "Arabia" : .Latitude = "24°N" : .Longitude = "45°E"
                    Case "Felix Arabia" : .Latitude = "15°N" : .Longitude = "45°E"
                    Case "Mantiana" : .Latitude = "37°N" : .Longitude = "46°E"
                    Case "Gallia" : .Latitude = "46°N" : .Longitude = "2°E"
                    Case "Celtica" : .Latitude = "47°N" : .Longitude = "3°E"
                    Case "Illyria" : .Latitude = "43°N" : .Longitude = "18°E"
                    Case "Sogdiana" : .Latitude = "40°N" : .Longitude = "67°E"
                    Case "Lydia" : .Latitude = "39°N" : .Longitude = "28°E"
                    Case "Caspis" : .Latitude = "42°N" : .Longitude = "50°E"
                    Case "Germania" : .Latitude = "51°N" : .Longitude = "10°E"
                    Case "Bithynia" : .Latitude = "40°N" : .Longitude = "30°E"
                    Case "Graecia" : .Latitude = "39°N" : .Longitude = "22°E"
                    Case "Achaia" : .Latitude = "38°N" : .Longitude = "22°E"
                    Case "Macedonia" : .Latitude = "41°N" : .Longitude = "22°E"
                    Case "Licia" : .Latitude = "36°N" : .Longitude = "30°E"
                    Case "Pamphilia" : .Latitude = "37°N" : .Longitude = "31°E"
                    Case "Phrygia" : .Latitude = "39°N" : .Longitude = "31°E"
                    Case "Paphlagonia" : .Latitude = "41°N" : .Longitude = "34°E"
                    Case "Armenia" : .Latitude = "40°N" : .Longitude = "45°E"
                    Case "Phasiana", "Colchia" : .Latitude = "42°N" : .Longitude = "42°E"
                    ' Chaldei (42) and Chaldea (72) are different strings that share one case and
                    ' one point.
                    Case "Chaldei", "Chaldea" : .Latitude = "31°N" : .Longitude = "46°E"
                    Case "Garamantica" : .Latitude = "26°N" : .Longitude = "13°E"
                    Case "Sauromatica" : .Latitude = "48°N" : .Longitude = "40°E"
                    Case "Aethiopia" : .Latitude = "12°N" : .Longitude = "38°E"
                    Case "Cireniaca" : .Latitude = "32°N" : .Longitude = "22°E"
                    Case "Nasamonia" : .Latitude = "30°N" : .Longitude = "19°E"
                    Case "Marmarcia" : .Latitude = "31°N" : .Longitude = "25°E"
                    ' Carthago (52) and Affrica (86) share these coordinates.
                    Case "Carthago", "Affrica" : .Latitude = "36°N" : .Longitude = "10°E"
                    Case "Idumea", "Idumian" : .Latitude = "31°N" : .Longitude = "35°E"
                    Case "Italia" : .Latitude = "42°N" : .Longitude = "12°E"
                    Case "Apulia" : .Latitude = "41°N" : .Longitude = "16°E"
                    ' A trailing W makes Degrees negative. "2°W" gives -2, so on a 360-wide map
                    ' the marker's left is (-2 + 180) / 360 * 360 - 3 = 175. Brytania's 54°N gives
                    ' a top of (90 - 54) - 3 = 33 on a 180-high map.
                    Case "Brytania" : .Latitude = "54°N" : .Longitude = "2°W"
                    Case "Hispania" : .Latitude = "40°N" : .Longitude = "4°W"
                    Case "Mauritania" : .Latitude = "33°N" : .Longitude = "6°W"
                    Case "Metagonitidim" : .Latitude = "35°N" : .Longitude = "5°W"
                    ' Three names share this case: Phenices (62), Concava-Syria (66) and Gebal
                    ' (67).
                    Case "Phenices", "Concava-Syria", "Gebal" : .Latitude = "34°N" : .Longitude = "36°E"
                    Case "Comaginen" : .Latitude = "38°N" : .Longitude = "38°E"
                    Case "Elam" : .Latitude = "32°N" : .Longitude = "48°E"
                    Case "Media", "Median" : .Latitude = "35°N" : .Longitude = "48°E"
                    Case "Ariana" : .Latitude = "33°N" : .Longitude = "62°E"
                    Case "Sericipopuli" : .Latitude = "36°N" : .Longitude = "104°E"
                    Case "Persia" : .Latitude = "30°N" : .Longitude = "53°E"
                    Case "Assyria" : .Latitude = "36°N" : .Longitude = "43°E"
                    ' This is the last case, and there is no Case Else. Names not listed fall
                    ' through without any assignment.
                    Case "Creta" : .Latitude = "35°N" : .Longitude = "25°E"
                End Select
            End With
        Next X

        ' Each line sets the three fields of one entry through colon-separated statements.
        ' Direction holds short codes such as "E" or "E-L" as plain strings, so any comparison has
        ' to use them exactly as written.
        AngelKing(1).Name = "OLPAGED" : AngelKing(1).Tribe = "Dan" : AngelKing(1).Direction = "E"
        AngelKing(2).Name = "ZIRACAH" : AngelKing(2).Tribe = "Reuben" : AngelKing(2).Direction = "S"
        ' "Judah" carries a trailing vbTab, so this Tribe is 6 characters long and does not equal
        ' "Judah" in a plain comparison.
        AngelKing(3).Name = "HONONOL" : AngelKing(3).Tribe = "Judah" & vbTab : AngelKing(3).Direction = "W"
        AngelKing(4).Name = "ZARNAAH" : AngelKing(4).Tribe = "Manasseh" : AngelKing(4).Direction = "N"
        AngelKing(5).Name = "GEBABAL" : AngelKing(5).Tribe = "Asher" : AngelKing(5).Direction = "E-L"
        AngelKing(6).Name = "ZVRCHOL" : AngelKing(6).Tribe = "Simeon" : AngelKing(6).Direction = "S-L"
        AngelKing(7).Name = "ALPVDVS" : AngelKing(7).Tribe = "Issachar" : AngelKing(7).Direction = "W-L"
        AngelKing(8).Name = "CADAAMP" : AngelKing(8).Tribe = "Benjamin" : AngelKing(8).Direction = "N-L"
        AngelKing(9).Name = "ZARZILG" : AngelKing(9).Tribe = "Naphtali" : AngelKing(9).Direction = "E-R"
        AngelKing(10).Name = "LAVAVOT" : AngelKing(10).Tribe = "Gad" : AngelKing(10).Direction = "S-R"
        AngelKing(11).Name = "ZINGGEN" : AngelKing(11).Tribe = "Zebulon" : AngelKing(11).Direction = "W-R"
        ' 12 is the highest value stored in PTAngelKing, so no region in this method points past
        ' this entry.
        AngelKing(12).Name = "ARFAOLG" : AngelKing(12).Tribe = "Ephraim" : AngelKing(12).Direction = "N-R"

        ' Assigned from 30 down to 1. Each index is set only once, so the order of these lines
        ' does not matter. Aethyr(1) is LIL and Aethyr(30) is TEX, and every name is three
        ' letters.
        Aethyr(30) = "TEX"
        Aethyr(29) = "RII"
        Aethyr(28) = "BAG"
        Aethyr(27) = "ZAA"
        Aethyr(26) = "DES"
        Aethyr(25) = "VTI"
        Aethyr(24) = "NIA"
        Aethyr(23) = "TOR"
        Aethyr(22) = "LIN"
        Aethyr(21) = "ASP"
        Aethyr(20) = "CHR"
        Aethyr(19) = "POP"
        Aethyr(18) = "ZEN"
        Aethyr(17) = "TAN"
        Aethyr(16) = "LEA"
        Aethyr(15) = "OXO"
        Aethyr(14) = "VTA"
        Aethyr(13) = "ZIM"
        Aethyr(12) = "LOE"
        Aethyr(11) = "ICH"
        Aethyr(10) = "ZAX"
        Aethyr(9) = "ZIP"
        Aethyr(8) = "ZID"
        Aethyr(7) = "DEO"
        Aethyr(6) = "MAZ"
        Aethyr(5) = "LIT"
        Aethyr(4) = "PAZ"
        Aethyr(3) = "ZOM"
        Aethyr(2) = "ARN"
        ' With AethyrBar at 1, AethyrButton shows "LIL", and AethyrButton_Click reports
        ' AethyrServants(1), 14931.
        Aethyr(1) = "LIL"

        ' EnochianCall, PhoneticCall and EnglishCall run from 1 to 19 in parallel: one index gives
        ' the same call in all three forms. Each is a single literal, so a double quote inside one
        ' would have to be doubled. Digits in the English text are part of the wording and are not
        ' read as values anywhere in this method.
        EnochianCall(1) = "Ol sonf vorsg, goho Iad balt, lansh calz vonpho:sobra z-ol ror i ta Nazpad Graa ta Malprg Ds hol-q Qaa nothoa zimz Od commah ta nobloh zien: Soba thil gnonp prge aldi Od vrbs oboleh grsam Casarm ohorela caba pir Od zonrensg cab erm Iadnah Pilah farzm zurza adna Ds gono Iadpil Ds hom Od toh Soba Ipam lu Ipamis Ds loholo vep zomd Poamal Od bogpa aai ta piap piamo-i od vaoan ZACARe c-a od ZAMRAM Odo cicle Qaa Zorge, Lap zirdo Noco MAD Hoath Iaida."
        ' The phonetic form is displayed second, between the Enochian and the English. Any text
        ' change here has to be matched by hand in the other two arrays for the same key.
        PhoneticCall(1) = "Ol sonuf vaoresaji, gohu IAD Balata, elanusaha caelazod: sobrazod-ol Roray i ta nazodapesad, Giraa ta maelpereji, das hoel-qo qaa notahoa zodimezod, od comemahe ta nobeloha zodien; soba tahil ginonupe pereje aladi, das vaurebes obolehe giresam. Causarem ohorela caba Pire: das zodonurenusagi cab: erem Iadanahe. Pilahe farezodem zodenurezoda adana gono Iadapiel das home-tohe: soba ipame lu ipamis: das sobolo vepe zodomeda poamal, od bogira aai ta piape Piamoel od Vaoan! Zodacare, eca, od zodameranu! odo cicale Qaa; zodoreje, lape zodiredo Noco Mada, Hoathahe I A I D A!"
        EnglishCall(1) = "I reign over you, says the God of Justice, in power exalted above the firmaments of wrath: in whose hands the Sun is as a sword and the Moon as a through thrusting fire: which measures your garments in the midst of my vestures, and trussed you together as the palms of my hands: whose seats I garnished with the fire of gathering, and beautified your garments with admiration. To whom I made a law to govern the holy ones and delivered you a rod with the ark of knowledge. Moreover you lifted up your voices and swore obedience and faith to him that lives and triumphs, whose beginning is not, nor end can not be, which shines as a flame in the midst of your palace, and reigns amongst you as the balance of righteousness and truth. Move, therefore, and show yourselves: open the Mysteries of your Creation: Be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        ' Hyphens and spacing inside the call are stored as typed. Nothing in this method splits
        ' the text on them.
        EnochianCall(2) = "Adgt v-pa-ah zongom fa-a-ip Sald vi-i-v L sobam I-al-prg I-za-zaz pi-adph cas-arma abramg ta talho paracleda Q-ta lors-l-q turbs ooge Baltch Giui chis lusd orri Od mi-calp chis bia ozongon Lap noan trof cors tage o-q manin Ia-i-don Torzu gohel ZACAR ca c-no-qod, ZAMRAN micalzo Od ozazm vrelp Lap zir Ioiad."
        PhoneticCall(2) = "Adagita vau-pa-ahe zodonugonu fa-a-ipe salada! Vi-i-vau el! Sobame ial-pereji i-zoda-zodazod pi-adapehe casarema aberameji ta ta-labo paracaleda qo-ta lores-el-qo turebesa ooge balatohe! Giui cahisa lusada oreri od micalapape cahisa bia ozodonugonu! lape noanu tarofe coresa tage o-quo maninu IA-I-DON. Torezodu! gohe-el, zodacare eca ca-no-quoda! zodameranu micalazodo od ozodazodame vaurelar; lape zodir IOIAD!"
        EnglishCall(2) = "Can the wings of the winds understand your voices of wonder, O you the second of the first, whom the burning flames have framed within the depth of my Jaws; whom I have prepared as Cups for a Wedding, or as the flowers in their beauty for the Chamber of righteousness. Stronger are your feet than the barren stone, and mightier are your voices than the manifold winds. For you are become a building such as is not, but in the mind of the All Powerful. Arise, says the First: Move therefore unto his Servants: Show yourselves in power: And make me a strong seething: for I am of him that lives for ever."
        EnochianCall(3) = "Micma goho Piad zir com-selh a zien biab Os Lon-doh Norz Chis othil Gigipah vnd-l chis ta-pu-im Q mos-pleh teloch Qui-i-n toltorg chis i chis ge m ozien dst brgda od torzul i li F ol balzarg, od aala Thiln Os ne ta ab dluga vomsarg lonsa cap-mi-ali vors cla homil cocasb fafen izizop od mi i noag de gnetaab vaun na-na-e-el panpir Malpirgi caosg Pild noan vnalah balt od vooan do o-i-ap MAD Goholor gohus amiran Micma Iehusoz ca-ca-com od do-o-a-in noar mi-ca-olz a-ai-om Casarmg gohia ZACAR vniglag od Im-ua-mar pugo plapli ananael Q a an."
        PhoneticCall(3) = "Micama! goho Pe-IAD! zodir com-selahe azodien biabe os-lon-dohe. Norezoda cahisa otahila Gigipahe; vaunudel-cahisa ta-pu-ime qo-mos-pelehe telocahe; qui-i-inu toltoregi cahisa i cahisaji em ozodien; dasata beregida od toreodul! Ili e-Ol balazodareji, od aala tahilanu-os netaabe: daluga vaomesareji elonusa cape-mi-ali vaoresa CALA homila; cocasabe fafenu izodizodope, od miinoagi de ginetaabe: vaunu na-na-e-el: panupire malapireji caosaji. Pilada noanu vaunalahe balata od-vaoan. Do-o-i-ape mada: goholore, gohus, amiranu! Micama! Yehusozod ca-ca-com, od do-o-a-inu noari micaolazoda a-ai-om. Casarameji gohia: Zodacare! Vaunigilaji! od im-ua-mar pugo pelapeli Ananael Qo-a-an."
        EnglishCall(3) = "Behold, says your god, I am a Circle on whose hands stand 12 Kingdoms: Six are the seats of Living Breath: the rest are as sharp sickles or the horns of death, wherein the Creatures of your earth are to are not, except mine own hand which sleep and shall rise. In the first I made you Stewards and placed you in 12 seats of government. giving unto every one of you power successively over 456, the true ages of time: to the intent that from your highest vessels and the corners of your governments you might work my power, pouring down the fires of life and increase continually on the earth: Thus you are become the skirts of Justice and Truth. In the Name of the same your God, lift up, I say, your selves. Behold his mercies flourish and Name is become mighty amongst us. In whom we say: Move, Descend, and apply yourselves unto us, as unto the partakers of the Secret Wisdom of your Creation."
        EnochianCall(4) = "Othil lasdi babge od dorpha Gohol G chis ge auauago cormp pd dsonf vi v-di-v Casarmi oali Map m Sobam ag cormpo c-rp-l Casarmg cro od zi chis od vgeg dst ca pi mali chis ca pi ma on Ionshin chis ta lo Cla Torgu Nor quasahi od F caosaga Bagle zi re nai ad Dsi od Apila Do o a ip Q-a-al ZACAR od ZAMRAN Obelisong rest-el aaf Nor-mo-lap."
        PhoneticCall(4) = "Otahil elasadi babaje, od dorepaha gohol: gi-cahisaje auauago coremepe peda, dasonuf vi-vau-di-vau? Casaremi oeli MEAPEME sobame agi coremepo carep-el: casaremeji caro-o-dazodi cahisa od vaugeji; dasata ca-pi-mali cahisa ca-pi-ma-on: od elonusahinu cahisa ta el-o CALAA. Torezodu nor-quasahi od fe-caosaga: Bagile zodir e-na-IAD: das iod apila! Do-o-a-ipe quo-A-AL, zodacare! Zodameranu obelisonugi resat-el aaf nor-mo-lapi!"
        EnglishCall(4) = "I have set my feet in the south and have looked about me, saying, are not the Thunders of increase numbered 33 which reign in the Second Angle? under whom I have placed 9639 whom none hath yet numbered but one, in whom the second beginning of things are and wax strong, which also successively are the number of time: and their powers are as the first 456. Arise, you Sons of pleasure, and visit the earth: for I am the Lord your God which is, and liveth. In the name of the Creator, Move and show yourselves as pleasant deliverers, That you may praise him amongst the sons of men."
        EnochianCall(5) = "Sa pah zimii du-i-v od noas ta-qu-a-nis adroch dorphal Ca osg od faonts peripsol tablior Casarm amipzi na zarth af od dlugar zizop z-lida caosagi tol torg od z-chis e si asch L ta vi u od iaod thild ds peral hubar Pe o al soba cormfa chis ta la vis od Q-co-casb Ca nils od Darbs Q a as Feth-ar-zi od bliora ia-ial ed nas cicles Bagle Ge iad i L."
        PhoneticCall(5) = "Sapahe zodimii du-i-be, od noasa ta qu-a-nis, adarocahe dorepehal caosagi od faonutas peripeso ta-be-liore. Casareme A-me-ipezodi na-zodaretahe AFA; od dalugare zodizodope zodelida caosaji tol-toregi; od zod-cahisa esiasacahe El ta-vi-vau; od iao-d tahilada das hubare PE-O-AL; soba coremefa cahisa ta Ela Vaulasa od Quo-Co-Casabe. Eca niisa od darebesa quo-a-asa: fetahe-ar-ezodi od beliora: ia-ial eda-nasa cicalesa; bagile Ge-iad I-el!"
        EnglishCall(5) = "The mighty sounds have entered in your 3rd Angle and are become as olives in your olive mount, looking with gladness upon the earth and dwelling in the brightness of the heavens as continual comforters. Unto whom I fastened pillars of gladness 19 and gave them vessels to water the earth with her creatures: and they are the brothers of the first and second and the beginning of their own seats which are garnished with continually burning lamps 69636 whose numbers are as the first, the ends, and your contents of time. Therefore come you and obey your creation: visit us in peace and comfort: Conclude us as receivers of your mysteries: for why? Our Lord and Mr is all One."
        EnochianCall(6) = "Gah s di u chis em micalzo pil zin sobam El harg mir babalon od obloc samvelg dlugar malprg arcaosgi od Acam canal so bol zar f-bliard caosgi od chis a ne tab od miam ta vi v od d Darsar sol peth bi en B ri ta od zacam g mi calzo sob ha hath trian Lu ia he odecrin MAD Q a a on."
        PhoneticCall(6) = "Gahe sa-div cahisa EM, micalazoda Pil-zodinu, sobam El haraji mir babalonu od obeloce samevelaji, dalagare malapereji ar-caosaji od ACAME canale, sobola zodare fabeliareda caosaji od cahisa aneta-na miame ta Viv od Da. Daresare Sol-petahe-bienu Be-ri-ta od zodacame ji-micalazodo: sob-ha-atahe tarianu luia-he od ecarinu MADA Qu-a-a-on!"
        EnglishCall(6) = "The spirits of your 4th Angle are Nine, Mighty in the firmament of waters: whom the first has planted a torment to the wicked and a garland to the righteous: giving unto them fiery darts to winnow the earth and 7699 continual Workmen whose courses visit with comfort the earth and are in government and continuance as the second and the third. Wherefore hearken unto my voice: I have talked of you and I move you in power and presence: whose Works shall be a song of honour and the praise of your God in your Creation."
        ' Of the Enochian calls, the first ten each end with their own wording. Only 11 to 18
        ' share a closing phrase.
        EnochianCall(7) = "R a as isalman para di zod oe cri ni aao ial purgah qui in enay butmon od in oas ni para dial casarmg vgear chirlan od zonac Lu cif tian cors to vaul zirn tol ha mi Soba Londoh od miam chis tad o des vmadea od pibliar Othil rit od miam C no quol Rit ZACAR, ZAMRAN oecrimi Q a dah od o mi ca olz aaiom Bagle pap nor id lugam lonshi od vmplif vgegi Bigliad."
        ' This literal holds en dashes, and the one at 630 holds a curly apostrophe. The file has
        ' to keep an encoding that stores these characters, or they are read back as different
        ' ones.
        PhoneticCall(7) = "Ra-asa isalamanu para-di-zoda oe-cari-mi aao iala-piregahe Qui-inu. Enai butamonu od inoasa NI pa-ra-diala. Casaremeji ujeare cahirelanu, od zodonace lucifatianu, caresa ta vavale-zodirenu tol-hami. Soba lonudohe od nuame cahisa ta Da o Desa vo-ma-dea od pi-beliare itahila rita od miame ca-ni-quola rita! Zodacare! Zodameranu! Iecarimi Quo-a-dahe od I-mica-ol-zododa aaiome. Bajireje papenore idalugama elonusahi–od umapelifa vau-ge-ji Bijil–IAD!"
        EnglishCall(7) = "The East is a house of virgins singing praises amongst the flames of first glory wherein the Lord hath opened his mouth: and they are become 28 living dwellings in whom the strength of man rejoices, and they are apparelled with ornaments of brightness such as work wonders on all creatures. Whose Kingdoms and continuance are as the Third and Fourth Strong Towers and places of comfort, The seats of Mercy and Continuance. O you Servants of Mercy: Move, Appear: sing praises unto the Creator and be mighty amongst us. For to this remembrance is given power and our strength waxes strong in our Comforter."
        EnochianCall(8) = "Bazmelo i ta pi ripson oln Na za vabh ox casarmg vran Chis vgeg dsa bramig bal to ha goho i ad solamian trian ta lol cis A ba i uo nin od a zi agi er rior Ir gil chis da ds pa a ox bufd Caosgo ds chis odi puran teloah cacrg isalman loncho od Vouina carbaf Niiso Bagle auauaga gohon Niiso bagle momao siaion od mabza Iad o i as mo mar poilp Niis ZAMRAN ci a o fi caosgo od bliors od corsi ta a bra mig."
        PhoneticCall(8) = "Bazodemelo i ta pi-ripesonu olanu Na-zodavabebe OX. Casaremeji varanu cahisa vaugeji asa berameji balatoha: goho IAD. Soba miame tarianu ta Iolacis Abaivoninu od azodiajiere riore. Irejila cahisa da das pa-aox busada Caosago, das cahisa od ipuranu telocahe cacureji oisalamahe lonucaho od Vovina carebafe? NIISO! bagile avavago hohon. NIISO! bagile momao siaionu, od mabezoda IAD oi asa-momare poilape. NIIASA! Zodameranu ciaosi caosago od belioresa od coresi ta a beramiji."
        EnglishCall(8) = "The Midday, the first, is as the third heaven made of Hyacinth Pillars 26: in whom the Elders are become strong which I have prepared for my own righteousness says the Lord: whose long continuance shall be as bucklers to the stooping Dragon and like unto the harvest of a Widow. How many are there which remain in the glory of the earth, which are, and shall not see death, until this house fall and the Dragon sink? Come away, for the Thunders have spoken: Come away, for the Crowns of the Temple and the coat of him that is, was, and shall be crowned, are divided. Come, appear to the terror of the earth and to our comfort and of such as are prepared."
        EnochianCall(9) = "Mica oli bransg prgel napta ialpor ds brin efafafe P vonpho o l a ni od obza Sobca v pa ah chis tatan od tra nan balye a lar lusda so boln od chis hol q C no quo di cial v nal aldon mom caosgo ta las ollor gnay limlal Amma chiis Sobca madrid z chis ooanoan chiis auiny dril pi caosgin od od butmoni parm zum vi C nila Daziz e thamz a-childao od mirc ozol chis pi di a i Collal Vl ci nin a sobam v cim Bagle Iab baltoh chirlan par Niiso od ip ofafafe Bagle acosasb icorsca unig blior."
        PhoneticCall(9) = "Micaoli beranusaji perejala napeta ialapore, das barinu efafaje PE vaunupeho olani od obezoda, soba-ca upaahe cahisa tatanu od tarananu balie, alare busada so-bolunu od cahisa hoel-qo ca-no-quodi CIAL. Vaunesa aladonu mom caosago ta iasa olalore ginai limelala. Amema cahisa sobra madarida zod cahisa! Ooa moanu cahisa avini darilapi caosajinu: od butamoni pareme zodumebi canilu. Dazodisa etahamezoda cahisa dao, od mireka ozodola cahisa pidiai Colalala. Ul ci ninu a sabame ucime. Bajile? IAD BALATOHE cahirelanu pare! NIISO! od upe ofafafe; bajile a-cocasahe icoresaka a uniji beliore."
        EnglishCall(9) = "A mighty guard of fire with two edged swords flaming, which have Vials 8 of Wrath for two times and a half: whose wings are of wormwood and of the marrow of salt, have settled their feet in the West and are measured with their Ministers 9996. These gather up the moss of the earth as the rich man doth his treasure: cursed are they whose iniquities they are in their eyes are millstones greater then the earth, and from their mouths run seas of blood: their heads are covered with diamond, and upon their heads are marble sleeves. Happy is he on whom they frown not. For why? The God of righteousness rejoices in them! Come away, and not your Vials, for the time is such as requires comfort."
        EnochianCall(10) = "Coraxo chis cormp od blans Liucal aziazor paeb soba lilonon chis virq op eophan od salbrox cynixir faboan U nal chis Coust ds saox co casg ol oanio yor eors vohim gizyax od math cocasg plo si molui ds pa ge ip larag om droln matorb cocasb emna L patralx yolci math nomig momons olora gnay angelard Ohio ohio ohio ohio ohio ohio noib ohio caosgon Bagle madrid i zirop chiso drilpa Niiso crip ip nidali."
        PhoneticCall(10) = "Coraxo cahisa coremepe, od belanusa Lucala azodia-zodore paebe Soba iisononu cahisa uirequo OPE copehanu od racalire maasi bajile caosagi; das yalaponu dosiji od basajime; od ox ex dazodisa siatarisa od salaberoxa cynuxire faboanu. Vaunala cahisa conusata das DAOX cocasa ol Oanio yore vohima ol jizodyzoda od eoresa cocasaji pelosi molui das pajeipe, laraji same darolanu matorebe cocasaji emena. El pataralaxa yolaci matabe nomiji mononusa olora jinayo anujelareda. Ohyo! ohyo! ohyo! ohyo! ohyo! ohyo! noibe Ohyo! caosagonu! Bajile madarida i zodirope cahiso darisapa! NIISO! caripe ipe nidali!"
        EnglishCall(10) = "The Thunders of Judgment and Wrath are numbered and are harboured in the North in the likeness of an oak, whose branches are Nests 22 of Lamentation and Weeping laid up for the earth, which burn night and day: and vomit out the heads of scorpions and live sulphur mingled with poison. These are the Thunders that 5678 times in ye 24th part of a moment roar, with a hundred mighty earthquakes and a thousand times as many surges, which rest not nor know any echoing time between. One rock brings forth 1000, even as the heart of man does his thoughts. Wo, Wo, Wo, Wo, Wo, Wo, yea Wo be to the earth! For her iniquity is, was and shall be great! Come away: but not your noises."
        ' From here to 18, each Enochian call ends with a closing phrase built on "odo cicle Qaa"
        ' and "zorge, lap zirdo noco MAD". Its commas and capitals differ between calls, so a text
        ' search for that ending has to allow for the variants.
        EnochianCall(11) = "Ox i ay al holdo od zirom O Coraxo ds zddar ra asy od vab zir comliax od ba hal Niiso salman teloch Casar man holq od ti ta z-chis soba cormf i ga Niisa Bagle abramg noncp ZACARe ca od ZAMRAN odo cicle qaa Zorge lap zirdo noco Mad Hoath Iaida."
        PhoneticCall(11) = "Oxiayala holado, od zodirome O coraxo das zodiladare raasyo. Od vabezodire cameliaxa od bahala: NIISO! salamanu telocahe! Casaremanu hoel-qo, od ti ta zod cahisa soba coremefa i ga. NIISA! bagile aberameji nonucape. Zodacare eca od Zodameranu! odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A!"
        ' This ending matches the close of EnglishCall(1) apart from the comma after "Move".
        EnglishCall(11) = "The Mighty Seat groaned and they were 5 thunders which flew into the East: and the Eagle spoke and cried with a loud voice, Come away: and they gathered themselves together and became the house of death of whom it is measured and it is as they are, whose number is 31. Come away, for I have prepared for you. Move therefore, and show yourselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(12) = "Nonci dsonf Babage od chis ob hubaio tibibp allar atraah od ef drix fafen Mian ar E nay ovof soba do o a in aai i VONPH ZACAR gohus od ZAMRAM odo cicle Qaa Zorge, lap zirdo noco MAD Hoath Iaida."
        PhoneticCall(12) = "Nonuci dasonuf Babaje od cahisa OB hubaio tibibipe: alalare ataraahe od ef! Darix fafenu MIANU ar Enayo ovof! Soba dooainu aai i VONUPEHE. Zodacare, gohusa, od Zodameranu. Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A!"
        EnglishCall(12) = "O you that reign in the South and are 28, The Lanterns of Sorrow, bind up your girdles and visit us. Bring down your train 3663 that the Lord may be magnified, whose name amongst you is Wrath. Move, I say, and show yourselves: open ye Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(13) = "Napeai Babgen ds brin vx ooaona lring vonph doalim eolis ollog orsba ds chis affa Micma isro MAD od Lonshitox ds ivmd aai GROSB ZACAR od ZAMRAN, odo cicle Qaa, zorge, lap zirdo noco MAD Hoath Iaida."
        PhoneticCall(13) = "Napeai Babajehe das berinu VAX ooaona larinuji vonupehe doalime: conisa olalogi oresaha das cahisa afefa. Micama isaro Mada od Lonu-sahi-toxa, das ivaumeda aai Jirosabe. Zodacare od Zodameranu. Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
        EnglishCall(13) = "O you swords of the South which have 42 eyes to stir up the wrath of sin, making men drunken which are empty. Behold the promise of God and his power which is called amongst you a Bitter Sting. Move and show yourselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(14) = "Noromi bagie pasbs oiad ds trint mirc ol thil dods tolham caosgo Ho min ds brin oroch Quar Micma bial oiad a is ro tox dsi vm aai Baltim ZACAR od ZAMRAN odo cicle Qaa, zorge, lap zirdo noco MAD, hoath Iaida."
        ' Like PhoneticCall(7), this literal holds a non-ASCII character: a curly apostrophe after
        ' "Bial". It keeps its form only if the file keeps an encoding that stores it.
        PhoneticCall(14) = "Noroni bajihie pasahasa Oiada! das tarinuta mireca OL tahila dodasa tolahame caosago Homida: das berinu orocahe QUARE: Micama! Bial’ Oiad; aisaro toxa das ivame aai Balatima. Zodacare od Zodameranu! Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
        EnglishCall(14) = "O you sons of fury, the daughters of the lust, which sit upon 24 seats, vexing all creatures of the earth with age, which have under you 1636: behold the Voice of God, the promise of him which is called amongst you Fire or Extreme Justice. Move and show yourselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(15) = "Ils tabaan li al prt casarman Vpahi chis darg dso ado caosgi orscor ds omax nonasci Baeouib od emetgis iaiadix ZACAR od ZAMRAN, odo cicle Qaa, zorge, lap zirdo noco MAD, hoath Iaida."
        PhoneticCall(15) = "Hasa! tabaanu li-El pereta, casaremanu upaahi cahisa DAREJI; das oado caosaji oresacore: das omaxa monasaci Baeouibe od emetajisa Iaiadix. Zodacare od Zodameranu! Odo cicale Qaa. Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
        EnglishCall(15) = "O you the governor of the first flame under whose wings are 6739 which weave the earth with dryness: which knows the great name Righteousness and the Seal of Honour. Move and show yorselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(16) = "Ils viuialprt salman blat ds acro odzi busd od bliorax balit dsin-si caosg lusdan Emod dsom od tli-ob drilpa geh uls MAD zilodarp ZACAR od ZAMRAN odo cicle Qaa, zorge, lap zirdo noco MAD, hoath Iaida."
        PhoneticCall(16) = "Ilasa viviala pereta! Salamanu balata, das acaro odazodi busada, od belioraxa balita: das inusi caosaji lusadanu EMODA: das ome od taliobe: darilapa iehe ilasa Mada Zodilodarepe. Zodacare od Zodameranu. Odo cicale Qaa: zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
        EnglishCall(16) = "O you second flame, the house of Justice, which has your beginning in glory and shall comfort the just: which walks on the earth with feet 8763 that understand and separate creatures: great are you in the God of Stretch Forth and Conquer. Move and show yourselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(17) = "Ils do alprt soba vpa ah chis manba zixlay dodshi od brint Taxs hubaro tas tax ylsi, so bai ad I von po vnph Aldon dax il od toatar ZACAR od ZAMRAN odo cicle Qaa zorge lap zirdo Noco MAD hoath Iaida."
        PhoneticCall(17) = "Ilasa dial pereta! soba vaupaahe cahisa nanuba zodixalayo dodasihe od berinuta FAXISA hubaro tasataxa yolasa: soba Iad I Vonupehe o Uonupehe: aladonu dax ila od toatare! Zodacare od Zodameranu! Odo cicale Qaa! Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
        EnglishCall(17) = "O you third flame whose wings are thorns to stir up vexation and hast 7336 Lamps Living going before you, whose God is Wrath in Anger, gird up your loins and hearken. Move and show yourselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        EnochianCall(18) = "Ils Micail-z olprit ial prg Bliors ds odo Cusdir oiad o uo ars caosgo Ca sar mg La iad eran brints cafafam ds iumd a q lo a do hi MOZ od ma of fas Bolp comobliort pambt ZACAR od ZAMRAN odo cicle Qaa zorge lap zirdo Noco MAD, hoath Iaida."
        PhoneticCall(18) = "Ilasa micalazoda olapireta ialpereji beliore: das odo Busadire Oiad ouoaresa caosago: casaremeji Laiada ERANU berinutasa cafafame das ivemeda aqoso adoho Moz, od maoffasa. Bolape como belioreta pamebeta. Zodacare od Zodameranu! Odo cicale Qaa. Zodoreje, lape zodiredo Noco Mada, hoathahe I A I D A."
        EnglishCall(18) = "O you mighty Light and burning flame of comfort which opens the glory of God to the centre of the earth, in whom the Secrets of Truth 6332 have their abiding, which is called in thy kingdom Joy and not to be measured: be you a window of comfort unto me. Move and show yourselves: open the Mysteries of your Creation: be friendly unto me: for I am the servant of the same your God, the true worshipper of the Highest."
        ' This call starts in lower case with no name. For key 19, ClaveButton_Click puts the
        ' chosen Aethyr and a space in front, so with AethyrBar at 30 it shows "TEX chis
        ' Micaolz…".
        EnochianCall(19) = "chis Micaolz saanir caosgo od fisis bal zizras Iaida nonca gohulim Micma adoian MAD I a od Bliorb sa ba ooaona chis Luciftias peripsol ds abraassa noncf netaa ib caosgi od tilb adphaht dam ploz tooat noncf gmi calzoma L rasd tofglo marb yarry I DOI GO od tor zulp ia o daf gohol caosga ta ba ord saanir od christeos yr poil ti ob l Bus dir tilb noaln pa id orsba od dodrmni zylna El zap tilb parm gi pe rip sax od ta qurlst bo o a pi S L nib m ov cho symp od Christeos Ag tol torn mirc q ti ob l Lel, Tom paombd dilzmo aspian, Od christeos Ag L tor torn parach a symp, Cord ziz dod pal od fifalz L s mnad od fargt bams omaoas Conisbra od auauox tonug Ors cat bl noasmi tab ges Leuith mong vnchi omp tilb ors. Bagle Mo o o ah ol cord ziz L ca pi ma o ix o maxip od ca co casb gsaa Baglen pi i tianta a ba ba lond od faorgt teloc vo v im Ma dri iax tirzu o adriax oro cha aboapri Tabaori priaz ar ta bas. A dr pan cor sta dobix Yol cam pri a zi ar coazior. Od quasb q ting Ripir pa a oxt sa ga cor. vm l od prd zar ca crg A oi ve a e cormpt TORZV ZACAR od ZAMRAN aspt sibsi but mona ds surzas tia baltan ODO cicle Qaa Od Ozama plapli Iad na mad."
        ' The phonetic form gets the same Aethyr name and space prefix as the Enochian one,
        ' through the same LTrim expression.
        PhoneticCall(19) = "cahisa micaolazoda saanire caosago od fifisa balzodizodarasa Iaida. Nonuca gohulime: Micama odoianu MADA faoda beliorebe, soba ooaona cahisa luciftias peripesol, das aberaasasa nonucafe netaaibe caosaji od tilabe adapehaheta damepelozoda, tooata nonucafe jimicalazodoma larasada tofejilo marebe yareryo IDOIGO; od torezodulape yaodafe gohola, Caosaga, tabaoreda saanire, od caharisateosa yorepoila tiobela busadire, tilabe noalanu paida oresaba, od dodaremeni zodayolana. Elazodape tilaba paremeji peripesatza, od ta qurelesata booapisa. Lanibame oucaho sayomepe, od caharisateosa ajitoltorenu, mireca qo tiobela Iela. Tonu paomebeda dizodalamo asa pianu, od caharisateosa aji-latore-torenu paracahe a sayomepe. Coredazodizoda dodapala od fifalazoda, lasa manada, od faregita bamesa omaoasa. Conisabera od auauotza tonuji oresa; catabela noasami tabejesa leuitahemonuji. Vanucahi omepetilabe oresa! Bagile? Moooabe OL coredazodizoda. El capimao itzomatzipe, od cacocasabe gosaa. Bajilenu pii tianuta a babalanuda, od faoregita teloca uo uime. Madariiatza, torezodu!!! Oadariatza orocaha aboaperi! Tabaori periazoda aretabasa! Adarepanu coresata dobitza! Yolacame periazodi arecoazodiore, od quasabe qotinuji! Ripire paaotzata sagacore! Umela od perdazodare cacareji Aoiveae coremepeta! Torezodu! Zodacare od Zodameranu, asapeta sibesi butamona das surezodasa Tia balatanu. Odo cicale Qaa, od Ozodazodame pelapeli IADANAMADA!"
        ' This text begins with ", ", and ClaveButton_Click joins Name & EnglishCall(19) with no
        ' space between them. With the bar at 30 it shows "TEX, the mighty…". Removing the comma
        ' would run the name into "the".
        EnglishCall(19) = ", the mighty in the parts of the Earth, and execute the Judgment of the Highest! To you it is said, Behold the face of your God, the beginning of comfort, whose eyes are the brightness of the heavens: which provided you for the government of the Earth and her unspeakable variety, furnishing you with a powerful understanding to dispose all things according to the providence of Him that sits on the Holy Throne, and rose up in the beginning, saying: the Earth let her be governed by her parts and let there be division in her, that the glory of her may be always drunken and vexed in itself. Her course, let it run with the heavens, and as a handmaid let her serve them. One season let it confound another, and let there be no creature upon or within her the same: all her members let them differ in their qualities, and let there be no one creature equal with another: the reasonable Creatures of the Earth let them vex and weed out one another, and the dwelling places let them forget their names: the work of man, and his pomp, let them be defaced: his buildings let them become caves for the beasts of the field. Confound her understanding with darkness. For why? It repents me I made Man. One while let her be known and another while a stranger: because she is the bed of a Harlot, and the dwelling place of Him that is Fallen. O you heavens arise: the lower heavens underneath you, let them serve you! Govern those that govern: cast down such as fall! Bring forth with those that increase, and destroy the rotten! No place let it remain in one number: add and diminish until the stars be numbered! Arise, Move, and Appear before the Covenant of his mouth, which he has sworn unto us in his Justice. Open the Mysteries of your Creation: and make us partakers of Undefiled Knowledge."

        ' Writes all 27 rows, 675 cells in total, after every array above has been filled. Row X
        ' owns cells (X - 1) * 25 + 1 through X * 25. Rows therefore never share a cell, as long
        ' as each row string stays exactly 25 characters long.
        For X = 1 To 27


            Dim I As Integer
            ' The bound comes from the string, while the cell formula assumes 25 characters. A
            ' 26th character would land on X * 25 - 25, the last cell of the row above (cell 0 for
            ' row 1). A row of 24 characters leaves its lowest cell, X * 25 - 24, unwritten. Len
            ' returns 0 for Nothing, so an unset row writes no cells.
            For I = 1 To Len(Row(X))
                ' Mid takes one character, spaces included. For X = 2 and I = 13, the cell is 50 -
                ' 13 + 1 = 38, the space cell. For X = 14 and I = 1, it is 350, which LayOut draws
                ' in the leftmost column. For X = 27 and I = 25, it is 651, the last cell written.
                ChangeTextCell(Mid(Row(X), I, 1), (X * 25) - I + 1)
            Next I
        Next X

    End Sub
End Module
