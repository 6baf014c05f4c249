Partial Public Class acessorios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills caminho and Listbox1 with 94 fitting entries: 69 "r" codes at indices 0 to 68, then
    ''' metal01 to metal25 at 69 to 93. Each label is its file name without the leading backslash
    ''' and ".jpg", for example "\r3001-1.jpg" gives "r3001-1".
    ''' </summary>
    Private Sub acer2()
        ' Visual Basic strings have no escapes, so "\r2098.jpg" is a backslash followed by the
        ' letter r, not a carriage return. Every path starts with that separator, so it can be
        ' joined straight onto a folder path that has no trailing one.
        caminho(0) = "\r2098.jpg"
        ' Each r code is tied to its label only by sharing one index: r2099 is slot 1 here and the
        ' second label added below. Inserting a new code between two existing ones means inserting
        ' it at the same place in both blocks, and every later index moves up by one.
        caminho(1) = "\r2099.jpg"
        caminho(2) = "\r2100.jpg"
        ' r2100g is a separate picture from r2100 at index 2. The trailing letter is part of the
        ' file name, and its label, "r2100g" at list index 3, keeps the letter too.
        caminho(3) = "\r2100g.jpg"
        caminho(4) = "\r2102.jpg"
        caminho(5) = "\r2104.jpg"
        caminho(6) = "\r2106.jpg"
        ' The codes jump from 2106 to 2403 here. Nothing in this method relies on the numbers
        ' being contiguous; only the slot order matters.
        caminho(7) = "\r2403.jpg"
        caminho(8) = "\r2404.jpg"
        caminho(9) = "\r2405.jpg"
        caminho(10) = "\r3000.jpg"
        caminho(11) = "\r3001.jpg"
        caminho(12) = "\r3001-1.jpg"
        caminho(13) = "\r3010.jpg"
        caminho(14) = "\r3011.jpg"
        caminho(15) = "\r3012.jpg"
        caminho(16) = "\r3015.jpg"
        caminho(17) = "\r3020.jpg"
        caminho(18) = "\r3026.jpg"
        caminho(19) = "\r3037.jpg"
        caminho(20) = "\r3042.jpg"
        caminho(21) = "\r3047.jpg"
        caminho(22) = "\r3057.jpg"
        ' r3087g at index 23 has no plain r3087 beside it. The letter is kept in both the path and
        ' the label "r3087g", which is list item 23.
        caminho(23) = "\r3087g.jpg"
        caminho(24) = "\r3100.jpg"
        caminho(25) = "\r3101.jpg"
        caminho(26) = "\r3262.jpg"
        caminho(27) = "\r3301.jpg"
        caminho(28) = "\r3302.jpg"
        caminho(29) = "\r3400.jpg"
        caminho(30) = "\r3401.jpg"
        caminho(31) = "\r3402.jpg"
        caminho(32) = "\r3500.jpg"
        caminho(33) = "\r3505.jpg"
        caminho(34) = "\r3570.jpg"
        caminho(35) = "\r3580.jpg"
        caminho(36) = "\r3590.jpg"
        caminho(37) = "\r3600.jpg"
        caminho(38) = "\r3630.jpg"
        caminho(39) = "\r3640.jpg"
        caminho(40) = "\r3670.jpg"
        ' From r3700 the codes climb mostly in steps of two (3752, 3754 and so on up to 3782 at
        ' index 57). That spacing is only the file naming; the index still advances by one per
        ' entry.
        caminho(41) = "\r3680.jpg"
        caminho(42) = "\r3700.jpg"
        caminho(43) = "\r3701.jpg"
        caminho(44) = "\r3752.jpg"
        caminho(45) = "\r3754.jpg"
        caminho(46) = "\r3756.jpg"
        caminho(47) = "\r3760.jpg"
        caminho(48) = "\r3764.jpg"
        caminho(49) = "\r3766.jpg"
        caminho(50) = "\r3768.jpg"
        caminho(51) = "\r3770.jpg"
        caminho(52) = "\r3772.jpg"
        caminho(53) = "\r3774.jpg"
        caminho(54) = "\r3776.jpg"
        caminho(55) = "\r3778.jpg"
        caminho(56) = "\r3780.jpg"
        caminho(57) = "\r3782.jpg"
        caminho(58) = "\r3800.jpg"
        caminho(59) = "\r3900.jpg"
        caminho(60) = "\r3901.jpg"
        caminho(61) = "\r3902.jpg"
        caminho(62) = "\r3903.jpg"
        caminho(63) = "\r3904.jpg"
        caminho(64) = "\r3905.jpg"
        ' r3906d and r3906e are two pictures sharing the number 3906, told apart by the final
        ' letter. They sit at indices 65 and 66, and their labels keep the letters.
        caminho(65) = "\r3906d.jpg"
        caminho(66) = "\r3906e.jpg"
        caminho(67) = "\r3907.jpg"
        ' r3610 comes after r3907 here and in the list below. The order is by position, not by
        ' number, so sorting only one side breaks the pairing.
        caminho(68) = "\r3610.jpg"
        ' The metal file names keep their two-digit padding, and so do the labels below
        ' ("metal01", not "metal 1"). That padding holds only in acer2; acesp and acesc use
        ' spaced, unpadded labels.
        caminho(69) = "\metal01.jpg"
        caminho(70) = "\metal02.jpg"
        caminho(71) = "\metal03.jpg"
        caminho(72) = "\metal04.jpg"
        caminho(73) = "\metal05.jpg"
        caminho(74) = "\metal06.jpg"
        caminho(75) = "\metal07.jpg"
        caminho(76) = "\metal08.jpg"
        caminho(77) = "\metal09.jpg"
        caminho(78) = "\metal10.jpg"
        caminho(79) = "\metal11.jpg"
        caminho(80) = "\metal12.jpg"
        caminho(81) = "\metal13.jpg"
        caminho(82) = "\metal14.jpg"
        caminho(83) = "\metal15.jpg"
        caminho(84) = "\metal16.jpg"
        caminho(85) = "\metal17.jpg"
        caminho(86) = "\metal18.jpg"
        caminho(87) = "\metal19.jpg"
        caminho(88) = "\metal20.jpg"
        caminho(89) = "\metal21.jpg"
        caminho(90) = "\metal22.jpg"
        caminho(91) = "\metal23.jpg"
        caminho(92) = "\metal24.jpg"
        ' Index 93 is the last slot this method writes. acesp and acesc also fill slot 94, which
        ' this method leaves exactly as it finds it.
        caminho(93) = "\metal25.jpg"

        ' Same text as item 0 of the list below; change both together so the first entry can still
        ' be found by its label.
        ace_inicial = "r2098"

        ' Items are appended, so the list must be empty before this runs. Any item already present
        ' pushes every label away from its caminho slot by that many places. Keep this block in
        ' the same order as the path block above; both end at index 93.
        Listbox1.Items.Add("r2098")
        ' Label number two, at item 1, pairs with caminho(1), "\r2099.jpg". Each label here is
        ' that path with the backslash and ".jpg" removed.
        Listbox1.Items.Add("r2099")
        Listbox1.Items.Add("r2100")
        Listbox1.Items.Add("r2100g")
        Listbox1.Items.Add("r2102")
        Listbox1.Items.Add("r2104")
        Listbox1.Items.Add("r2106")
        Listbox1.Items.Add("r2403")
        Listbox1.Items.Add("r2404")
        Listbox1.Items.Add("r2405")
        Listbox1.Items.Add("r3000")
        Listbox1.Items.Add("r3001")
        ' "r3001-1" keeps its hyphen as item 12, the same position as "\r3001-1.jpg" in
        ' caminho(12).
        Listbox1.Items.Add("r3001-1")
        Listbox1.Items.Add("r3010")
        Listbox1.Items.Add("r3011")
        Listbox1.Items.Add("r3012")
        Listbox1.Items.Add("r3015")
        Listbox1.Items.Add("r3020")
        Listbox1.Items.Add("r3026")
        Listbox1.Items.Add("r3037")
        Listbox1.Items.Add("r3042")
        Listbox1.Items.Add("r3047")
        Listbox1.Items.Add("r3057")
        ' "r3087g" is item 23, matching caminho(23). Dropping the letter from only one side would
        ' leave the label and the file name no longer spelled alike.
        Listbox1.Items.Add("r3087g")
        Listbox1.Items.Add("r3100")
        Listbox1.Items.Add("r3101")
        Listbox1.Items.Add("r3262")
        Listbox1.Items.Add("r3301")
        Listbox1.Items.Add("r3302")
        Listbox1.Items.Add("r3400")
        Listbox1.Items.Add("r3401")
        Listbox1.Items.Add("r3402")
        Listbox1.Items.Add("r3500")
        Listbox1.Items.Add("r3505")
        Listbox1.Items.Add("r3570")
        Listbox1.Items.Add("r3580")
        Listbox1.Items.Add("r3590")
        ' "r3600" is item 37, and the next label is "r3630". r3610 is not slotted in between; it
        ' is appended later at item 68, mirroring caminho(68).
        Listbox1.Items.Add("r3600")
        Listbox1.Items.Add("r3630")
        Listbox1.Items.Add("r3640")
        Listbox1.Items.Add("r3670")
        Listbox1.Items.Add("r3680")
        Listbox1.Items.Add("r3700")
        Listbox1.Items.Add("r3701")
        Listbox1.Items.Add("r3752")
        Listbox1.Items.Add("r3754")
        Listbox1.Items.Add("r3756")
        Listbox1.Items.Add("r3760")
        Listbox1.Items.Add("r3764")
        Listbox1.Items.Add("r3766")
        Listbox1.Items.Add("r3768")
        Listbox1.Items.Add("r3770")
        Listbox1.Items.Add("r3772")
        Listbox1.Items.Add("r3774")
        Listbox1.Items.Add("r3776")
        Listbox1.Items.Add("r3778")
        Listbox1.Items.Add("r3780")
        Listbox1.Items.Add("r3782")
        Listbox1.Items.Add("r3800")
        Listbox1.Items.Add("r3900")
        Listbox1.Items.Add("r3901")
        Listbox1.Items.Add("r3902")
        Listbox1.Items.Add("r3903")
        Listbox1.Items.Add("r3904")
        Listbox1.Items.Add("r3905")
        ' "r3906d" and "r3906e" land at items 65 and 66, the same pair of slots as their paths.
        Listbox1.Items.Add("r3906d")
        Listbox1.Items.Add("r3906e")
        Listbox1.Items.Add("r3907")
        ' This is the last r label, item 68, so the next Add lands at item 69, where the metal
        ' block must start.
        Listbox1.Items.Add("r3610")
        ' metal01 is item 69, matching caminho(69) above; all 25 metal entries keep that offset.
        Listbox1.Items.Add("metal01")
        ' For the metal entries the list index is the metal number plus 68: metal02 is 70 and
        ' metal25 is 93.
        Listbox1.Items.Add("metal02")
        Listbox1.Items.Add("metal03")
        Listbox1.Items.Add("metal04")
        Listbox1.Items.Add("metal05")
        Listbox1.Items.Add("metal06")
        Listbox1.Items.Add("metal07")
        Listbox1.Items.Add("metal08")
        Listbox1.Items.Add("metal09")
        Listbox1.Items.Add("metal10")
        Listbox1.Items.Add("metal11")
        Listbox1.Items.Add("metal12")
        Listbox1.Items.Add("metal13")
        Listbox1.Items.Add("metal14")
        Listbox1.Items.Add("metal15")
        Listbox1.Items.Add("metal16")
        Listbox1.Items.Add("metal17")
        Listbox1.Items.Add("metal18")
        Listbox1.Items.Add("metal19")
        Listbox1.Items.Add("metal20")
        Listbox1.Items.Add("metal21")
        Listbox1.Items.Add("metal22")
        Listbox1.Items.Add("metal23")
        Listbox1.Items.Add("metal24")
        ' Item 93 is the last label, so after this method runs on an empty list, Listbox1 holds 94
        ' items, one for each slot from caminho(0) to caminho(93).
        Listbox1.Items.Add("metal25")

    End Sub

    ''' <summary>
    ''' Fills caminho and Listbox1 with 95 entries, indices 0 to 94: almofada, dvd, 2 lareira, 34
    ''' mesa, 29 poltrona, 6 puf and 22 sofa (1+1+2+34+29+6+22 = 95).
    ''' </summary>
    Private Sub acesp()
        ' The file names number every entry from 01, even single items such as almofada01 and
        ' dvd01. The labels further down drop that number for these two.
        caminho(0) = "\almofada01.jpg"
        caminho(1) = "\dvd01.jpg"
        ' The two lareira pictures take indices 2 and 3. Everything after them is offset by those
        ' first four single entries.
        caminho(2) = "\lareira01.jpg"
        caminho(3) = "\lareira02.jpg"
        ' In the mesa block the index is the mesa number plus 3: mesa01 is 4 and mesa34 is 37.
        caminho(4) = "\mesa01.jpg"
        caminho(5) = "\mesa02.jpg"
        caminho(6) = "\mesa03.jpg"
        caminho(7) = "\mesa04.jpg"
        caminho(8) = "\mesa05.jpg"
        caminho(9) = "\mesa06.jpg"
        caminho(10) = "\mesa07.jpg"
        caminho(11) = "\mesa08.jpg"
        caminho(12) = "\mesa09.jpg"
        caminho(13) = "\mesa10.jpg"
        caminho(14) = "\mesa11.jpg"
        caminho(15) = "\mesa12.jpg"
        caminho(16) = "\mesa13.jpg"
        caminho(17) = "\mesa14.jpg"
        caminho(18) = "\mesa15.jpg"
        caminho(19) = "\mesa16.jpg"
        caminho(20) = "\mesa17.jpg"
        caminho(21) = "\mesa18.jpg"
        caminho(22) = "\mesa19.jpg"
        caminho(23) = "\mesa20.jpg"
        caminho(24) = "\mesa21.jpg"
        caminho(25) = "\mesa22.jpg"
        caminho(26) = "\mesa23.jpg"
        caminho(27) = "\mesa24.jpg"
        caminho(28) = "\mesa25.jpg"
        caminho(29) = "\mesa26.jpg"
        caminho(30) = "\mesa27.jpg"
        caminho(31) = "\mesa28.jpg"
        caminho(32) = "\mesa29.jpg"
        caminho(33) = "\mesa30.jpg"
        caminho(34) = "\mesa31.jpg"
        caminho(35) = "\mesa32.jpg"
        caminho(36) = "\mesa33.jpg"
        caminho(37) = "\mesa34.jpg"
        ' For poltrona01 to poltrona23 the index is the number plus 37: poltrona01 is 38 and
        ' poltrona23 is 60.
        caminho(38) = "\poltrona01.jpg"
        caminho(39) = "\poltrona02.jpg"
        caminho(40) = "\poltrona03.jpg"
        caminho(41) = "\poltrona04.jpg"
        caminho(42) = "\poltrona05.jpg"
        caminho(43) = "\poltrona06.jpg"
        caminho(44) = "\poltrona07.jpg"
        caminho(45) = "\poltrona08.jpg"
        caminho(46) = "\poltrona09.jpg"
        caminho(47) = "\poltrona10.jpg"
        caminho(48) = "\poltrona11.jpg"
        caminho(49) = "\poltrona12.jpg"
        caminho(50) = "\poltrona13.jpg"
        caminho(51) = "\poltrona14.jpg"
        caminho(52) = "\poltrona15.jpg"
        caminho(53) = "\poltrona16.jpg"
        caminho(54) = "\poltrona17.jpg"
        caminho(55) = "\poltrona18.jpg"
        caminho(56) = "\poltrona19.jpg"
        caminho(57) = "\poltrona20.jpg"
        caminho(58) = "\poltrona21.jpg"
        caminho(59) = "\poltrona22.jpg"
        caminho(60) = "\poltrona23.jpg"
        ' There is no poltrona24 in either the paths or the labels, so from here on the label
        ' number and the index drift apart. Index 61 is poltrona25.jpg and "poltrona 25". Adding a
        ' number 24 means inserting it in both blocks at the same index, which shifts every later
        ' entry by one.
        caminho(61) = "\poltrona25.jpg"
        ' After the missing 24 the index is the number plus 36: poltrona26 is 62 and poltrona30 is
        ' 66.
        caminho(62) = "\poltrona26.jpg"
        caminho(63) = "\poltrona27.jpg"
        caminho(64) = "\poltrona28.jpg"
        caminho(65) = "\poltrona29.jpg"
        caminho(66) = "\poltrona30.jpg"
        ' The puf index is the number plus 66, so puf01 is 67 and puf06 is 72.
        caminho(67) = "\puf01.jpg"
        caminho(68) = "\puf02.jpg"
        caminho(69) = "\puf03.jpg"
        caminho(70) = "\puf04.jpg"
        caminho(71) = "\puf05.jpg"
        caminho(72) = "\puf06.jpg"
        ' The sofa index is the number plus 72, so sofa22 ends at 94. That is one slot beyond the
        ' last one acer2 writes.
        caminho(73) = "\sofa01.jpg"
        caminho(74) = "\sofa02.jpg"
        caminho(75) = "\sofa03.jpg"
        caminho(76) = "\sofa04.jpg"
        caminho(77) = "\sofa05.jpg"
        caminho(78) = "\sofa06.jpg"
        caminho(79) = "\sofa07.jpg"
        caminho(80) = "\sofa08.jpg"
        caminho(81) = "\sofa09.jpg"
        caminho(82) = "\sofa10.jpg"
        caminho(83) = "\sofa11.jpg"
        caminho(84) = "\sofa12.jpg"
        caminho(85) = "\sofa13.jpg"
        caminho(86) = "\sofa14.jpg"
        caminho(87) = "\sofa15.jpg"
        caminho(88) = "\sofa16.jpg"
        caminho(89) = "\sofa17.jpg"
        caminho(90) = "\sofa18.jpg"
        caminho(91) = "\sofa19.jpg"
        caminho(92) = "\sofa20.jpg"
        caminho(93) = "\sofa21.jpg"
        ' This is the 95th and last path, at slot 94.
        caminho(94) = "\sofa22.jpg"

        ' Same text as item 0 of the list below; change both together.
        ace_inicial = "almofada"

        ' As in acer2, labels are appended, so Listbox1 must be empty before this runs. Otherwise
        ' every label sits that many places away from its caminho slot.
        Listbox1.Items.Add("almofada")
        Listbox1.Items.Add("dvd")
        ' "lareira 1" uses a space and an unpadded number, while its file is lareira01.jpg. The
        ' two are linked only by index 2.
        Listbox1.Items.Add("lareira 1")
        Listbox1.Items.Add("lareira 2")
        ' Labels here are not file names. "mesa 1" reaches mesa01.jpg only through their shared
        ' index 4, so a file name cannot be rebuilt from the label text.
        Listbox1.Items.Add("mesa 1")
        ' The mesa labels run from "mesa 1" at item 4 to "mesa 34" at item 37, the same span as
        ' the mesa paths.
        Listbox1.Items.Add("mesa 2")
        Listbox1.Items.Add("mesa 3")
        Listbox1.Items.Add("mesa 4")
        Listbox1.Items.Add("mesa 5")
        Listbox1.Items.Add("mesa 6")
        Listbox1.Items.Add("mesa 7")
        Listbox1.Items.Add("mesa 8")
        Listbox1.Items.Add("mesa 9")
        Listbox1.Items.Add("mesa 10")
        Listbox1.Items.Add("mesa 11")
        Listbox1.Items.Add("mesa 12")
        Listbox1.Items.Add("mesa 13")
        Listbox1.Items.Add("mesa 14")
        Listbox1.Items.Add("mesa 15")
        Listbox1.Items.Add("mesa 16")
        Listbox1.Items.Add("mesa 17")
        Listbox1.Items.Add("mesa 18")
        Listbox1.Items.Add("mesa 19")
        Listbox1.Items.Add("mesa 20")
        Listbox1.Items.Add("mesa 21")
        Listbox1.Items.Add("mesa 22")
        Listbox1.Items.Add("mesa 23")
        Listbox1.Items.Add("mesa 24")
        Listbox1.Items.Add("mesa 25")
        Listbox1.Items.Add("mesa 26")
        Listbox1.Items.Add("mesa 27")
        Listbox1.Items.Add("mesa 28")
        Listbox1.Items.Add("mesa 29")
        Listbox1.Items.Add("mesa 30")
        Listbox1.Items.Add("mesa 31")
        Listbox1.Items.Add("mesa 32")
        Listbox1.Items.Add("mesa 33")
        Listbox1.Items.Add("mesa 34")
        ' "poltrona 1" is item 38, pairing with caminho(38), "\poltrona01.jpg".
        Listbox1.Items.Add("poltrona 1")
        Listbox1.Items.Add("poltrona 2")
        Listbox1.Items.Add("poltrona 3")
        Listbox1.Items.Add("poltrona 4")
        Listbox1.Items.Add("poltrona 5")
        Listbox1.Items.Add("poltrona 6")
        Listbox1.Items.Add("poltrona 7")
        Listbox1.Items.Add("poltrona 8")
        Listbox1.Items.Add("poltrona 9")
        Listbox1.Items.Add("poltrona 10")
        Listbox1.Items.Add("poltrona 11")
        Listbox1.Items.Add("poltrona 12")
        Listbox1.Items.Add("poltrona 13")
        Listbox1.Items.Add("poltrona 14")
        Listbox1.Items.Add("poltrona 15")
        Listbox1.Items.Add("poltrona 16")
        Listbox1.Items.Add("poltrona 17")
        Listbox1.Items.Add("poltrona 18")
        Listbox1.Items.Add("poltrona 19")
        Listbox1.Items.Add("poltrona 20")
        Listbox1.Items.Add("poltrona 21")
        Listbox1.Items.Add("poltrona 22")
        ' "poltrona 23" is item 60. The next label is "poltrona 25" at 61, which keeps the list
        ' aligned with the same gap in caminho.
        Listbox1.Items.Add("poltrona 23")
        Listbox1.Items.Add("poltrona 25")
        Listbox1.Items.Add("poltrona 26")
        Listbox1.Items.Add("poltrona 27")
        Listbox1.Items.Add("poltrona 28")
        Listbox1.Items.Add("poltrona 29")
        Listbox1.Items.Add("poltrona 30")
        ' puf 1 is item 67 and sofa 1 is item 73, matching caminho(67) and caminho(73).
        Listbox1.Items.Add("puf 1")
        ' The puf labels run from item 67 to 72, with "puf 2" at 68.
        Listbox1.Items.Add("puf 2")
        Listbox1.Items.Add("puf 3")
        Listbox1.Items.Add("puf 4")
        Listbox1.Items.Add("puf 5")
        Listbox1.Items.Add("puf 6")
        Listbox1.Items.Add("sofa 1")
        Listbox1.Items.Add("sofa 2")
        Listbox1.Items.Add("sofa 3")
        Listbox1.Items.Add("sofa 4")
        Listbox1.Items.Add("sofa 5")
        Listbox1.Items.Add("sofa 6")
        Listbox1.Items.Add("sofa 7")
        Listbox1.Items.Add("sofa 8")
        Listbox1.Items.Add("sofa 9")
        Listbox1.Items.Add("sofa 10")
        Listbox1.Items.Add("sofa 11")
        Listbox1.Items.Add("sofa 12")
        Listbox1.Items.Add("sofa 13")
        Listbox1.Items.Add("sofa 14")
        Listbox1.Items.Add("sofa 15")
        Listbox1.Items.Add("sofa 16")
        Listbox1.Items.Add("sofa 17")
        Listbox1.Items.Add("sofa 18")
        Listbox1.Items.Add("sofa 19")
        Listbox1.Items.Add("sofa 20")
        Listbox1.Items.Add("sofa 21")
        ' "sofa 22" is item 94. After this method runs on an empty list, Listbox1 holds 95 items.
        Listbox1.Items.Add("sofa 22")

    End Sub


    ''' <summary>
    ''' Spanish-label twin of acesp. The caminho table is identical index for index, and only the
    ''' list text differs, so any change to the pictures must be made in both methods. It writes 95
    ''' entries, indices 0 to 94.
    ''' </summary>
    Private Sub acesc()
        ' This path table is a copy of the one in acesp. Adding, removing or reordering a picture
        ' in only one of the two methods makes the same index show different files depending on
        ' which method filled caminho.
        caminho(0) = "\almofada01.jpg"
        caminho(1) = "\dvd01.jpg"
        caminho(2) = "\lareira01.jpg"
        caminho(3) = "\lareira02.jpg"
        caminho(4) = "\mesa01.jpg"
        caminho(5) = "\mesa02.jpg"
        caminho(6) = "\mesa03.jpg"
        caminho(7) = "\mesa04.jpg"
        caminho(8) = "\mesa05.jpg"
        caminho(9) = "\mesa06.jpg"
        caminho(10) = "\mesa07.jpg"
        caminho(11) = "\mesa08.jpg"
        caminho(12) = "\mesa09.jpg"
        caminho(13) = "\mesa10.jpg"
        caminho(14) = "\mesa11.jpg"
        caminho(15) = "\mesa12.jpg"
        caminho(16) = "\mesa13.jpg"
        caminho(17) = "\mesa14.jpg"
        caminho(18) = "\mesa15.jpg"
        caminho(19) = "\mesa16.jpg"
        caminho(20) = "\mesa17.jpg"
        caminho(21) = "\mesa18.jpg"
        caminho(22) = "\mesa19.jpg"
        caminho(23) = "\mesa20.jpg"
        caminho(24) = "\mesa21.jpg"
        caminho(25) = "\mesa22.jpg"
        caminho(26) = "\mesa23.jpg"
        caminho(27) = "\mesa24.jpg"
        caminho(28) = "\mesa25.jpg"
        caminho(29) = "\mesa26.jpg"
        caminho(30) = "\mesa27.jpg"
        caminho(31) = "\mesa28.jpg"
        caminho(32) = "\mesa29.jpg"
        caminho(33) = "\mesa30.jpg"
        caminho(34) = "\mesa31.jpg"
        caminho(35) = "\mesa32.jpg"
        caminho(36) = "\mesa33.jpg"
        caminho(37) = "\mesa34.jpg"
        caminho(38) = "\poltrona01.jpg"
        caminho(39) = "\poltrona02.jpg"
        caminho(40) = "\poltrona03.jpg"
        caminho(41) = "\poltrona04.jpg"
        caminho(42) = "\poltrona05.jpg"
        caminho(43) = "\poltrona06.jpg"
        caminho(44) = "\poltrona07.jpg"
        caminho(45) = "\poltrona08.jpg"
        caminho(46) = "\poltrona09.jpg"
        caminho(47) = "\poltrona10.jpg"
        caminho(48) = "\poltrona11.jpg"
        caminho(49) = "\poltrona12.jpg"
        caminho(50) = "\poltrona13.jpg"
        caminho(51) = "\poltrona14.jpg"
        caminho(52) = "\poltrona15.jpg"
        caminho(53) = "\poltrona16.jpg"
        caminho(54) = "\poltrona17.jpg"
        caminho(55) = "\poltrona18.jpg"
        caminho(56) = "\poltrona19.jpg"
        caminho(57) = "\poltrona20.jpg"
        caminho(58) = "\poltrona21.jpg"
        caminho(59) = "\poltrona22.jpg"
        caminho(60) = "\poltrona23.jpg"
        ' The gap at poltrona 24 is repeated here, so index 61 is poltrona25.jpg, exactly as in
        ' acesp.
        caminho(61) = "\poltrona25.jpg"
        caminho(62) = "\poltrona26.jpg"
        caminho(63) = "\poltrona27.jpg"
        caminho(64) = "\poltrona28.jpg"
        caminho(65) = "\poltrona29.jpg"
        caminho(66) = "\poltrona30.jpg"
        caminho(67) = "\puf01.jpg"
        caminho(68) = "\puf02.jpg"
        caminho(69) = "\puf03.jpg"
        caminho(70) = "\puf04.jpg"
        caminho(71) = "\puf05.jpg"
        caminho(72) = "\puf06.jpg"
        caminho(73) = "\sofa01.jpg"
        caminho(74) = "\sofa02.jpg"
        caminho(75) = "\sofa03.jpg"
        caminho(76) = "\sofa04.jpg"
        caminho(77) = "\sofa05.jpg"
        caminho(78) = "\sofa06.jpg"
        caminho(79) = "\sofa07.jpg"
        caminho(80) = "\sofa08.jpg"
        caminho(81) = "\sofa09.jpg"
        caminho(82) = "\sofa10.jpg"
        caminho(83) = "\sofa11.jpg"
        caminho(84) = "\sofa12.jpg"
        caminho(85) = "\sofa13.jpg"
        caminho(86) = "\sofa14.jpg"
        caminho(87) = "\sofa15.jpg"
        caminho(88) = "\sofa16.jpg"
        caminho(89) = "\sofa17.jpg"
        caminho(90) = "\sofa18.jpg"
        caminho(91) = "\sofa19.jpg"
        caminho(92) = "\sofa20.jpg"
        caminho(93) = "\sofa21.jpg"
        ' The last path is at slot 94, giving 95 in all, the same count and order as acesp.
        caminho(94) = "\sofa22.jpg"

        ' Matches item 0 of this Spanish list, "almuada", not the "almofada" used by acesp,
        ' because the two methods fill the list with different text.
        ace_inicial = "almuada"

        ' Item 0 pairs with caminho(0), "\almofada01.jpg", even though the label text differs from
        ' acesp. The list must be empty before this runs, or every later label drifts off its
        ' path.
        Listbox1.Items.Add("almuada")
        ' "dvd" reads the same in both methods and stays at item 1.
        Listbox1.Items.Add("dvd")
        ' The chimenea labels pair with lareira01.jpg and lareira02.jpg at indices 2 and 3.
        Listbox1.Items.Add("chimenea 1")
        Listbox1.Items.Add("chimenea 2")
        ' The mesa labels are spelled as in acesp and run from item 4 to item 37.
        Listbox1.Items.Add("mesa 1")
        Listbox1.Items.Add("mesa 2")
        Listbox1.Items.Add("mesa 3")
        Listbox1.Items.Add("mesa 4")
        Listbox1.Items.Add("mesa 5")
        Listbox1.Items.Add("mesa 6")
        Listbox1.Items.Add("mesa 7")
        Listbox1.Items.Add("mesa 8")
        Listbox1.Items.Add("mesa 9")
        Listbox1.Items.Add("mesa 10")
        Listbox1.Items.Add("mesa 11")
        Listbox1.Items.Add("mesa 12")
        Listbox1.Items.Add("mesa 13")
        Listbox1.Items.Add("mesa 14")
        Listbox1.Items.Add("mesa 15")
        Listbox1.Items.Add("mesa 16")
        Listbox1.Items.Add("mesa 17")
        Listbox1.Items.Add("mesa 18")
        Listbox1.Items.Add("mesa 19")
        Listbox1.Items.Add("mesa 20")
        Listbox1.Items.Add("mesa 21")
        Listbox1.Items.Add("mesa 22")
        Listbox1.Items.Add("mesa 23")
        Listbox1.Items.Add("mesa 24")
        Listbox1.Items.Add("mesa 25")
        Listbox1.Items.Add("mesa 26")
        Listbox1.Items.Add("mesa 27")
        Listbox1.Items.Add("mesa 28")
        Listbox1.Items.Add("mesa 29")
        Listbox1.Items.Add("mesa 30")
        Listbox1.Items.Add("mesa 31")
        Listbox1.Items.Add("mesa 32")
        Listbox1.Items.Add("mesa 33")
        ' "mesa 34" is item 37, so the butaca labels start at 38, matching caminho(38).
        Listbox1.Items.Add("mesa 34")
        ' The butaca labels pair with the poltrona pictures at indices 38 to 66, with the same gap
        ' at number 24.
        Listbox1.Items.Add("butaca 1")
        Listbox1.Items.Add("butaca 2")
        Listbox1.Items.Add("butaca 3")
        Listbox1.Items.Add("butaca 4")
        Listbox1.Items.Add("butaca 5")
        Listbox1.Items.Add("butaca 6")
        Listbox1.Items.Add("butaca 7")
        Listbox1.Items.Add("butaca 8")
        Listbox1.Items.Add("butaca 9")
        Listbox1.Items.Add("butaca 10")
        Listbox1.Items.Add("butaca 11")
        Listbox1.Items.Add("butaca 12")
        Listbox1.Items.Add("butaca 13")
        Listbox1.Items.Add("butaca 14")
        Listbox1.Items.Add("butaca 15")
        Listbox1.Items.Add("butaca 16")
        Listbox1.Items.Add("butaca 17")
        Listbox1.Items.Add("butaca 18")
        Listbox1.Items.Add("butaca 19")
        Listbox1.Items.Add("butaca 20")
        Listbox1.Items.Add("butaca 21")
        Listbox1.Items.Add("butaca 22")
        ' "butaca 23" is item 60, and the next label, "butaca 25", is item 61, paired with
        ' poltrona25.jpg.
        Listbox1.Items.Add("butaca 23")
        Listbox1.Items.Add("butaca 25")
        Listbox1.Items.Add("butaca 26")
        Listbox1.Items.Add("butaca 27")
        Listbox1.Items.Add("butaca 28")
        Listbox1.Items.Add("butaca 29")
        Listbox1.Items.Add("butaca 30")
        ' The puf and sofa labels are spelled as in acesp, covering items 67 to 72 and 73 to 94.
        Listbox1.Items.Add("puf 1")
        Listbox1.Items.Add("puf 2")
        Listbox1.Items.Add("puf 3")
        Listbox1.Items.Add("puf 4")
        Listbox1.Items.Add("puf 5")
        Listbox1.Items.Add("puf 6")
        Listbox1.Items.Add("sofa 1")
        Listbox1.Items.Add("sofa 2")
        Listbox1.Items.Add("sofa 3")
        Listbox1.Items.Add("sofa 4")
        Listbox1.Items.Add("sofa 5")
        Listbox1.Items.Add("sofa 6")
        Listbox1.Items.Add("sofa 7")
        Listbox1.Items.Add("sofa 8")
        Listbox1.Items.Add("sofa 9")
        Listbox1.Items.Add("sofa 10")
        Listbox1.Items.Add("sofa 11")
        Listbox1.Items.Add("sofa 12")
        Listbox1.Items.Add("sofa 13")
        Listbox1.Items.Add("sofa 14")
        Listbox1.Items.Add("sofa 15")
        Listbox1.Items.Add("sofa 16")
        Listbox1.Items.Add("sofa 17")
        Listbox1.Items.Add("sofa 18")
        Listbox1.Items.Add("sofa 19")
        Listbox1.Items.Add("sofa 20")
        Listbox1.Items.Add("sofa 21")
        ' "sofa 22" is item 94, the final one. After this method runs on an empty list, Listbox1
        ' holds 95 items, one per caminho slot.
        Listbox1.Items.Add("sofa 22")

    End Sub

End Class
