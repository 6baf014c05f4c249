Partial Public Class acessorios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the laundry category with 19 files at indexes 0 to 18 and 19 list items. Items are
    ''' only appended and caminho is only overwritten up to index 18. The list therefore has to be
    ''' empty beforehand for positions to line up, and slots 19 and above keep whatever a larger
    ''' category left there. Example pairing: item 12 "tabla de planchar 1" shows
    ''' mesa-passa-roupa01.jpg, and item 14 "tabla de planchar 2" shows tabua-passa-roupa01.jpg.
    ''' </summary>
    Private Sub acelc()
        ' Each entry is a bare file name led by a backslash, with no folder; whatever it is joined
        ' to supplies the folder part.
        caminho(0) = "\aspirador-po01.jpg"
        ' Slots 0 and 1 are two different vacuum pictures, shown as "aspirador 1" and "aspirador
        ' 2". Selecting index 1 makes Listbox1_SelectedIndexChanged load the application folder
        ' plus "\aspirador-po02.jpg".
        caminho(1) = "\aspirador-po02.jpg"
        caminho(2) = "\balde01.jpg"
        ' Slots 3 to 11 hold lavaroupa01 to lavaroupa09, and the list shows them as "lavadora 1"
        ' to "lavadora 9" at the same indexes. The item number is therefore always the slot index
        ' minus 2: "lavadora 4" sits at index 6 and previews lavaroupa04.jpg.
        caminho(3) = "\lavaroupa01.jpg"
        caminho(4) = "\lavaroupa02.jpg"
        caminho(5) = "\lavaroupa03.jpg"
        caminho(6) = "\lavaroupa04.jpg"
        caminho(7) = "\lavaroupa05.jpg"
        caminho(8) = "\lavaroupa06.jpg"
        caminho(9) = "\lavaroupa07.jpg"
        caminho(10) = "\lavaroupa08.jpg"
        caminho(11) = "\lavaroupa09.jpg"
        caminho(12) = "\mesa-passa-roupa01.jpg"
        ' Index 13 lies between the two ironing entries, so in the list "secadora" appears between
        ' "tabla de planchar 1" and "tabla de planchar 2".
        caminho(13) = "\secaroupa01.jpg"
        caminho(14) = "\tabua-passa-roupa01.jpg"
        caminho(15) = "\varal01.jpg"
        caminho(16) = "\tanque01.jpg"
        caminho(17) = "\tanque02.jpg"
        ' The 19th and last path written here, paired with the 19th Add, "tanque 3" at index 18.
        caminho(18) = "\tanque03.jpg"

        ' Same text as the first Add below; change both together.
        ace_inicial = "aspirador 1"

        ' An Add lands at the same index as the caminho slot of the same rank. In an empty list
        ' this item takes index 0 and previews caminho(0), aspirador-po01.jpg.
        Listbox1.Items.Add("aspirador 1")
        Listbox1.Items.Add("aspirador 2")
        Listbox1.Items.Add("balde")
        Listbox1.Items.Add("lavadora 1")
        Listbox1.Items.Add("lavadora 2")
        Listbox1.Items.Add("lavadora 3")
        Listbox1.Items.Add("lavadora 4")
        Listbox1.Items.Add("lavadora 5")
        Listbox1.Items.Add("lavadora 6")
        Listbox1.Items.Add("lavadora 7")
        Listbox1.Items.Add("lavadora 8")
        Listbox1.Items.Add("lavadora 9")
        Listbox1.Items.Add("tabla de planchar 1")
        Listbox1.Items.Add("secadora")
        Listbox1.Items.Add("tabla de planchar 2")
        ' Index 15, previewing varal01.jpg. Here the display word is the same as the file word,
        ' unlike the "lavadora" and "tabla" entries above.
        Listbox1.Items.Add("varal")
        Listbox1.Items.Add("tanque 1")
        Listbox1.Items.Add("tanque 2")
        ' Index 18, the last item, so the list holds 19 entries. That equals the number of slots
        ' written above, which keeps every selectable index within the slots this routine set.
        Listbox1.Items.Add("tanque 3")
    End Sub
    ''' <summary>
    ''' Fills the tableware and ornament category with 58 files at indexes 0 to 57. As in acelc, the
    ''' list has to be empty beforehand, since items are only appended.
    ''' </summary>
    Private Sub aceop()
        ' Indexes 0 and 1 name the same file, and below they get the same item text. The list
        ' keeps both, so only the index tells them apart, and searching the items by text finds
        ' index 0 first.
        caminho(0) = "\caneca01.jpg"
        caminho(1) = "\caneca01.jpg"
        ' Slots 2 to 11 hold copo01 to copo10. Because of the doubled mug at 0 and 1, slot k holds
        ' copo file number k minus 1. Slot 2 is copo01.jpg, and slot 11 is copo10.jpg.
        caminho(2) = "\copo01.jpg"
        caminho(3) = "\copo02.jpg"
        caminho(4) = "\copo03.jpg"
        caminho(5) = "\copo04.jpg"
        caminho(6) = "\copo05.jpg"
        caminho(7) = "\copo06.jpg"
        caminho(8) = "\copo07.jpg"
        caminho(9) = "\copo08.jpg"
        caminho(10) = "\copo09.jpg"
        caminho(11) = "\copo10.jpg"
        ' Slots 12 to 17 hold the six bottle pictures, garrafa01 to garrafa06, shown as "garrafa
        ' 1" to "garrafa 6".
        caminho(12) = "\garrafa01.jpg"
        caminho(13) = "\garrafa02.jpg"
        caminho(14) = "\garrafa03.jpg"
        caminho(15) = "\garrafa04.jpg"
        caminho(16) = "\garrafa05.jpg"
        caminho(17) = "\garrafa06.jpg"
        ' Index 18 is the single can picture. The plates begin right after it, at 19.
        caminho(18) = "\lata-refrigerante01.jpg"
        caminho(19) = "\prato01.jpg"
        caminho(20) = "\prato02.jpg"
        caminho(21) = "\prato03.jpg"
        caminho(22) = "\prato04.jpg"
        caminho(23) = "\prato05.jpg"
        caminho(24) = "\talher01.jpg"
        caminho(25) = "\fruteira01.jpg"
        caminho(26) = "\globo01.jpg"
        caminho(27) = "\livro01.jpg"
        caminho(28) = "\livro02.jpg"
        caminho(29) = "\livro03.jpg"
        caminho(30) = "\porta-caneta01.jpg"
        caminho(31) = "\porta-caneta02.jpg"
        caminho(32) = "\porta-cd01.jpg"
        caminho(33) = "\porta-retrato01.jpg"
        caminho(34) = "\porta-retrato02.jpg"
        caminho(35) = "\porta-retrato03.jpg"
        caminho(36) = "\porta-retrato04.jpg"
        caminho(37) = "\porta-retrato05.jpg"
        ' Slots 38 to 41 interleave two kinds of picture: porta-revista01, pote01,
        ' porta-revista02, pote02. The list at 310 to 313 repeats this interleaving, so a pot item
        ' sits between the two magazine racks. Grouping either list by kind would break the
        ' pairing.
        caminho(38) = "\porta-revista01.jpg"
        caminho(39) = "\pote01.jpg"
        caminho(40) = "\porta-revista02.jpg"
        caminho(41) = "\pote02.jpg"
        caminho(42) = "\pote03.jpg"
        caminho(43) = "\pote04.jpg"
        caminho(44) = "\pote05.jpg"
        caminho(45) = "\pote06.jpg"
        caminho(46) = "\pote07.jpg"
        caminho(47) = "\pote08.jpg"
        ' The only clock picture uses file number 02, while its item at 320 is plain "relogio".
        ' Index 48 is what links them.
        caminho(48) = "\relogio02.jpg"
        caminho(49) = "\velas01.jpg"
        caminho(50) = "\bola01.jpg"
        caminho(51) = "\bola02.jpg"
        caminho(52) = "\escultura01.jpg"
        caminho(53) = "\escultura02.jpg"
        caminho(54) = "\escultura03.jpg"
        caminho(55) = "\escultura04.jpg"
        caminho(56) = "\maleta01.jpg"
        ' Index 57, the last slot, pairs with the 58th Add, "churrasqueira".
        caminho(57) = "\Churrasqueira.jpg"

        ' Ends with a space, exactly like items 0 and 1; "caneca" without it is a different
        ' string.
        ace_inicial = "caneca "

        Listbox1.Items.Add("caneca ")
        Listbox1.Items.Add("caneca ")
        ' Index 2, previewing caminho(2) = copo01.jpg. The item number matches the file number,
        ' not the index.
        Listbox1.Items.Add("copo 1")
        Listbox1.Items.Add("copo 2")
        Listbox1.Items.Add("copo 3")
        Listbox1.Items.Add("copo 4")
        Listbox1.Items.Add("copo 5")
        Listbox1.Items.Add("copo 6")
        Listbox1.Items.Add("copo 7")
        Listbox1.Items.Add("copo 8")
        Listbox1.Items.Add("copo 9")
        Listbox1.Items.Add("copo 10")
        Listbox1.Items.Add("garrafa 1")
        Listbox1.Items.Add("garrafa 2")
        Listbox1.Items.Add("garrafa 3")
        Listbox1.Items.Add("garrafa 4")
        Listbox1.Items.Add("garrafa 5")
        Listbox1.Items.Add("garrafa 6")
        Listbox1.Items.Add("lata-refrigerante")
        Listbox1.Items.Add("prato 1")
        Listbox1.Items.Add("prato 2")
        Listbox1.Items.Add("prato 3")
        Listbox1.Items.Add("prato 4")
        Listbox1.Items.Add("prato 5")
        Listbox1.Items.Add("talher")
        Listbox1.Items.Add("fruteira")
        Listbox1.Items.Add("globo")
        Listbox1.Items.Add("livro 1")
        Listbox1.Items.Add("livro 2")
        Listbox1.Items.Add("livro 3")
        Listbox1.Items.Add("porta-caneta 1")
        Listbox1.Items.Add("porta-caneta 2")
        Listbox1.Items.Add("porta-cd")
        Listbox1.Items.Add("porta-retrato 1")
        Listbox1.Items.Add("porta-retrato 2")
        Listbox1.Items.Add("porta-retrato 3")
        Listbox1.Items.Add("porta-retrato 4")
        Listbox1.Items.Add("porta-retrato 5")
        ' Indexes 38, 39 and 40 follow the porta-revista, pote, porta-revista order of slots 38 to
        ' 40.
        Listbox1.Items.Add("porta-revista 1")
        Listbox1.Items.Add("pote 1")
        Listbox1.Items.Add("porta-revista 2")
        Listbox1.Items.Add("pote 2")
        Listbox1.Items.Add("pote 3")
        Listbox1.Items.Add("pote 4")
        Listbox1.Items.Add("pote 5")
        Listbox1.Items.Add("pote 6")
        Listbox1.Items.Add("pote 7")
        Listbox1.Items.Add("pote 8")
        ' Index 48, previewing relogio02.jpg.
        Listbox1.Items.Add("relogio")
        Listbox1.Items.Add("velas")
        Listbox1.Items.Add("bola 1")
        Listbox1.Items.Add("bola 2")
        Listbox1.Items.Add("escultura 1")
        Listbox1.Items.Add("escultura 2")
        Listbox1.Items.Add("escultura 3")
        Listbox1.Items.Add("escultura 4")
        Listbox1.Items.Add("maleta")
        ' The 58th item, index 57. The list count now matches the 58 slots written above.
        Listbox1.Items.Add("churrasqueira")
    End Sub
    ''' <summary>
    ''' Uses aceop's 58 files in the same order but with other display names, so index k here shows
    ''' the same picture as index k in aceop. A change of order in one routine has to be repeated in
    ''' the other. Index 57 differs from aceop only in letter case, which Windows file lookup
    ''' ignores by default.
    ''' </summary>
    Private Sub aceoc()
        ' Writes the same files as aceop for slots 0 to 56. If aceoc runs after aceop, these slots
        ' keep the names they already held.
        caminho(0) = "\caneca01.jpg"
        caminho(1) = "\caneca01.jpg"
        caminho(2) = "\copo01.jpg"
        caminho(3) = "\copo02.jpg"
        caminho(4) = "\copo03.jpg"
        caminho(5) = "\copo04.jpg"
        caminho(6) = "\copo05.jpg"
        caminho(7) = "\copo06.jpg"
        caminho(8) = "\copo07.jpg"
        caminho(9) = "\copo08.jpg"
        caminho(10) = "\copo09.jpg"
        caminho(11) = "\copo10.jpg"
        caminho(12) = "\garrafa01.jpg"
        caminho(13) = "\garrafa02.jpg"
        caminho(14) = "\garrafa03.jpg"
        caminho(15) = "\garrafa04.jpg"
        caminho(16) = "\garrafa05.jpg"
        caminho(17) = "\garrafa06.jpg"
        caminho(18) = "\lata-refrigerante01.jpg"
        caminho(19) = "\prato01.jpg"
        caminho(20) = "\prato02.jpg"
        caminho(21) = "\prato03.jpg"
        caminho(22) = "\prato04.jpg"
        caminho(23) = "\prato05.jpg"
        caminho(24) = "\talher01.jpg"
        caminho(25) = "\fruteira01.jpg"
        caminho(26) = "\globo01.jpg"
        caminho(27) = "\livro01.jpg"
        caminho(28) = "\livro02.jpg"
        caminho(29) = "\livro03.jpg"
        caminho(30) = "\porta-caneta01.jpg"
        caminho(31) = "\porta-caneta02.jpg"
        caminho(32) = "\porta-cd01.jpg"
        caminho(33) = "\porta-retrato01.jpg"
        caminho(34) = "\porta-retrato02.jpg"
        caminho(35) = "\porta-retrato03.jpg"
        caminho(36) = "\porta-retrato04.jpg"
        caminho(37) = "\porta-retrato05.jpg"
        caminho(38) = "\porta-revista01.jpg"
        caminho(39) = "\pote01.jpg"
        caminho(40) = "\porta-revista02.jpg"
        caminho(41) = "\pote02.jpg"
        caminho(42) = "\pote03.jpg"
        caminho(43) = "\pote04.jpg"
        caminho(44) = "\pote05.jpg"
        caminho(45) = "\pote06.jpg"
        caminho(46) = "\pote07.jpg"
        caminho(47) = "\pote08.jpg"
        caminho(48) = "\relogio02.jpg"
        caminho(49) = "\velas01.jpg"
        caminho(50) = "\bola01.jpg"
        caminho(51) = "\bola02.jpg"
        caminho(52) = "\escultura01.jpg"
        caminho(53) = "\escultura02.jpg"
        caminho(54) = "\escultura03.jpg"
        caminho(55) = "\escultura04.jpg"
        caminho(56) = "\maleta01.jpg"
        caminho(57) = "\churrasqueira.jpg"

        ' Items 0 and 1 both read "vaso", so the two entries are told apart only by position.
        ace_inicial = "vaso"

        Listbox1.Items.Add("vaso")
        Listbox1.Items.Add("vaso")
        ' "vaso 1" to "vaso 10" take indexes 2 to 11, so they preview copo01 to copo10. For
        ' example, "vaso 3" is index 4 and shows copo03.jpg.
        Listbox1.Items.Add("vaso 1")
        Listbox1.Items.Add("vaso 2")
        Listbox1.Items.Add("vaso 3")
        Listbox1.Items.Add("vaso 4")
        Listbox1.Items.Add("vaso 5")
        Listbox1.Items.Add("vaso 6")
        Listbox1.Items.Add("vaso 7")
        Listbox1.Items.Add("vaso 8")
        Listbox1.Items.Add("vaso 9")
        Listbox1.Items.Add("vaso 10")
        ' "botella 1" to "botella 6" are indexes 12 to 17, previewing garrafa01 to garrafa06.
        Listbox1.Items.Add("botella 1")
        Listbox1.Items.Add("botella 2")
        Listbox1.Items.Add("botella 3")
        Listbox1.Items.Add("botella 4")
        Listbox1.Items.Add("botella 5")
        Listbox1.Items.Add("botella 6")
        Listbox1.Items.Add("lata bebida")
        Listbox1.Items.Add("plato 1")
        Listbox1.Items.Add("plato 2")
        Listbox1.Items.Add("plato 3")
        Listbox1.Items.Add("plato 4")
        Listbox1.Items.Add("plato 5")
        ' Index 24, previewing talher01.jpg.
        Listbox1.Items.Add("servicios")
        Listbox1.Items.Add("frutera")
        Listbox1.Items.Add("globo")
        Listbox1.Items.Add("libro 1")
        Listbox1.Items.Add("libro 2")
        Listbox1.Items.Add("libro 3")
        Listbox1.Items.Add("porta lapis 1")
        Listbox1.Items.Add("porta lapis 2")
        ' Index 32, previewing porta-cd01.jpg. The "1" here has no second entry alongside it.
        Listbox1.Items.Add("porta cd 1")
        Listbox1.Items.Add("porta foto 1")
        Listbox1.Items.Add("porta foto 2")
        Listbox1.Items.Add("porta foto 3")
        Listbox1.Items.Add("porta foto 4")
        Listbox1.Items.Add("porta foto 5")
        Listbox1.Items.Add("porta revista 1")
        Listbox1.Items.Add("pote 1")
        ' Index 40 previews porta-revista02.jpg, even though the text carries no "2". Index 38,
        ' "porta revista 1", is its partner, and "pote 1" lies between them as in aceop.
        Listbox1.Items.Add("porta revista")
        Listbox1.Items.Add("pote 2")
        Listbox1.Items.Add("pote 3")
        Listbox1.Items.Add("pote 4")
        Listbox1.Items.Add("pote 5")
        Listbox1.Items.Add("pote 6")
        Listbox1.Items.Add("pote 7")
        Listbox1.Items.Add("pote 8")
        ' Index 48, previewing relogio02.jpg.
        Listbox1.Items.Add("reloj")
        Listbox1.Items.Add("velas")
        Listbox1.Items.Add("bola 1")
        Listbox1.Items.Add("bola 2")
        Listbox1.Items.Add("escultura 1")
        Listbox1.Items.Add("escultura 2")
        Listbox1.Items.Add("escultura 3")
        Listbox1.Items.Add("escultura 4")
        Listbox1.Items.Add("maleta")
        ' The 58th item, index 57, previewing "\churrasqueira.jpg".
        Listbox1.Items.Add("churrasqueira")
    End Sub
    ''' <summary>
    ''' Fills the numbered-model category with 99 files at indexes 0 to 98. This is the largest of
    ''' the four categories, so it sets the minimum size of caminho. Entries run r2056 to r2096,
    ''' then r1001 to r1120, then r2000 to r2055. The list shows that order rather than numeric
    ''' order, and any re-sorting has to move both lists together.
    ''' </summary>
    Private Sub acer1()
        ' The list also opens at this entry, so the first visible item is "r2056" rather than the
        ' lowest number.
        caminho(0) = "\r2056.jpg"
        caminho(1) = "\r2070.jpg"
        caminho(2) = "\r2072.jpg"
        caminho(3) = "\r2073.jpg"
        caminho(4) = "\r2074.jpg"
        ' Suffixes such as "-1" and "a" are part of the file name. Throughout this routine, an
        ' item's text is its file name without the leading backslash and ".jpg". For example, item
        ' "r2075-1" at index 5 previews "\r2075-1.jpg".
        caminho(5) = "\r2075-1.jpg"
        caminho(6) = "\r2075a.jpg"
        caminho(7) = "\r2076.jpg"
        caminho(8) = "\r2078.jpg"
        caminho(9) = "\r2079.jpg"
        caminho(10) = "\r2082.jpg"
        caminho(11) = "\r2085.jpg"
        caminho(12) = "\r2086.jpg"
        caminho(13) = "\r2087.jpg"
        caminho(14) = "\r2088.jpg"
        caminho(15) = "\r2089.jpg"
        caminho(16) = "\r2090.jpg"
        caminho(17) = "\r2091.jpg"
        caminho(18) = "\r2091a.jpg"
        caminho(19) = "\r2092.jpg"
        caminho(20) = "\r2093.jpg"
        caminho(21) = "\r2095.jpg"
        caminho(22) = "\r2096.jpg"
        ' Index 23 starts the r1001 to r1120 block, which runs to index 79: 57 slots. Together
        ' with the 23 slots before it and the 19 slots from 80 to 98, that makes 99.
        caminho(23) = "\r1001.jpg"
        caminho(24) = "\r1010.jpg"
        caminho(25) = "\r1020.jpg"
        caminho(26) = "\r1027.jpg"
        caminho(27) = "\r1029.jpg"
        caminho(28) = "\r1030.jpg"
        caminho(29) = "\r1035.jpg"
        caminho(30) = "\r1035g.jpg"
        ' Indexes 31 and 32 repeat the same file, as do 76 and 77, matching the repeated item
        ' texts below.
        caminho(31) = "\r1036-1.jpg"
        caminho(32) = "\r1036-1.jpg"
        caminho(33) = "\r1036-2.jpg"
        caminho(34) = "\r1036-4.jpg"
        caminho(35) = "\r1036-9.jpg"
        caminho(36) = "\r1039.jpg"
        caminho(37) = "\r1045.jpg"
        caminho(38) = "\r1050.jpg"
        caminho(39) = "\r1050b.jpg"
        caminho(40) = "\r1060.jpg"
        caminho(41) = "\r1060a.jpg"
        caminho(42) = "\r1060c.jpg"
        caminho(43) = "\r1065a.jpg"
        caminho(44) = "\r1065c.jpg"
        caminho(45) = "\r1070b.jpg"
        caminho(46) = "\r1070c.jpg"
        caminho(47) = "\r1075.jpg"
        caminho(48) = "\r1075-1.jpg"
        caminho(49) = "\r1075-3.jpg"
        caminho(50) = "\r1075-4.jpg"
        caminho(51) = "\r1075-5.jpg"
        caminho(52) = "\r1075-7b.jpg"
        caminho(53) = "\r1075-7e.jpg"
        caminho(54) = "\r1075-8d.jpg"
        caminho(55) = "\r1075-8e.jpg"
        caminho(56) = "\r1075a.jpg"
        caminho(57) = "\r1076.jpg"
        caminho(58) = "\r1080.jpg"
        caminho(59) = "\r1081.jpg"
        caminho(60) = "\r1085-1.jpg"
        caminho(61) = "\r1085-2.jpg"
        caminho(62) = "\r1085-4.jpg"
        caminho(63) = "\r1085-9.jpg"
        ' Slots 64 to 67 run r1086, r1087, r1086g, r1087g, while 68 to 71 run r1088, r1088g,
        ' r1089, r1089g. The two groups follow different patterns, and the list at 635 to 642
        ' repeats both exactly.
        caminho(64) = "\r1086.jpg"
        caminho(65) = "\r1087.jpg"
        caminho(66) = "\r1086g.jpg"
        caminho(67) = "\r1087g.jpg"
        caminho(68) = "\r1088.jpg"
        caminho(69) = "\r1088g.jpg"
        caminho(70) = "\r1089.jpg"
        caminho(71) = "\r1089g.jpg"
        caminho(72) = "\r1100.jpg"
        caminho(73) = "\r1105.jpg"
        caminho(74) = "\r1105-1.jpg"
        caminho(75) = "\r1110.jpg"
        caminho(76) = "\r1110-1.jpg"
        caminho(77) = "\r1110-1.jpg"
        caminho(78) = "\r1115.jpg"
        caminho(79) = "\r1120.jpg"
        ' Index 80 begins the r2000 block. Its numbers are lower than r2056 at index 0, so the
        ' list drops back down in value here.
        caminho(80) = "\r2000.jpg"
        caminho(81) = "\r2001.jpg"
        caminho(82) = "\r2010.jpg"
        caminho(83) = "\r2023.jpg"
        caminho(84) = "\r2029.jpg"
        caminho(85) = "\r2030.jpg"
        caminho(86) = "\r2032.jpg"
        caminho(87) = "\r2033.jpg"
        caminho(88) = "\r2034.jpg"
        caminho(89) = "\r2035.jpg"
        caminho(90) = "\r2040.jpg"
        caminho(91) = "\r2041.jpg"
        caminho(92) = "\r2042.jpg"
        caminho(93) = "\r2050.jpg"
        caminho(94) = "\r2051.jpg"
        caminho(95) = "\r2052.jpg"
        caminho(96) = "\r2053.jpg"
        caminho(97) = "\r2054.jpg"
        caminho(98) = "\r2055.jpg"

        ' Equals the text of item 0.
        ace_inicial = "r2056"

        ' Index 0. Because the list has to be empty beforehand, this Add and caminho(0) =
        ' "\r2056.jpg" share position 0.
        Listbox1.Items.Add("r2056")
        Listbox1.Items.Add("r2070")
        Listbox1.Items.Add("r2072")
        Listbox1.Items.Add("r2073")
        Listbox1.Items.Add("r2074")
        Listbox1.Items.Add("r2075-1")
        Listbox1.Items.Add("r2075a")
        Listbox1.Items.Add("r2076")
        Listbox1.Items.Add("r2078")
        Listbox1.Items.Add("r2079")
        Listbox1.Items.Add("r2082")
        Listbox1.Items.Add("r2085")
        Listbox1.Items.Add("r2086")
        Listbox1.Items.Add("r2087")
        Listbox1.Items.Add("r2088")
        Listbox1.Items.Add("r2089")
        Listbox1.Items.Add("r2090")
        Listbox1.Items.Add("r2091")
        Listbox1.Items.Add("r2091a")
        Listbox1.Items.Add("r2092")
        Listbox1.Items.Add("r2093")
        Listbox1.Items.Add("r2095")
        Listbox1.Items.Add("r2096")
        Listbox1.Items.Add("r1001")
        Listbox1.Items.Add("r1010")
        Listbox1.Items.Add("r1020")
        Listbox1.Items.Add("r1027")
        Listbox1.Items.Add("r1029")
        Listbox1.Items.Add("r1030")
        Listbox1.Items.Add("r1035")
        Listbox1.Items.Add("r1035g")
        ' Indexes 31 and 32 both read "r1036-1" and both preview r1036-1.jpg. Selecting either one
        ' gives the same picture.
        Listbox1.Items.Add("r1036-1")
        Listbox1.Items.Add("r1036-1")
        Listbox1.Items.Add("r1036-2")
        Listbox1.Items.Add("r1036-4")
        Listbox1.Items.Add("r1036-9")
        Listbox1.Items.Add("r1039")
        Listbox1.Items.Add("r1045")
        Listbox1.Items.Add("r1050")
        Listbox1.Items.Add("r1050b")
        Listbox1.Items.Add("r1060")
        Listbox1.Items.Add("r1060a")
        Listbox1.Items.Add("r1060c")
        Listbox1.Items.Add("r1065a")
        Listbox1.Items.Add("r1065c")
        Listbox1.Items.Add("r1070b")
        Listbox1.Items.Add("r1070c")
        Listbox1.Items.Add("r1075")
        Listbox1.Items.Add("r1075-1")
        Listbox1.Items.Add("r1075-3")
        Listbox1.Items.Add("r1075-4")
        Listbox1.Items.Add("r1075-5")
        Listbox1.Items.Add("r1075-7b")
        Listbox1.Items.Add("r1075-7e")
        Listbox1.Items.Add("r1075-8d")
        Listbox1.Items.Add("r1075-8e")
        Listbox1.Items.Add("r1075a")
        Listbox1.Items.Add("r1076")
        Listbox1.Items.Add("r1080")
        Listbox1.Items.Add("r1081")
        Listbox1.Items.Add("r1085-1")
        Listbox1.Items.Add("r1085-2")
        Listbox1.Items.Add("r1085-4")
        Listbox1.Items.Add("r1085-9")
        ' Indexes 64 to 67, mirroring the order of slots 64 to 67.
        Listbox1.Items.Add("r1086")
        Listbox1.Items.Add("r1087")
        Listbox1.Items.Add("r1086g")
        Listbox1.Items.Add("r1087g")
        Listbox1.Items.Add("r1088")
        Listbox1.Items.Add("r1088g")
        Listbox1.Items.Add("r1089")
        Listbox1.Items.Add("r1089g")
        Listbox1.Items.Add("r1100")
        Listbox1.Items.Add("r1105")
        Listbox1.Items.Add("r1105-1")
        Listbox1.Items.Add("r1110")
        Listbox1.Items.Add("r1110-1")
        Listbox1.Items.Add("r1110-1")
        Listbox1.Items.Add("r1115")
        Listbox1.Items.Add("r1120")
        ' Index 80, previewing r2000.jpg, the first entry of the last block.
        Listbox1.Items.Add("r2000")
        Listbox1.Items.Add("r2001")
        Listbox1.Items.Add("r2010")
        Listbox1.Items.Add("r2023")
        Listbox1.Items.Add("r2029")
        Listbox1.Items.Add("r2030")
        Listbox1.Items.Add("r2032")
        Listbox1.Items.Add("r2033")
        Listbox1.Items.Add("r2034")
        Listbox1.Items.Add("r2035")
        Listbox1.Items.Add("r2040")
        Listbox1.Items.Add("r2041")
        Listbox1.Items.Add("r2042")
        Listbox1.Items.Add("r2050")
        Listbox1.Items.Add("r2051")
        Listbox1.Items.Add("r2052")
        Listbox1.Items.Add("r2053")
        Listbox1.Items.Add("r2054")
        ' Index 98, the last item. The list count of 99 equals the number of slots written, so
        ' SelectedIndex never reaches past caminho(98) in this category.
        Listbox1.Items.Add("r2055")
    End Sub

End Class
