Partial Public Class acessorios
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills the faucet list with Portuguese labels. Index i pairs with file number i+1 and label
    ''' number i+1. For example, caminho(9) is torneira10.jpg and the tenth item is "Torneira 10".
    ''' The two-digit padding exists only in the file names.
    ''' </summary>
    Private Sub acetp()
        ' Each assignment overwrites one slot of caminho and leaves the other slots as they were.
        ' Slot 0 holds the picture for list position 0, so torneira01.jpg and "Torneira 1" form
        ' the pair that ace_inicial names.
        caminho(0) = "\torneira01.jpg"
        caminho(1) = "\torneira02.jpg"
        caminho(2) = "\torneira03.jpg"
        caminho(3) = "\torneira04.jpg"
        caminho(4) = "\torneira05.jpg"
        caminho(5) = "\torneira06.jpg"
        caminho(6) = "\torneira07.jpg"
        caminho(7) = "\torneira08.jpg"
        ' The zero padding keeps the file names in index order when they are sorted as plain text.
        ' torneira09.jpg sorts before torneira10.jpg, whereas an unpadded torneira9 would sort
        ' after torneira10.
        caminho(8) = "\torneira09.jpg"
        caminho(9) = "\torneira10.jpg"
        caminho(10) = "\torneira11.jpg"
        caminho(11) = "\torneira12.jpg"
        caminho(12) = "\torneira13.jpg"
        caminho(13) = "\torneira14.jpg"
        caminho(14) = "\torneira15.jpg"
        caminho(15) = "\torneira16.jpg"
        caminho(16) = "\torneira17.jpg"
        caminho(17) = "\torneira18.jpg"
        caminho(18) = "\torneira19.jpg"
        caminho(19) = "\torneira20.jpg"
        caminho(20) = "\torneira21.jpg"
        caminho(21) = "\torneira22.jpg"
        caminho(22) = "\torneira23.jpg"
        caminho(23) = "\torneira24.jpg"
        caminho(24) = "\torneira25.jpg"
        caminho(25) = "\torneira26.jpg"
        caminho(26) = "\torneira27.jpg"
        caminho(27) = "\torneira28.jpg"
        caminho(28) = "\torneira29.jpg"
        caminho(29) = "\torneira30.jpg"
        caminho(30) = "\torneira31.jpg"
        caminho(31) = "\torneira32.jpg"
        caminho(32) = "\torneira33.jpg"
        caminho(33) = "\torneira34.jpg"
        caminho(34) = "\torneira35.jpg"
        caminho(35) = "\torneira36.jpg"
        caminho(36) = "\torneira37.jpg"
        caminho(37) = "\torneira38.jpg"
        caminho(38) = "\torneira39.jpg"
        caminho(39) = "\torneira40.jpg"
        caminho(40) = "\torneira41.jpg"
        caminho(41) = "\torneira42.jpg"
        caminho(42) = "\torneira43.jpg"
        caminho(43) = "\torneira44.jpg"
        caminho(44) = "\torneira45.jpg"
        caminho(45) = "\torneira46.jpg"
        caminho(46) = "\torneira47.jpg"
        caminho(47) = "\torneira48.jpg"
        caminho(48) = "\torneira49.jpg"
        caminho(49) = "\torneira50.jpg"
        caminho(50) = "\torneira51.jpg"
        caminho(51) = "\torneira52.jpg"
        caminho(52) = "\torneira53.jpg"
        ' Index 53 is the highest slot written here, so this method sets 54 entries. Slots 54 and
        ' up are not touched. After aceup or aceuc has run, caminho(54) through caminho(93) still
        ' hold their names, for example cortina12.jpg at 54, but no item added by this method sits
        ' at those positions.
        caminho(53) = "\torneira54.jpg"
        ' Keep this equal to the first label added below, including case, since "Torneira 1" and
        ' "torneira 1" are different strings.
        ace_inicial = "Torneira 1"
        ' Items are only appended and the list is not cleared here. Positions line up with caminho
        ' only when the list is empty on entry; running two fill methods in a row shifts every
        ' later index.
        Listbox1.Items.Add("Torneira 1")
        ' Each Add appends at position Items.Count. This item lands at position 1 only because
        ' exactly one item was added before it. Inserting an extra Add above would move it and
        ' every later item down by one.
        Listbox1.Items.Add("Torneira 2")
        Listbox1.Items.Add("Torneira 3")
        Listbox1.Items.Add("Torneira 4")
        Listbox1.Items.Add("Torneira 5")
        Listbox1.Items.Add("Torneira 6")
        Listbox1.Items.Add("Torneira 7")
        Listbox1.Items.Add("Torneira 8")
        Listbox1.Items.Add("Torneira 9")
        Listbox1.Items.Add("Torneira 10")
        Listbox1.Items.Add("Torneira 11")
        Listbox1.Items.Add("Torneira 12")
        Listbox1.Items.Add("Torneira 13")
        Listbox1.Items.Add("Torneira 14")
        Listbox1.Items.Add("Torneira 15")
        Listbox1.Items.Add("Torneira 16")
        Listbox1.Items.Add("Torneira 17")
        Listbox1.Items.Add("Torneira 18")
        Listbox1.Items.Add("Torneira 19")
        Listbox1.Items.Add("Torneira 20")
        Listbox1.Items.Add("Torneira 21")
        Listbox1.Items.Add("Torneira 22")
        Listbox1.Items.Add("Torneira 23")
        Listbox1.Items.Add("Torneira 24")
        Listbox1.Items.Add("Torneira 25")
        Listbox1.Items.Add("Torneira 26")
        Listbox1.Items.Add("Torneira 27")
        Listbox1.Items.Add("Torneira 28")
        Listbox1.Items.Add("Torneira 29")
        Listbox1.Items.Add("Torneira 30")
        Listbox1.Items.Add("Torneira 31")
        Listbox1.Items.Add("Torneira 32")
        Listbox1.Items.Add("Torneira 33")
        Listbox1.Items.Add("Torneira 34")
        Listbox1.Items.Add("Torneira 35")
        Listbox1.Items.Add("Torneira 36")
        Listbox1.Items.Add("Torneira 37")
        Listbox1.Items.Add("Torneira 38")
        Listbox1.Items.Add("Torneira 39")
        Listbox1.Items.Add("Torneira 40")
        Listbox1.Items.Add("Torneira 41")
        Listbox1.Items.Add("Torneira 42")
        Listbox1.Items.Add("Torneira 43")
        Listbox1.Items.Add("Torneira 44")
        Listbox1.Items.Add("Torneira 45")
        Listbox1.Items.Add("Torneira 46")
        Listbox1.Items.Add("Torneira 47")
        Listbox1.Items.Add("Torneira 48")
        Listbox1.Items.Add("Torneira 49")
        Listbox1.Items.Add("Torneira 50")
        Listbox1.Items.Add("Torneira 51")
        Listbox1.Items.Add("Torneira 52")
        Listbox1.Items.Add("Torneira 53")
        ' The fifty-fourth item lands at position 53, the same index as the last caminho slot
        ' written above, so the labels and the file names end together. Adding a "Torneira 55"
        ' would also need a caminho(54) entry, and caminho would need room for that index.
        Listbox1.Items.Add("Torneira 54")
    End Sub

    ''' <summary>
    ''' Uses the same 54 pictures as acetp in the same order; only the labels differ ("yave n"
    ''' instead of "Torneira n"). A change to one file list has to be repeated in the other.
    ''' </summary>
    Private Sub acetc()
        'Torneira Yave
        caminho(0) = "\torneira01.jpg"
        ' This block matches acetp slot for slot. For instance, caminho(1) is torneira02.jpg in
        ' both, so the picture behind the second item is the same whichever of the two methods
        ' filled the list.
        caminho(1) = "\torneira02.jpg"
        caminho(2) = "\torneira03.jpg"
        caminho(3) = "\torneira04.jpg"
        caminho(4) = "\torneira05.jpg"
        caminho(5) = "\torneira06.jpg"
        caminho(6) = "\torneira07.jpg"
        caminho(7) = "\torneira08.jpg"
        caminho(8) = "\torneira09.jpg"
        caminho(9) = "\torneira10.jpg"
        caminho(10) = "\torneira11.jpg"
        caminho(11) = "\torneira12.jpg"
        caminho(12) = "\torneira13.jpg"
        caminho(13) = "\torneira14.jpg"
        caminho(14) = "\torneira15.jpg"
        caminho(15) = "\torneira16.jpg"
        caminho(16) = "\torneira17.jpg"
        caminho(17) = "\torneira18.jpg"
        caminho(18) = "\torneira19.jpg"
        caminho(19) = "\torneira20.jpg"
        caminho(20) = "\torneira21.jpg"
        caminho(21) = "\torneira22.jpg"
        caminho(22) = "\torneira23.jpg"
        caminho(23) = "\torneira24.jpg"
        caminho(24) = "\torneira25.jpg"
        caminho(25) = "\torneira26.jpg"
        caminho(26) = "\torneira27.jpg"
        caminho(27) = "\torneira28.jpg"
        caminho(28) = "\torneira29.jpg"
        caminho(29) = "\torneira30.jpg"
        caminho(30) = "\torneira31.jpg"
        caminho(31) = "\torneira32.jpg"
        caminho(32) = "\torneira33.jpg"
        caminho(33) = "\torneira34.jpg"
        caminho(34) = "\torneira35.jpg"
        caminho(35) = "\torneira36.jpg"
        caminho(36) = "\torneira37.jpg"
        caminho(37) = "\torneira38.jpg"
        caminho(38) = "\torneira39.jpg"
        caminho(39) = "\torneira40.jpg"
        caminho(40) = "\torneira41.jpg"
        caminho(41) = "\torneira42.jpg"
        caminho(42) = "\torneira43.jpg"
        caminho(43) = "\torneira44.jpg"
        caminho(44) = "\torneira45.jpg"
        caminho(45) = "\torneira46.jpg"
        caminho(46) = "\torneira47.jpg"
        caminho(47) = "\torneira48.jpg"
        caminho(48) = "\torneira49.jpg"
        caminho(49) = "\torneira50.jpg"
        caminho(50) = "\torneira51.jpg"
        caminho(51) = "\torneira52.jpg"
        caminho(52) = "\torneira53.jpg"
        ' As in acetp, writing stops at index 53. Higher slots keep whatever an earlier fill
        ' stored there.
        caminho(53) = "\torneira54.jpg"
        'Yave
        ace_inicial = "yave 1"
        ' The item and ace_inicial are both the lower-case "yave 1". The first label therefore
        ' differs from acetp's capitalised "Torneira 1" in case as well as in wording.
        Listbox1.Items.Add("yave 1")
        Listbox1.Items.Add("yave 2")
        Listbox1.Items.Add("yave 3")
        Listbox1.Items.Add("yave 4")
        Listbox1.Items.Add("yave 5")
        Listbox1.Items.Add("yave 6")
        Listbox1.Items.Add("yave 7")
        Listbox1.Items.Add("yave 8")
        Listbox1.Items.Add("yave 9")
        Listbox1.Items.Add("yave 10")
        Listbox1.Items.Add("yave 11")
        Listbox1.Items.Add("yave 12")
        Listbox1.Items.Add("yave 13")
        Listbox1.Items.Add("yave 14")
        Listbox1.Items.Add("yave 15")
        Listbox1.Items.Add("yave 16")
        Listbox1.Items.Add("yave 17")
        Listbox1.Items.Add("yave 18")
        Listbox1.Items.Add("yave 19")
        Listbox1.Items.Add("yave 20")
        Listbox1.Items.Add("yave 21")
        Listbox1.Items.Add("yave 22")
        Listbox1.Items.Add("yave 23")
        Listbox1.Items.Add("yave 24")
        Listbox1.Items.Add("yave 25")
        Listbox1.Items.Add("yave 26")
        Listbox1.Items.Add("yave 27")
        Listbox1.Items.Add("yave 28")
        Listbox1.Items.Add("yave 29")
        Listbox1.Items.Add("yave 30")
        Listbox1.Items.Add("yave 31")
        Listbox1.Items.Add("yave 32")
        Listbox1.Items.Add("yave 33")
        Listbox1.Items.Add("yave 34")
        Listbox1.Items.Add("yave 35")
        Listbox1.Items.Add("yave 36")
        Listbox1.Items.Add("yave 37")
        Listbox1.Items.Add("yave 38")
        Listbox1.Items.Add("yave 39")
        Listbox1.Items.Add("yave 40")
        Listbox1.Items.Add("yave 41")
        Listbox1.Items.Add("yave 42")
        Listbox1.Items.Add("yave 43")
        Listbox1.Items.Add("yave 44")
        Listbox1.Items.Add("yave 45")
        Listbox1.Items.Add("yave 46")
        Listbox1.Items.Add("yave 47")
        Listbox1.Items.Add("yave 48")
        Listbox1.Items.Add("yave 49")
        Listbox1.Items.Add("yave 50")
        Listbox1.Items.Add("yave 51")
        Listbox1.Items.Add("yave 52")
        Listbox1.Items.Add("yave 53")
        ' The last item, at position 53, pairs with caminho(53) = torneira54.jpg. In this block
        ' the label number is always the position plus one, with no gaps.
        Listbox1.Items.Add("yave 54")
    End Sub
    ''' <summary>
    ''' Fills the general accessory list with Portuguese labels, 94 entries at indexes 0 to 93. The
    ''' pairing is only by position. Labels are not built from the file names (futebol goes with
    ''' futebolbotao01.jpg, tenis with tenis01.jpg). Adding or moving an entry means changing both
    ''' blocks at the same index.
    ''' </summary>
    Private Sub aceup()
        ' Each entry is a bare file name with a leading backslash, not a full path. Joining it
        ' with Path.Combine would return the name alone and drop the folder, because a leading
        ' backslash counts as rooted. Plain string concatenation keeps the folder.
        caminho(0) = "\banco01.jpg"
        ' Slots follow one another with no gaps, so each group starts where the previous one
        ' ended: banco at 0 to 5, piano at 6 to 8, tampo at 9 to 16 and tapete at 17 to 20.
        ' Inserting a banco07 at index 6 would push every later picture, and its label, up by one.
        caminho(1) = "\banco02.jpg"
        caminho(2) = "\banco03.jpg"
        caminho(3) = "\banco04.jpg"
        caminho(4) = "\banco05.jpg"
        caminho(5) = "\banco06.jpg"
        caminho(6) = "\piano01.jpg"
        caminho(7) = "\piano02.jpg"
        caminho(8) = "\piano03.jpg"
        ' tampo01.jpg sits at 9. It is paired with "tampo 1" in aceup and with "cubierta 1" in
        ' aceuc at the same position, because the index, not the word, links a picture to its
        ' label.
        caminho(9) = "\tampo01.jpg"
        caminho(10) = "\tampo02.jpg"
        caminho(11) = "\tampo03.jpg"
        caminho(12) = "\tampo04.jpg"
        caminho(13) = "\tampo05.jpg"
        caminho(14) = "\tampo06.jpg"
        caminho(15) = "\tampo07.jpg"
        caminho(16) = "\tampo08.jpg"
        caminho(17) = "\tapete01.jpg"
        caminho(18) = "\tapete02.jpg"
        caminho(19) = "\tapete03.jpg"
        ' tapete04.jpg closes the first groups at index 20, and the vase group starts at 21.
        caminho(20) = "\tapete04.jpg"
        ' Vases are not in numeric order: vaso02, then vaso11 to vaso18, then vaso01. Curtains are
        ' not either: cortina12 to cortina14 come before cortina10. The labels below follow the
        ' same order, so sorting either block alone shows the wrong picture. For example, list
        ' position 22 is "vaso 11" and caminho(22) is vaso11.jpg.
        caminho(21) = "\vaso02.jpg"
        caminho(22) = "\vaso11.jpg"
        caminho(23) = "\vaso12.jpg"
        caminho(24) = "\vaso13.jpg"
        caminho(25) = "\vaso14.jpg"
        ' The sequence jumps from vaso14 to vaso16 here. vaso15.jpg is placed last in the vase
        ' group, at index 38, and its label "vaso 15" is likewise the last vase item.
        caminho(26) = "\vaso16.jpg"
        caminho(27) = "\vaso17.jpg"
        caminho(28) = "\vaso18.jpg"
        ' vaso01.jpg comes ninth among the vases, at index 29, matching the label "vaso 1" at list
        ' position 29.
        caminho(29) = "\vaso01.jpg"
        caminho(30) = "\vaso03.jpg"
        caminho(31) = "\vaso04.jpg"
        caminho(32) = "\vaso05.jpg"
        caminho(33) = "\vaso06.jpg"
        caminho(34) = "\vaso07.jpg"
        caminho(35) = "\vaso08.jpg"
        caminho(36) = "\vaso09.jpg"
        caminho(37) = "\vaso10.jpg"
        ' The vase group runs from index 21 to 38, eighteen entries, and uses each of vaso01 to
        ' vaso18 exactly once.
        caminho(38) = "\vaso15.jpg"
        ' bebedouro01.jpg at 39 follows directly after the vases. brinquedo takes 40 to 44, and
        ' the curtains start at 45.
        caminho(39) = "\bebedouro01.jpg"
        caminho(40) = "\brinquedo01.jpg"
        caminho(41) = "\brinquedo02.jpg"
        caminho(42) = "\brinquedo03.jpg"
        caminho(43) = "\brinquedo04.jpg"
        caminho(44) = "\brinquedo05.jpg"
        ' Curtains occupy 45 to 58, fourteen entries. A worked pair from the reordered tail: index
        ' 57 is cortina10.jpg, and list position 57 is "cortina 10".
        caminho(45) = "\cortina01.jpg"
        caminho(46) = "\cortina02.jpg"
        caminho(47) = "\cortina03.jpg"
        caminho(48) = "\cortina04.jpg"
        caminho(49) = "\cortina05.jpg"
        caminho(50) = "\cortina06.jpg"
        caminho(51) = "\cortina07.jpg"
        caminho(52) = "\cortina08.jpg"
        caminho(53) = "\cortina09.jpg"
        caminho(54) = "\cortina12.jpg"
        caminho(55) = "\cortina13.jpg"
        caminho(56) = "\cortina14.jpg"
        caminho(57) = "\cortina10.jpg"
        caminho(58) = "\cortina11.jpg"
        ' automovel01.jpg at 59 starts a run of small groups, most with a single picture, which
        ' ends with xadrez01.jpg at 73.
        caminho(59) = "\automovel01.jpg"
        caminho(60) = "\automovel02.jpg"
        caminho(61) = "\chapeleira01.jpg"
        caminho(62) = "\chinelo01.jpg"
        caminho(63) = "\estante01.jpg"
        ' futebolbotao01.jpg at 64 is labelled "futebol" in both lists. The label is shorter than
        ' the file stem, so a file name cannot be rebuilt from a label by adding a padded number.
        caminho(64) = "\futebolbotao01.jpg"
        caminho(65) = "\lixeira01.jpg"
        caminho(66) = "\pilar01.jpg"
        caminho(67) = "\rodizio01.jpg"
        caminho(68) = "\rodizio02.jpg"
        caminho(69) = "\rodizio03.jpg"
        caminho(70) = "\rodizio04.jpg"
        caminho(71) = "\tenis01.jpg"
        caminho(72) = "\violao01.jpg"
        caminho(73) = "\xadrez01.jpg"
        ' This name contains ç. The source file must be saved in an encoding that keeps the
        ' character, and the name on disk must use the same form of it, or the two strings will
        ' not match.
        caminho(74) = "\maçaneta01.jpg"
        caminho(75) = "\maçaneta02.jpg"
        ' prateleira01.jpg to prateleira09.jpg take slots 76 to 84 in file-number order. They pair
        ' with "prateleira 1" to "prateleira 9" in aceup and with "platillera 1" to "platillera 9"
        ' in aceuc.
        caminho(76) = "\prateleira01.jpg"
        caminho(77) = "\prateleira02.jpg"
        caminho(78) = "\prateleira03.jpg"
        caminho(79) = "\prateleira04.jpg"
        caminho(80) = "\prateleira05.jpg"
        caminho(81) = "\prateleira06.jpg"
        caminho(82) = "\prateleira07.jpg"
        caminho(83) = "\prateleira08.jpg"
        caminho(84) = "\prateleira09.jpg"
        ' Only quadro02 and quadro05 appear, at 85 and 86, and the relogio group below lists 01,
        ' 03, 04 and 05. The slots stay contiguous, so the gaps exist only in the file numbers.
        caminho(85) = "\quadro02.jpg"
        caminho(86) = "\quadro05.jpg"
        caminho(87) = "\relogio01.jpg"
        caminho(88) = "\relogio03.jpg"
        caminho(89) = "\relogio04.jpg"
        caminho(90) = "\relogio05.jpg"
        caminho(91) = "\roldana01.jpg"
        ' This is the only name here with a hyphen. The matching label in aceup keeps it as
        ' "suporte-prateleira", while aceuc uses "suporte platillera" with a space at the same
        ' position.
        caminho(92) = "\suporte-prateleira01.jpg"
        ' Index 93 is the highest slot written in this file. caminho must therefore already have
        ' at least 94 slots before aceup or aceuc runs, or the first out-of-range write fails.
        caminho(93) = "\toldo01.jpg"
        ' Must equal the text of the first item added below, including case.
        ace_inicial = "banco 1"
        ' Every label in this block is distinct, so when the list starts empty each text appears
        ' at exactly one position. A search by text then lands on the same index as the matching
        ' caminho slot.
        Listbox1.Items.Add("banco 1")
        Listbox1.Items.Add("banco 2")
        Listbox1.Items.Add("banco 3")
        Listbox1.Items.Add("banco 4")
        Listbox1.Items.Add("banco 5")
        Listbox1.Items.Add("banco 6")
        Listbox1.Items.Add("piano 1")
        Listbox1.Items.Add("piano 2")
        Listbox1.Items.Add("piano 3")
        Listbox1.Items.Add("tampo 1")
        Listbox1.Items.Add("tampo 2")
        Listbox1.Items.Add("tampo 3")
        Listbox1.Items.Add("tampo 4")
        Listbox1.Items.Add("tampo 5")
        Listbox1.Items.Add("tampo 6")
        Listbox1.Items.Add("tampo 7")
        Listbox1.Items.Add("tampo 8")
        Listbox1.Items.Add("tapete 1")
        Listbox1.Items.Add("tapete 2")
        Listbox1.Items.Add("tapete 3")
        Listbox1.Items.Add("tapete 4")
        ' The vase labels start at position 21 with "vaso 2", mirroring caminho(21) = vaso02.jpg.
        ' Their order is copied from the file block, not sorted.
        Listbox1.Items.Add("vaso 2")
        Listbox1.Items.Add("vaso 11")
        Listbox1.Items.Add("vaso 12")
        Listbox1.Items.Add("vaso 13")
        Listbox1.Items.Add("vaso 14")
        Listbox1.Items.Add("vaso 16")
        Listbox1.Items.Add("vaso 17")
        Listbox1.Items.Add("vaso 18")
        Listbox1.Items.Add("vaso 1")
        Listbox1.Items.Add("vaso 3")
        Listbox1.Items.Add("vaso 4")
        Listbox1.Items.Add("vaso 5")
        Listbox1.Items.Add("vaso 6")
        Listbox1.Items.Add("vaso 7")
        Listbox1.Items.Add("vaso 8")
        Listbox1.Items.Add("vaso 9")
        Listbox1.Items.Add("vaso 10")
        Listbox1.Items.Add("vaso 15")
        Listbox1.Items.Add("bebedouro 1")
        Listbox1.Items.Add("brinquedo 1")
        Listbox1.Items.Add("brinquedo 2")
        Listbox1.Items.Add("brinquedo 3")
        Listbox1.Items.Add("brinquedo 4")
        Listbox1.Items.Add("brinquedo 5")
        Listbox1.Items.Add("cortina 1")
        Listbox1.Items.Add("cortina 2")
        Listbox1.Items.Add("cortina 3")
        Listbox1.Items.Add("cortina 4")
        Listbox1.Items.Add("cortina 5")
        Listbox1.Items.Add("cortina 6")
        Listbox1.Items.Add("cortina 7")
        Listbox1.Items.Add("cortina 8")
        Listbox1.Items.Add("cortina 9")
        Listbox1.Items.Add("cortina 12")
        Listbox1.Items.Add("cortina 13")
        Listbox1.Items.Add("cortina 14")
        Listbox1.Items.Add("cortina 10")
        Listbox1.Items.Add("cortina 11")
        Listbox1.Items.Add("automovel 1")
        Listbox1.Items.Add("automovel 2")
        Listbox1.Items.Add("chapeleira 1")
        Listbox1.Items.Add("chinelo 1")
        Listbox1.Items.Add("estante 1")
        ' Single-picture items drop the number from the label (futebol, lixeira, pilar), while
        ' chapeleira 1 and chinelo 1 keep it. Code that reads a number out of a label cannot count
        ' on one being there.
        Listbox1.Items.Add("futebol")
        ' "lixeira" at 65 pairs with lixeira01.jpg, and "pilar" at 66 pairs with pilar01.jpg.
        Listbox1.Items.Add("lixeira")
        Listbox1.Items.Add("pilar")
        Listbox1.Items.Add("rodizio 1")
        Listbox1.Items.Add("rodizio 2")
        Listbox1.Items.Add("rodizio 3")
        Listbox1.Items.Add("rodizio 4")
        ' tenis, violao and xadrez, at positions 71 to 73, carry no number, just like futebol.
        ' Each of them pairs with a file name ending in 01.
        Listbox1.Items.Add("tenis")
        Listbox1.Items.Add("violao")
        Listbox1.Items.Add("xadrez")
        ' The label carries the same ç as the file name, so both strings depend on the source
        ' encoding in the same way.
        Listbox1.Items.Add("maçaneta 1")
        Listbox1.Items.Add("maçaneta 2")
        Listbox1.Items.Add("prateleira 1")
        Listbox1.Items.Add("prateleira 2")
        Listbox1.Items.Add("prateleira 3")
        Listbox1.Items.Add("prateleira 4")
        Listbox1.Items.Add("prateleira 5")
        Listbox1.Items.Add("prateleira 6")
        Listbox1.Items.Add("prateleira 7")
        Listbox1.Items.Add("prateleira 8")
        Listbox1.Items.Add("prateleira 9")
        ' Label numbers follow the file names, not the position, so gaps such as the missing
        ' "quadro 1" and "relogio 2" are expected.
        Listbox1.Items.Add("quadro 2")
        Listbox1.Items.Add("quadro 5")
        ' "relogio 1" at 87 is followed by "relogio 3" at 88. The positions are adjacent while the
        ' label numbers skip one, matching relogio01 and relogio03 in caminho.
        Listbox1.Items.Add("relogio 1")
        Listbox1.Items.Add("relogio 3")
        Listbox1.Items.Add("relogio 4")
        Listbox1.Items.Add("relogio 5")
        Listbox1.Items.Add("roldana")
        Listbox1.Items.Add("suporte-prateleira")
        ' "toldo" is the ninety-fourth item, at position 93. aceup therefore adds exactly as many
        ' items as it writes caminho slots.
        Listbox1.Items.Add("toldo")
    End Sub
    ''' <summary>
    ''' Uses the same 94 picture names as aceup, in the same order, with Spanish labels added below.
    ''' </summary>
    Private Sub aceuc()
        ' Keep this block identical to the one in aceup; both languages draw from one set of
        ' picture files.
        caminho(0) = "\banco01.jpg"
        ' Spot check that the two blocks agree: caminho(1) is banco02.jpg here and in aceup. Any
        ' slot that differed would make the same list position show a different picture depending
        ' on language.
        caminho(1) = "\banco02.jpg"
        caminho(2) = "\banco03.jpg"
        caminho(3) = "\banco04.jpg"
        caminho(4) = "\banco05.jpg"
        caminho(5) = "\banco06.jpg"
        caminho(6) = "\piano01.jpg"
        caminho(7) = "\piano02.jpg"
        caminho(8) = "\piano03.jpg"
        caminho(9) = "\tampo01.jpg"
        caminho(10) = "\tampo02.jpg"
        caminho(11) = "\tampo03.jpg"
        caminho(12) = "\tampo04.jpg"
        caminho(13) = "\tampo05.jpg"
        caminho(14) = "\tampo06.jpg"
        caminho(15) = "\tampo07.jpg"
        caminho(16) = "\tampo08.jpg"
        caminho(17) = "\tapete01.jpg"
        caminho(18) = "\tapete02.jpg"
        caminho(19) = "\tapete03.jpg"
        caminho(20) = "\tapete04.jpg"
        ' vaso02.jpg at 21 pairs with "florero 2" below. The Spanish labels keep the same
        ' out-of-order numbering as the Portuguese ones.
        caminho(21) = "\vaso02.jpg"
        caminho(22) = "\vaso11.jpg"
        caminho(23) = "\vaso12.jpg"
        caminho(24) = "\vaso13.jpg"
        caminho(25) = "\vaso14.jpg"
        caminho(26) = "\vaso16.jpg"
        caminho(27) = "\vaso17.jpg"
        caminho(28) = "\vaso18.jpg"
        caminho(29) = "\vaso01.jpg"
        caminho(30) = "\vaso03.jpg"
        caminho(31) = "\vaso04.jpg"
        caminho(32) = "\vaso05.jpg"
        caminho(33) = "\vaso06.jpg"
        caminho(34) = "\vaso07.jpg"
        caminho(35) = "\vaso08.jpg"
        caminho(36) = "\vaso09.jpg"
        caminho(37) = "\vaso10.jpg"
        caminho(38) = "\vaso15.jpg"
        caminho(39) = "\bebedouro01.jpg"
        caminho(40) = "\brinquedo01.jpg"
        caminho(41) = "\brinquedo02.jpg"
        caminho(42) = "\brinquedo03.jpg"
        caminho(43) = "\brinquedo04.jpg"
        caminho(44) = "\brinquedo05.jpg"
        caminho(45) = "\cortina01.jpg"
        caminho(46) = "\cortina02.jpg"
        caminho(47) = "\cortina03.jpg"
        caminho(48) = "\cortina04.jpg"
        caminho(49) = "\cortina05.jpg"
        caminho(50) = "\cortina06.jpg"
        caminho(51) = "\cortina07.jpg"
        caminho(52) = "\cortina08.jpg"
        caminho(53) = "\cortina09.jpg"
        ' cortina12.jpg at 54 pairs with "cortina 12" in both aceup and aceuc.
        caminho(54) = "\cortina12.jpg"
        caminho(55) = "\cortina13.jpg"
        caminho(56) = "\cortina14.jpg"
        caminho(57) = "\cortina10.jpg"
        caminho(58) = "\cortina11.jpg"
        caminho(59) = "\automovel01.jpg"
        caminho(60) = "\automovel02.jpg"
        caminho(61) = "\chapeleira01.jpg"
        caminho(62) = "\chinelo01.jpg"
        caminho(63) = "\estante01.jpg"
        caminho(64) = "\futebolbotao01.jpg"
        caminho(65) = "\lixeira01.jpg"
        caminho(66) = "\pilar01.jpg"
        caminho(67) = "\rodizio01.jpg"
        caminho(68) = "\rodizio02.jpg"
        caminho(69) = "\rodizio03.jpg"
        caminho(70) = "\rodizio04.jpg"
        caminho(71) = "\tenis01.jpg"
        caminho(72) = "\violao01.jpg"
        caminho(73) = "\xadrez01.jpg"
        ' maçaneta01.jpg at 74 pairs with "manilla 1". The Spanish label has no ç, but the file
        ' name still does.
        caminho(74) = "\maçaneta01.jpg"
        caminho(75) = "\maçaneta02.jpg"
        caminho(76) = "\prateleira01.jpg"
        caminho(77) = "\prateleira02.jpg"
        caminho(78) = "\prateleira03.jpg"
        caminho(79) = "\prateleira04.jpg"
        caminho(80) = "\prateleira05.jpg"
        caminho(81) = "\prateleira06.jpg"
        caminho(82) = "\prateleira07.jpg"
        caminho(83) = "\prateleira08.jpg"
        caminho(84) = "\prateleira09.jpg"
        caminho(85) = "\quadro02.jpg"
        caminho(86) = "\quadro05.jpg"
        caminho(87) = "\relogio01.jpg"
        caminho(88) = "\relogio03.jpg"
        caminho(89) = "\relogio04.jpg"
        caminho(90) = "\relogio05.jpg"
        caminho(91) = "\roldana01.jpg"
        caminho(92) = "\suporte-prateleira01.jpg"
        caminho(93) = "\toldo01.jpg"
        ' "banco 1" is the same text in both languages, so this matches aceup and must still equal
        ' the first label added below.
        ace_inicial = "banco 1"
        ' Labels for positions 0 to 8, banco and piano, have the same text as in aceup. The words
        ' start to differ from position 9 on.
        Listbox1.Items.Add("banco 1")
        Listbox1.Items.Add("banco 2")
        Listbox1.Items.Add("banco 3")
        Listbox1.Items.Add("banco 4")
        Listbox1.Items.Add("banco 5")
        Listbox1.Items.Add("banco 6")
        Listbox1.Items.Add("piano 1")
        Listbox1.Items.Add("piano 2")
        Listbox1.Items.Add("piano 3")
        ' From here on the label word no longer matches the file stem. Position 9, "cubierta 1",
        ' still shows tampo01.jpg.
        Listbox1.Items.Add("cubierta 1")
        Listbox1.Items.Add("cubierta 2")
        Listbox1.Items.Add("cubierta 3")
        Listbox1.Items.Add("cubierta 4")
        Listbox1.Items.Add("cubierta 5")
        Listbox1.Items.Add("cubierta 6")
        Listbox1.Items.Add("cubierta 7")
        Listbox1.Items.Add("cubierta 8")
        Listbox1.Items.Add("alfombra 1")
        Listbox1.Items.Add("alfombra 2")
        Listbox1.Items.Add("alfombra 3")
        Listbox1.Items.Add("alfombra 4")
        Listbox1.Items.Add("florero 2")
        Listbox1.Items.Add("florero 11")
        Listbox1.Items.Add("florero 12")
        Listbox1.Items.Add("florero 13")
        Listbox1.Items.Add("florero 14")
        Listbox1.Items.Add("florero 16")
        Listbox1.Items.Add("florero 17")
        Listbox1.Items.Add("florero 18")
        Listbox1.Items.Add("florero 1")
        Listbox1.Items.Add("florero 3")
        Listbox1.Items.Add("florero 4")
        Listbox1.Items.Add("florero 5")
        Listbox1.Items.Add("florero 6")
        Listbox1.Items.Add("florero 7")
        Listbox1.Items.Add("florero 8")
        Listbox1.Items.Add("florero 9")
        Listbox1.Items.Add("florero 10")
        Listbox1.Items.Add("florero 15")
        Listbox1.Items.Add("bebedero 1")
        Listbox1.Items.Add("juguete 1")
        Listbox1.Items.Add("juguete 2")
        Listbox1.Items.Add("juguete 3")
        Listbox1.Items.Add("juguete 4")
        Listbox1.Items.Add("juguete 5")
        Listbox1.Items.Add("cortina 1")
        Listbox1.Items.Add("cortina 2")
        Listbox1.Items.Add("cortina 3")
        Listbox1.Items.Add("cortina 4")
        Listbox1.Items.Add("cortina 5")
        Listbox1.Items.Add("cortina 6")
        Listbox1.Items.Add("cortina 7")
        Listbox1.Items.Add("cortina 8")
        Listbox1.Items.Add("cortina 9")
        Listbox1.Items.Add("cortina 12")
        Listbox1.Items.Add("cortina 13")
        Listbox1.Items.Add("cortina 14")
        Listbox1.Items.Add("cortina 10")
        Listbox1.Items.Add("cortina 11")
        ' "auto 1" at 59 pairs with automovel01.jpg. Only the word changes; the number is kept.
        Listbox1.Items.Add("auto 1")
        Listbox1.Items.Add("auto 2")
        ' "porta sombreros" at 61 has a space inside the name itself, so splitting a label at its
        ' first space does not separate name from number. It also has no number, while aceup's
        ' "chapeleira 1" at the same position does.
        Listbox1.Items.Add("porta sombreros")
        ' "sandalia" and "estante", at 62 and 63, drop the numbers that "chinelo 1" and "estante
        ' 1" carry in aceup. Whether a label has a number can therefore differ between the two
        ' lists at the same position.
        Listbox1.Items.Add("sandalia")
        Listbox1.Items.Add("estante")
        ' "futebol" at 64 has the same text in both lists, as do pilar, roldana, toldo and the two
        ' quadro labels. The text of these items alone does not show which fill method ran.
        Listbox1.Items.Add("futebol")
        Listbox1.Items.Add("basurera")
        Listbox1.Items.Add("pilar")
        ' "ruedas 1" at 67 pairs with rodizio01.jpg. The four items at 67 to 70 line up with the
        ' four rodizio files, as in aceup.
        Listbox1.Items.Add("ruedas 1")
        Listbox1.Items.Add("ruedas 2")
        Listbox1.Items.Add("ruedas 3")
        Listbox1.Items.Add("ruedas 4")
        Listbox1.Items.Add("sapatilla")
        Listbox1.Items.Add("guitarra")
        Listbox1.Items.Add("ajedrez")
        Listbox1.Items.Add("manilla 1")
        Listbox1.Items.Add("manilla 2")
        ' "platillera 1" at 76 pairs with prateleira01.jpg, and the run continues in file-number
        ' order up to "platillera 9" at 84.
        Listbox1.Items.Add("platillera 1")
        Listbox1.Items.Add("platillera 2")
        Listbox1.Items.Add("platillera 3")
        Listbox1.Items.Add("platillera 4")
        Listbox1.Items.Add("platillera 5")
        Listbox1.Items.Add("platillera 6")
        Listbox1.Items.Add("platillera 7")
        Listbox1.Items.Add("platillera 8")
        Listbox1.Items.Add("platillera 9")
        Listbox1.Items.Add("quadro 2")
        Listbox1.Items.Add("quadro 5")
        Listbox1.Items.Add("reloj 1")
        Listbox1.Items.Add("reloj 3")
        Listbox1.Items.Add("reloj 4")
        Listbox1.Items.Add("reloj 5")
        Listbox1.Items.Add("roldana")
        Listbox1.Items.Add("suporte platillera")
        ' "toldo" at 93 closes the list with 94 items, the same count as aceup. Every position
        ' from 0 to 93 therefore has both a label and a caminho entry.
        Listbox1.Items.Add("toldo")
    End Sub
End Class
