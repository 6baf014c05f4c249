Partial Public Class acessorios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the bathroom set with 86 file names and 86 labels at positions 0 to 85. Items.Add
    ''' appends and nothing here clears the list, so the pairing by position holds only when
    ''' Listbox1 is empty beforehand. Any items already present shift every new label up by that
    ''' count and away from its file name.
    ''' </summary>
    Private Sub acebc()

        ' Every name starts with a backslash. Prefixed with a folder path, it needs no separator
        ' in between. A folder path that already ends in one gives a doubled separator.
        caminho(0) = "\banheira01.jpg"
        ' Positions 0 to 6 hold the seven banheira files. Here the file number is the position
        ' plus one, so banheira07 lands at 6 and pairs with the label "Tina 7", item 6.
        caminho(1) = "\banheira02.jpg"
        caminho(2) = "\banheira03.jpg"
        caminho(3) = "\banheira04.jpg"
        caminho(4) = "\banheira05.jpg"
        caminho(5) = "\banheira06.jpg"
        caminho(6) = "\banheira07.jpg"
        ' box01 to box04 take positions 7 to 10, so the file number here is the position minus 6.
        ' The eighth label added, "box 1", is item 7 and pairs with box01.jpg.
        caminho(7) = "\box01.jpg"
        caminho(8) = "\box02.jpg"
        caminho(9) = "\box03.jpg"
        caminho(10) = "\box04.jpg"
        ' The single cuba file sits alone at position 11, between the box and ducha runs. Removing
        ' it would shift each of the 74 later file names down one slot while their labels stay
        ' put.
        caminho(11) = "\cuba01.jpg"
        ' The eleven ducha files fill positions 12 to 22. The label "ducha 11" is also added as
        ' item 22, so the two runs end on the same position.
        caminho(12) = "\ducha01.jpg"
        caminho(13) = "\ducha02.jpg"
        caminho(14) = "\ducha03.jpg"
        caminho(15) = "\ducha04.jpg"
        caminho(16) = "\ducha05.jpg"
        caminho(17) = "\ducha06.jpg"
        caminho(18) = "\ducha07.jpg"
        caminho(19) = "\ducha08.jpg"
        caminho(20) = "\ducha09.jpg"
        caminho(21) = "\ducha10.jpg"
        caminho(22) = "\ducha11.jpg"
        ' lavatorio01 to lavatorio09 take positions 23 to 31. Worked check: lavatorio05 sits at 23
        ' + 4 = 27, and the twenty-eighth label added, "lavatorio 5", is item 27.
        caminho(23) = "\lavatorio01.jpg"
        caminho(24) = "\lavatorio02.jpg"
        caminho(25) = "\lavatorio03.jpg"
        caminho(26) = "\lavatorio04.jpg"
        caminho(27) = "\lavatorio05.jpg"
        caminho(28) = "\lavatorio06.jpg"
        caminho(29) = "\lavatorio07.jpg"
        caminho(30) = "\lavatorio08.jpg"
        caminho(31) = "\lavatorio09.jpg"
        ' The saboneteira files at positions 32 to 38 pair with the labels "jabonetera 1" to
        ' "jabonetera 7". The label word differs from the file stem, so only position links them,
        ' not matching text.
        caminho(32) = "\saboneteira01.jpg"
        caminho(33) = "\saboneteira02.jpg"
        caminho(34) = "\saboneteira03.jpg"
        caminho(35) = "\saboneteira04.jpg"
        caminho(36) = "\saboneteira05.jpg"
        caminho(37) = "\saboneteira06.jpg"
        caminho(38) = "\saboneteira07.jpg"
        ' toalheiro01 to toalheiro09 sit at positions 39 to 47 and pair with "Toallero 1" to
        ' "Toallero 9". toalheiro09 at 47 lines up with the last label before "Tasa 1".
        caminho(39) = "\toalheiro01.jpg"
        caminho(40) = "\toalheiro02.jpg"
        caminho(41) = "\toalheiro03.jpg"
        caminho(42) = "\toalheiro04.jpg"
        caminho(43) = "\toalheiro05.jpg"
        caminho(44) = "\toalheiro06.jpg"
        caminho(45) = "\toalheiro07.jpg"
        caminho(46) = "\toalheiro08.jpg"
        caminho(47) = "\toalheiro09.jpg"
        ' The vaso-sanita files, labelled "Tasa", start at position 48. Up to vaso-sanita06 the
        ' file number is the position minus 47, so vaso-sanita06 is at 53.
        caminho(48) = "\vaso-sanita01.jpg"
        caminho(49) = "\vaso-sanita02.jpg"
        caminho(50) = "\vaso-sanita03.jpg"
        caminho(51) = "\vaso-sanita04.jpg"
        caminho(52) = "\vaso-sanita05.jpg"
        caminho(53) = "\vaso-sanita06.jpg"
        ' There is no vaso-sanita07 in this set, so file number and position drift apart from
        ' here. For example, vaso-sanita08 is at position 54, not 55.
        caminho(54) = "\vaso-sanita08.jpg"
        ' After the skipped 07 the file number becomes the position minus 46. vaso-sanita11 ends
        ' the run at 57, one slot lower than an unbroken numbering would put it.
        caminho(55) = "\vaso-sanita09.jpg"
        caminho(56) = "\vaso-sanita10.jpg"
        caminho(57) = "\vaso-sanita11.jpg"
        ' papeleira01 to papeleira05 take positions 58 to 62 and pair with the labels "papelero 1"
        ' to "papelero 5", again linked only by position.
        caminho(58) = "\papeleira01.jpg"
        caminho(59) = "\papeleira02.jpg"
        caminho(60) = "\papeleira03.jpg"
        caminho(61) = "\papeleira04.jpg"
        caminho(62) = "\papeleira05.jpg"
        ' The two porta-shampoo files at 63 and 64 pair with "porta shampoo 1" and "porta shampoo
        ' 2". The hyphen in the file name is a space in the label.
        caminho(63) = "\porta-shampoo01.jpg"
        caminho(64) = "\porta-shampoo02.jpg"
        ' cubasobr01 to cubasobr21 fill the last 21 slots, 65 to 85, so the file number equals the
        ' position minus 64. Index 85 is the highest this method writes.
        caminho(65) = "\cubasobr01.jpg"
        caminho(66) = "\cubasobr02.jpg"
        caminho(67) = "\cubasobr03.jpg"
        caminho(68) = "\cubasobr04.jpg"
        caminho(69) = "\cubasobr05.jpg"
        caminho(70) = "\cubasobr06.jpg"
        caminho(71) = "\cubasobr07.jpg"
        caminho(72) = "\cubasobr08.jpg"
        caminho(73) = "\cubasobr09.jpg"
        caminho(74) = "\cubasobr10.jpg"
        caminho(75) = "\cubasobr11.jpg"
        caminho(76) = "\cubasobr12.jpg"
        caminho(77) = "\cubasobr13.jpg"
        caminho(78) = "\cubasobr14.jpg"
        caminho(79) = "\cubasobr15.jpg"
        caminho(80) = "\cubasobr16.jpg"
        caminho(81) = "\cubasobr17.jpg"
        caminho(82) = "\cubasobr18.jpg"
        caminho(83) = "\cubasobr19.jpg"
        caminho(84) = "\cubasobr20.jpg"
        caminho(85) = "\cubasobr21.jpg"
        ' Must equal the first label added below. If item 0 changes, this string has to change
        ' with it.
        ace_inicial = "Tina 1"
        ' Labels are added in the same order as the file names above. Inserting, removing or
        ' reordering one entry needs the same change in both sequences, or every later label pairs
        ' with the wrong preview.
        Listbox1.Items.Add("Tina 1")
        ' "Tina 2" becomes item 1 only because "Tina 1" was added first to an empty list. With k
        ' items already present, it would be item k + 1 and pair with caminho(k + 1) instead.
        Listbox1.Items.Add("Tina 2")
        Listbox1.Items.Add("Tina 3")
        Listbox1.Items.Add("Tina 4")
        Listbox1.Items.Add("Tina 5")
        Listbox1.Items.Add("Tina 6")
        Listbox1.Items.Add("Tina 7")
        ' "box 1" is the eighth label, item 7, and pairs with box01.jpg at caminho(7).
        Listbox1.Items.Add("box 1")
        Listbox1.Items.Add("box 2")
        Listbox1.Items.Add("box 3")
        Listbox1.Items.Add("box 4")
        ' "cuba 1" is item 11 and pairs with cuba01.jpg, the only cuba entry in this set.
        Listbox1.Items.Add("cuba 1")
        Listbox1.Items.Add("ducha 1")
        Listbox1.Items.Add("ducha 2")
        Listbox1.Items.Add("ducha 3")
        Listbox1.Items.Add("ducha 4")
        Listbox1.Items.Add("ducha 5")
        Listbox1.Items.Add("ducha 6")
        Listbox1.Items.Add("ducha 7")
        Listbox1.Items.Add("ducha 8")
        Listbox1.Items.Add("ducha 9")
        Listbox1.Items.Add("ducha 10")
        Listbox1.Items.Add("ducha 11")
        Listbox1.Items.Add("lavatorio 1")
        Listbox1.Items.Add("lavatorio 2")
        Listbox1.Items.Add("lavatorio 3")
        Listbox1.Items.Add("lavatorio 4")
        Listbox1.Items.Add("lavatorio 5")
        Listbox1.Items.Add("lavatorio 6")
        Listbox1.Items.Add("lavatorio 7")
        Listbox1.Items.Add("lavatorio 8")
        Listbox1.Items.Add("lavatorio 9")
        Listbox1.Items.Add("jabonetera 1")
        Listbox1.Items.Add("jabonetera 2")
        Listbox1.Items.Add("jabonetera 3")
        Listbox1.Items.Add("jabonetera 4")
        Listbox1.Items.Add("jabonetera 5")
        Listbox1.Items.Add("jabonetera 6")
        Listbox1.Items.Add("jabonetera 7")
        Listbox1.Items.Add("Toallero 1")
        Listbox1.Items.Add("Toallero 2")
        Listbox1.Items.Add("Toallero 3")
        Listbox1.Items.Add("Toallero 4")
        Listbox1.Items.Add("Toallero 5")
        Listbox1.Items.Add("Toallero 6")
        Listbox1.Items.Add("Toallero 7")
        Listbox1.Items.Add("Toallero 8")
        Listbox1.Items.Add("Toallero 9")
        ' "Tasa 1" is item 48 and pairs with vaso-sanita01.jpg. Labels "Tasa 1" to "Tasa 6" keep
        ' the same numbers as files 01 to 06.
        Listbox1.Items.Add("Tasa 1")
        Listbox1.Items.Add("Tasa 2")
        Listbox1.Items.Add("Tasa 3")
        Listbox1.Items.Add("Tasa 4")
        Listbox1.Items.Add("Tasa 5")
        Listbox1.Items.Add("Tasa 6")
        ' The label number copies the file number, not the position. "Tasa 8" is item 54 and pairs
        ' with vaso-sanita08, matching the missing 07 file.
        Listbox1.Items.Add("Tasa 8")
        Listbox1.Items.Add("Tasa 9")
        Listbox1.Items.Add("Tasa 10")
        Listbox1.Items.Add("Tasa 11")
        ' "papelero 1" is item 58 and pairs with papeleira01.jpg. No numbers are skipped after
        ' "Tasa 8", so labels and files stay in step to the end.
        Listbox1.Items.Add("papelero 1")
        Listbox1.Items.Add("papelero 2")
        Listbox1.Items.Add("papelero 3")
        Listbox1.Items.Add("papelero 4")
        Listbox1.Items.Add("papelero 5")
        Listbox1.Items.Add("porta shampoo 1")
        Listbox1.Items.Add("porta shampoo 2")
        ' The cuba sobrepor labels use two-digit numbers, as the file names do, unlike the other
        ' bathroom labels. "cuba sobrepor 01" is item 65 and pairs with cubasobr01.jpg.
        Listbox1.Items.Add("cuba sobrepor 01")
        Listbox1.Items.Add("cuba sobrepor 02")
        Listbox1.Items.Add("cuba sobrepor 03")
        Listbox1.Items.Add("cuba sobrepor 04")
        Listbox1.Items.Add("cuba sobrepor 05")
        Listbox1.Items.Add("cuba sobrepor 06")
        Listbox1.Items.Add("cuba sobrepor 07")
        Listbox1.Items.Add("cuba sobrepor 08")
        Listbox1.Items.Add("cuba sobrepor 09")
        Listbox1.Items.Add("cuba sobrepor 10")
        Listbox1.Items.Add("cuba sobrepor 11")
        Listbox1.Items.Add("cuba sobrepor 12")
        Listbox1.Items.Add("cuba sobrepor 13")
        Listbox1.Items.Add("cuba sobrepor 14")
        Listbox1.Items.Add("cuba sobrepor 15")
        Listbox1.Items.Add("cuba sobrepor 16")
        Listbox1.Items.Add("cuba sobrepor 17")
        Listbox1.Items.Add("cuba sobrepor 18")
        Listbox1.Items.Add("cuba sobrepor 19")
        Listbox1.Items.Add("cuba sobrepor 20")
        ' This is the last of 86 labels. Entries of caminho above 85 are not written in this
        ' method. If the array is longer and an earlier fill set them, those names remain although
        ' no list item points at them.
        Listbox1.Items.Add("cuba sobrepor 21")

    End Sub
    ''' <summary>
    ''' Fills the kitchen set with Portuguese labels: 89 file names and 89 labels at positions 0 to
    ''' 88. The same rules as in acebc apply. The list must start empty, and file names and labels
    ''' must stay in step.
    ''' </summary>
    Private Sub acecp()

        ' botijao01 is the only botijao file and takes position 0. Its label in this method is
        ' "botijao", with no number.
        caminho(0) = "\botijao01.jpg"
        ' fogao01 to fogao05 at positions 1 to 5 have a file number equal to the position. After
        ' the gap, fogao14 lands at 12, so the number there is the position plus 2.
        caminho(1) = "\fogao01.jpg"
        caminho(2) = "\fogao02.jpg"
        caminho(3) = "\fogao03.jpg"
        caminho(4) = "\fogao04.jpg"
        caminho(5) = "\fogao05.jpg"
        ' fogao06 and fogao07 are absent, so "fogao 8" is at position 6. Other numbers are also
        ' skipped: geladeira18, chaleira06, microondas05 and cafeteira01. Label numbers follow the
        ' file numbers, not the position.
        caminho(6) = "\fogao08.jpg"
        caminho(7) = "\fogao09.jpg"
        caminho(8) = "\fogao10.jpg"
        caminho(9) = "\fogao11.jpg"
        caminho(10) = "\fogao12.jpg"
        caminho(11) = "\fogao13.jpg"
        caminho(12) = "\fogao14.jpg"
        ' forno01 and forno02 take 13 and 14. forno03 comes at 16, after freezer01, so the forno
        ' run is split by one slot.
        caminho(13) = "\forno01.jpg"
        caminho(14) = "\forno02.jpg"
        ' freezer01 sits between forno02 and forno03 rather than beside freezer02. The label lists
        ' in both kitchen methods keep the same slot, so moving it means moving its labels too.
        caminho(15) = "\freezer01.jpg"
        caminho(16) = "\forno03.jpg"
        caminho(17) = "\freezer02.jpg"
        ' frigobar01 and frigobar02 take positions 18 and 19, just before the geladeira run.
        caminho(18) = "\frigobar01.jpg"
        caminho(19) = "\frigobar02.jpg"
        ' geladeira01 is at 20. The geladeira number equals the position minus 19 up to
        ' geladeira17 at 36.
        caminho(20) = "\geladeira01.jpg"
        caminho(21) = "\geladeira02.jpg"
        caminho(22) = "\geladeira03.jpg"
        caminho(23) = "\geladeira04.jpg"
        caminho(24) = "\geladeira05.jpg"
        caminho(25) = "\geladeira06.jpg"
        caminho(26) = "\geladeira07.jpg"
        caminho(27) = "\geladeira08.jpg"
        caminho(28) = "\geladeira09.jpg"
        caminho(29) = "\geladeira10.jpg"
        caminho(30) = "\geladeira11.jpg"
        caminho(31) = "\geladeira12.jpg"
        caminho(32) = "\geladeira13.jpg"
        caminho(33) = "\geladeira14.jpg"
        caminho(34) = "\geladeira15.jpg"
        caminho(35) = "\geladeira16.jpg"
        caminho(36) = "\geladeira17.jpg"
        ' With geladeira18 skipped, geladeira19 sits at 37 and the number becomes the position
        ' minus 18, ending with geladeira25 at 43.
        caminho(37) = "\geladeira19.jpg"
        caminho(38) = "\geladeira20.jpg"
        caminho(39) = "\geladeira21.jpg"
        caminho(40) = "\geladeira22.jpg"
        caminho(41) = "\geladeira23.jpg"
        caminho(42) = "\geladeira24.jpg"
        caminho(43) = "\geladeira25.jpg"
        ' lavalouca01 and lavalouca02 take 44 and 45, and batedeira01 and batedeira02 follow at 46
        ' and 47.
        caminho(44) = "\lavalouca01.jpg"
        caminho(45) = "\lavalouca02.jpg"
        caminho(46) = "\batedeira01.jpg"
        caminho(47) = "\batedeira02.jpg"
        ' The cafeteira run starts at 02, so cafeteira02 is at 48 and cafeteira03 at 49. No label
        ' in either kitchen method reads "cafeteira 1".
        caminho(48) = "\cafeteira02.jpg"
        caminho(49) = "\cafeteira03.jpg"
        caminho(50) = "\centrifuga-fruta01.jpg"
        ' chaleira01 to chaleira05 take 51 to 55. chaleira07 follows directly at 56 because 06 is
        ' absent.
        caminho(51) = "\chaleira01.jpg"
        caminho(52) = "\chaleira02.jpg"
        caminho(53) = "\chaleira03.jpg"
        caminho(54) = "\chaleira04.jpg"
        caminho(55) = "\chaleira05.jpg"
        caminho(56) = "\chaleira07.jpg"
        caminho(57) = "\cooktop01.jpg"
        caminho(58) = "\cooktop02.jpg"
        caminho(59) = "\cooktop03.jpg"
        caminho(60) = "\cooktop04.jpg"
        caminho(61) = "\cooktop05.jpg"
        ' espremedor01 at 62, like centrifuga-fruta01 at 50, is the only file of its kind. Its
        ' Portuguese label has no number.
        caminho(62) = "\espremedor01.jpg"
        caminho(63) = "\liquidificador01.jpg"
        caminho(64) = "\liquidificador02.jpg"
        caminho(65) = "\liquidificador03.jpg"
        ' microondas01 to microondas04 take 66 to 69. With 05 absent, microondas06 is at 70, and
        ' the run ends with microondas11 at 75.
        caminho(66) = "\microondas01.jpg"
        caminho(67) = "\microondas02.jpg"
        caminho(68) = "\microondas03.jpg"
        caminho(69) = "\microondas04.jpg"
        caminho(70) = "\microondas06.jpg"
        caminho(71) = "\microondas07.jpg"
        caminho(72) = "\microondas08.jpg"
        caminho(73) = "\microondas09.jpg"
        caminho(74) = "\microondas10.jpg"
        caminho(75) = "\microondas11.jpg"
        ' panela01 and panela02 take 76 and 77, and torradeira01 and torradeira02 take 78 and 79.
        caminho(76) = "\panela01.jpg"
        caminho(77) = "\panela02.jpg"
        caminho(78) = "\torradeira01.jpg"
        caminho(79) = "\torradeira02.jpg"
        ' coifa01 to coifa09 fill 80 to 88. Writing index 88 needs caminho to hold at least 89
        ' entries, three more than the bathroom set uses.
        caminho(80) = "\coifa01.jpg"
        caminho(81) = "\coifa02.jpg"
        caminho(82) = "\coifa03.jpg"
        caminho(83) = "\coifa04.jpg"
        caminho(84) = "\coifa05.jpg"
        caminho(85) = "\coifa06.jpg"
        caminho(86) = "\coifa07.jpg"
        caminho(87) = "\coifa08.jpg"
        caminho(88) = "\coifa09.jpg"

        ' Equals the text of item 0 below, which pairs with botijao01.jpg.
        ace_inicial = "botijao"
        Listbox1.Items.Add("botijao")
        ' "fogao 1" is item 1 and pairs with fogao01.jpg. Labels 1 to 5 sit at the positions
        ' matching their numbers.
        Listbox1.Items.Add("fogao 1")
        Listbox1.Items.Add("fogao 2")
        Listbox1.Items.Add("fogao 3")
        Listbox1.Items.Add("fogao 4")
        Listbox1.Items.Add("fogao 5")
        Listbox1.Items.Add("fogao 8")
        Listbox1.Items.Add("fogao 9")
        Listbox1.Items.Add("fogao 10")
        Listbox1.Items.Add("fogao 11")
        Listbox1.Items.Add("fogao 12")
        Listbox1.Items.Add("fogao 13")
        Listbox1.Items.Add("fogao 14")
        Listbox1.Items.Add("forno 1")
        Listbox1.Items.Add("forno 2")
        ' "freezer 1" is item 15, between "forno 2" and "forno 3", matching caminho(15) =
        ' freezer01.jpg.
        Listbox1.Items.Add("freezer 1")
        Listbox1.Items.Add("forno 3")
        Listbox1.Items.Add("freezer 2")
        Listbox1.Items.Add("frigobar 1")
        Listbox1.Items.Add("frigobar 2")
        Listbox1.Items.Add("geladeira 1")
        Listbox1.Items.Add("geladeira 2")
        Listbox1.Items.Add("geladeira 3")
        Listbox1.Items.Add("geladeira 4")
        Listbox1.Items.Add("geladeira 5")
        Listbox1.Items.Add("geladeira 6")
        Listbox1.Items.Add("geladeira 7")
        Listbox1.Items.Add("geladeira 8")
        Listbox1.Items.Add("geladeira 9")
        Listbox1.Items.Add("geladeira 10")
        Listbox1.Items.Add("geladeira 11")
        Listbox1.Items.Add("geladeira 12")
        Listbox1.Items.Add("geladeira 13")
        Listbox1.Items.Add("geladeira 14")
        Listbox1.Items.Add("geladeira 15")
        Listbox1.Items.Add("geladeira 16")
        Listbox1.Items.Add("geladeira 17")
        ' "geladeira 19" directly follows "geladeira 17" as item 37, pairing with geladeira19.jpg.
        Listbox1.Items.Add("geladeira 19")
        Listbox1.Items.Add("geladeira 20")
        Listbox1.Items.Add("geladeira 21")
        Listbox1.Items.Add("geladeira 22")
        Listbox1.Items.Add("geladeira 23")
        Listbox1.Items.Add("geladeira 24")
        Listbox1.Items.Add("geladeira 25")
        Listbox1.Items.Add("lavalouca 1")
        Listbox1.Items.Add("lavalouca 2")
        Listbox1.Items.Add("batedeira 1")
        Listbox1.Items.Add("batedeira 2")
        ' "cafeteira 2" is item 48 and pairs with cafeteira02.jpg, the first cafeteira file.
        Listbox1.Items.Add("cafeteira 2")
        Listbox1.Items.Add("cafeteira 3")
        ' "centrifuga-fruta" is item 50 and pairs with centrifuga-fruta01.jpg. The label drops the
        ' file's number.
        Listbox1.Items.Add("centrifuga-fruta")
        Listbox1.Items.Add("chaleira 1")
        Listbox1.Items.Add("chaleira 2")
        Listbox1.Items.Add("chaleira 3")
        Listbox1.Items.Add("chaleira 4")
        Listbox1.Items.Add("chaleira 5")
        ' "chaleira 7" is item 56, directly after "chaleira 5", matching chaleira07.jpg at 56.
        Listbox1.Items.Add("chaleira 7")
        Listbox1.Items.Add("cooktop 1")
        Listbox1.Items.Add("cooktop 2")
        Listbox1.Items.Add("cooktop 3")
        Listbox1.Items.Add("cooktop 4")
        Listbox1.Items.Add("cooktop 5")
        Listbox1.Items.Add("espremedor")
        Listbox1.Items.Add("liquidificador 1")
        Listbox1.Items.Add("liquidificador 2")
        Listbox1.Items.Add("liquidificador 3")
        Listbox1.Items.Add("microondas 1")
        Listbox1.Items.Add("microondas 2")
        Listbox1.Items.Add("microondas 3")
        Listbox1.Items.Add("microondas 4")
        ' "microondas 6" is item 70 and pairs with microondas06.jpg, following "microondas 4".
        Listbox1.Items.Add("microondas 6")
        Listbox1.Items.Add("microondas 7")
        Listbox1.Items.Add("microondas 8")
        Listbox1.Items.Add("microondas 9")
        Listbox1.Items.Add("microondas 10")
        Listbox1.Items.Add("microondas 11")
        Listbox1.Items.Add("panela 1")
        Listbox1.Items.Add("panela 2")
        Listbox1.Items.Add("torradeira 1")
        Listbox1.Items.Add("torradeira 2")
        ' The coifa labels are items 80 to 88 and pair with coifa01 to coifa09.
        Listbox1.Items.Add("coifa 1")
        Listbox1.Items.Add("coifa 2")
        Listbox1.Items.Add("coifa 3")
        Listbox1.Items.Add("coifa 4")
        Listbox1.Items.Add("coifa 5")
        Listbox1.Items.Add("coifa 6")
        Listbox1.Items.Add("coifa 7")
        Listbox1.Items.Add("coifa 8")
        ' This is the 89th label, item 88, matching the last file name written above when the list
        ' started empty.
        Listbox1.Items.Add("coifa 9")

    End Sub
    ''' <summary>
    ''' Writes the same 89 file names in the same order as acecp, with Spanish labels instead of
    ''' Portuguese. A change to the file list must be repeated in both methods, or the two languages
    ''' show different previews for the same position.
    ''' </summary>
    Private Sub acecc()

        ' The file list below repeats the one in acecp entry for entry, with the same gaps and the
        ' same freezer01 slot. Only the labels differ.
        caminho(0) = "\botijao01.jpg"
        caminho(1) = "\fogao01.jpg"
        caminho(2) = "\fogao02.jpg"
        caminho(3) = "\fogao03.jpg"
        caminho(4) = "\fogao04.jpg"
        caminho(5) = "\fogao05.jpg"
        ' fogao08 at position 6 pairs here with "Cocina 08", the seventh Spanish label.
        caminho(6) = "\fogao08.jpg"
        caminho(7) = "\fogao09.jpg"
        caminho(8) = "\fogao10.jpg"
        caminho(9) = "\fogao11.jpg"
        caminho(10) = "\fogao12.jpg"
        caminho(11) = "\fogao13.jpg"
        caminho(12) = "\fogao14.jpg"
        caminho(13) = "\forno01.jpg"
        caminho(14) = "\forno02.jpg"
        caminho(15) = "\freezer01.jpg"
        caminho(16) = "\forno03.jpg"
        caminho(17) = "\freezer02.jpg"
        caminho(18) = "\frigobar01.jpg"
        caminho(19) = "\frigobar02.jpg"
        caminho(20) = "\geladeira01.jpg"
        caminho(21) = "\geladeira02.jpg"
        caminho(22) = "\geladeira03.jpg"
        caminho(23) = "\geladeira04.jpg"
        caminho(24) = "\geladeira05.jpg"
        caminho(25) = "\geladeira06.jpg"
        caminho(26) = "\geladeira07.jpg"
        caminho(27) = "\geladeira08.jpg"
        caminho(28) = "\geladeira09.jpg"
        caminho(29) = "\geladeira10.jpg"
        caminho(30) = "\geladeira11.jpg"
        caminho(31) = "\geladeira12.jpg"
        caminho(32) = "\geladeira13.jpg"
        caminho(33) = "\geladeira14.jpg"
        caminho(34) = "\geladeira15.jpg"
        caminho(35) = "\geladeira16.jpg"
        caminho(36) = "\geladeira17.jpg"
        ' geladeira19 at 37 pairs with "Refrigerador 19", which directly follows "Refrigerador
        ' 17".
        caminho(37) = "\geladeira19.jpg"
        caminho(38) = "\geladeira20.jpg"
        caminho(39) = "\geladeira21.jpg"
        caminho(40) = "\geladeira22.jpg"
        caminho(41) = "\geladeira23.jpg"
        caminho(42) = "\geladeira24.jpg"
        caminho(43) = "\geladeira25.jpg"
        caminho(44) = "\lavalouca01.jpg"
        caminho(45) = "\lavalouca02.jpg"
        caminho(46) = "\batedeira01.jpg"
        caminho(47) = "\batedeira02.jpg"
        ' cafeteira02 at 48 pairs with the label "cafetera02", which has no space before its
        ' number.
        caminho(48) = "\cafeteira02.jpg"
        caminho(49) = "\cafeteira03.jpg"
        caminho(50) = "\centrifuga-fruta01.jpg"
        caminho(51) = "\chaleira01.jpg"
        caminho(52) = "\chaleira02.jpg"
        caminho(53) = "\chaleira03.jpg"
        caminho(54) = "\chaleira04.jpg"
        caminho(55) = "\chaleira05.jpg"
        caminho(56) = "\chaleira07.jpg"
        caminho(57) = "\cooktop01.jpg"
        caminho(58) = "\cooktop02.jpg"
        caminho(59) = "\cooktop03.jpg"
        caminho(60) = "\cooktop04.jpg"
        caminho(61) = "\cooktop05.jpg"
        ' espremedor01 at 62 pairs with the label "esprimedor01". The spellings differ, so
        ' position is the only link.
        caminho(62) = "\espremedor01.jpg"
        caminho(63) = "\liquidificador01.jpg"
        caminho(64) = "\liquidificador02.jpg"
        caminho(65) = "\liquidificador03.jpg"
        caminho(66) = "\microondas01.jpg"
        caminho(67) = "\microondas02.jpg"
        caminho(68) = "\microondas03.jpg"
        caminho(69) = "\microondas04.jpg"
        caminho(70) = "\microondas06.jpg"
        caminho(71) = "\microondas07.jpg"
        caminho(72) = "\microondas08.jpg"
        caminho(73) = "\microondas09.jpg"
        caminho(74) = "\microondas10.jpg"
        caminho(75) = "\microondas11.jpg"
        caminho(76) = "\panela01.jpg"
        caminho(77) = "\panela02.jpg"
        caminho(78) = "\torradeira01.jpg"
        caminho(79) = "\torradeira02.jpg"
        caminho(80) = "\coifa01.jpg"
        caminho(81) = "\coifa02.jpg"
        caminho(82) = "\coifa03.jpg"
        caminho(83) = "\coifa04.jpg"
        caminho(84) = "\coifa05.jpg"
        caminho(85) = "\coifa06.jpg"
        caminho(86) = "\coifa07.jpg"
        caminho(87) = "\coifa08.jpg"
        caminho(88) = "\coifa09.jpg"
        ' Equals the text of item 0 below. "Balon 01" pairs with botijao01.jpg, the same file as
        ' "botijao" in acecp.
        ace_inicial = "Balon 01"
        ' Spanish labels are zero-padded while the Portuguese ones are not. Labels are display
        ' text only, and position alone links each one to its file.
        Listbox1.Items.Add("Balon 01")
        ' "Cocina 01" to "Cocina 14" are items 1 to 12 and pair with the fogao files. They skip 06
        ' and 07 exactly as the file list does.
        Listbox1.Items.Add("Cocina 01")
        Listbox1.Items.Add("Cocina 02")
        Listbox1.Items.Add("Cocina 03")
        Listbox1.Items.Add("Cocina 04")
        Listbox1.Items.Add("Cocina 05")
        Listbox1.Items.Add("Cocina 08")
        Listbox1.Items.Add("Cocina 09")
        Listbox1.Items.Add("Cocina 10")
        Listbox1.Items.Add("Cocina 11")
        Listbox1.Items.Add("Cocina 12")
        Listbox1.Items.Add("Cocina 13")
        Listbox1.Items.Add("Cocina 14")
        Listbox1.Items.Add("Horno 01")
        Listbox1.Items.Add("Horno 02")
        ' "Congelador 01" at position 15 pairs with freezer01.jpg, matching the out-of-order slot
        ' in the file list.
        Listbox1.Items.Add("Congelador 01")
        Listbox1.Items.Add("Horno 03")
        Listbox1.Items.Add("Congelador 02")
        ' "frigobar 01" and "frigobar 02" are items 18 and 19 and pair with frigobar01.jpg and
        ' frigobar02.jpg.
        Listbox1.Items.Add("frigobar 01")
        Listbox1.Items.Add("frigobar 02")
        ' "Refrigerador 01" to "Refrigerador 25" are items 20 to 43 and pair with the geladeira
        ' files. Number 18 is left out, as it is in the file list.
        Listbox1.Items.Add("Refrigerador 01")
        Listbox1.Items.Add("Refrigerador 02")
        Listbox1.Items.Add("Refrigerador 03")
        Listbox1.Items.Add("Refrigerador 04")
        Listbox1.Items.Add("Refrigerador 05")
        Listbox1.Items.Add("Refrigerador 06")
        Listbox1.Items.Add("Refrigerador 07")
        Listbox1.Items.Add("Refrigerador 08")
        Listbox1.Items.Add("Refrigerador 09")
        Listbox1.Items.Add("Refrigerador 10")
        Listbox1.Items.Add("Refrigerador 11")
        Listbox1.Items.Add("Refrigerador 12")
        Listbox1.Items.Add("Refrigerador 13")
        Listbox1.Items.Add("Refrigerador 14")
        Listbox1.Items.Add("Refrigerador 15")
        Listbox1.Items.Add("Refrigerador 16")
        Listbox1.Items.Add("Refrigerador 17")
        Listbox1.Items.Add("Refrigerador 19")
        Listbox1.Items.Add("Refrigerador 20")
        Listbox1.Items.Add("Refrigerador 21")
        Listbox1.Items.Add("Refrigerador 22")
        Listbox1.Items.Add("Refrigerador 23")
        Listbox1.Items.Add("Refrigerador 24")
        Listbox1.Items.Add("Refrigerador 25")
        ' "lava losa01" is item 44 and pairs with lavalouca01.jpg. From here several labels join
        ' word and number with no space.
        Listbox1.Items.Add("lava losa01")
        Listbox1.Items.Add("lava losa02")
        Listbox1.Items.Add("batedeira01")
        Listbox1.Items.Add("batedeira02")
        Listbox1.Items.Add("cafetera02")
        Listbox1.Items.Add("cafetera03")
        ' "centrifuga" is item 50 and pairs with centrifuga-fruta01.jpg, like "centrifuga-fruta"
        ' in acecp.
        Listbox1.Items.Add("centrifuga")
        ' The "Tetera" labels are items 51 to 56 and pair with the chaleira files. "Tetera 07" at
        ' 56 mirrors the absent 06.
        Listbox1.Items.Add("Tetera 01")
        Listbox1.Items.Add("Tetera 02")
        Listbox1.Items.Add("Tetera 03")
        Listbox1.Items.Add("Tetera 04")
        Listbox1.Items.Add("Tetera 05")
        Listbox1.Items.Add("Tetera 07")
        Listbox1.Items.Add("cooktop01")
        Listbox1.Items.Add("cooktop02")
        Listbox1.Items.Add("cooktop03")
        Listbox1.Items.Add("cooktop04")
        Listbox1.Items.Add("cooktop05")
        Listbox1.Items.Add("esprimedor01")
        ' "Juguera 01" to "Juguera 03" are items 63 to 65 and pair with liquidificador01 to
        ' liquidificador03.
        Listbox1.Items.Add("Juguera 01")
        Listbox1.Items.Add("Juguera 02")
        Listbox1.Items.Add("Juguera 03")
        ' The "Horno microondas" labels are items 66 to 75. They skip 05, like the microondas file
        ' names.
        Listbox1.Items.Add("Horno microondas 01")
        Listbox1.Items.Add("Horno microondas 02")
        Listbox1.Items.Add("Horno microondas 03")
        Listbox1.Items.Add("Horno microondas 04")
        Listbox1.Items.Add("Horno microondas 06")
        Listbox1.Items.Add("Horno microondas 07")
        Listbox1.Items.Add("Horno microondas 08")
        Listbox1.Items.Add("Horno microondas 09")
        Listbox1.Items.Add("Horno microondas 10")
        Listbox1.Items.Add("Horno microondas 11")
        ' "Olla 1" and "Olla 2" pair with the panela files at 76 and 77, and the "Tostadera"
        ' labels pair with torradeira at 78 and 79.
        Listbox1.Items.Add("Olla 1")
        Listbox1.Items.Add("Olla 2")
        Listbox1.Items.Add("Tostadera 1")
        Listbox1.Items.Add("Tostadera 2")
        ' "Campana 1" to "Campana 9" are items 80 to 88 and pair with coifa01 to coifa09. "Campana
        ' 9" is the 89th and last label.
        Listbox1.Items.Add("Campana 1")
        Listbox1.Items.Add("Campana 2")
        Listbox1.Items.Add("Campana 3")
        Listbox1.Items.Add("Campana 4")
        Listbox1.Items.Add("Campana 5")
        Listbox1.Items.Add("Campana 6")
        Listbox1.Items.Add("Campana 7")
        Listbox1.Items.Add("Campana 8")
        Listbox1.Items.Add("Campana 9")
    End Sub

End Class
