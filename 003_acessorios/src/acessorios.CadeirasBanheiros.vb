' Builds the catalogue behind a picker on this form. Each Sub loads two parallel lists, and for
' every index i, caminho(i) holds the image file name for the entry Listbox1 shows at position i.
' aceap and aceac load the same chair images under Portuguese or Spanish labels, and acebp loads
' bathroom fixtures with Portuguese labels. Each Sub also sets ace_inicial to the text of its
' first list entry. The position-for-position pairing is the rule to keep when editing: adding,
' removing or reordering a line in one list without the same change in the other shifts every
' later picture against its label.
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.EditorInput

Partial Public Class acessorios
  Inherits System.Windows.Forms.Form

#Region "Português"

  ''' <summary>
  ''' Loads the Portuguese chair catalogue: 71 image names into caminho(0) to caminho(70) and 71
  ''' matching labels into Listbox1. Nothing here clears Listbox1 first, so a second call, or a call
  ''' after another loader, appends another full set of items after the existing ones.
  ''' </summary>
  Private Sub aceap()

    ' Each entry is only a file name led by a backslash, not a full path. The array index is the
    ' only link to the list entry with the same position.
    caminho(0) = "\cadeira01.jpg"
    caminho(1) = "\cadeira03.jpg"
    caminho(2) = "\cadeira04.jpg"
    caminho(3) = "\cadeira05.jpg"
    caminho(4) = "\cadeira06.jpg"
    caminho(5) = "\cadeira07.jpg"
    caminho(6) = "\cadeira08.jpg"
    caminho(7) = "\cadeira09.jpg"
    caminho(8) = "\cadeira10.jpg"

    caminho(9) = "\cadeira11.jpg"
    caminho(10) = "\cadeira12.jpg"
    caminho(11) = "\cadeira13.jpg"
    caminho(12) = "\cadeira14.jpg"
    caminho(13) = "\cadeira15.jpg"
    caminho(14) = "\cadeira16.jpg"
    caminho(15) = "\cadeira17.jpg"
    caminho(16) = "\cadeira18.jpg"
    caminho(17) = "\cadeira19.jpg"
    caminho(18) = "\cadeira20.jpg"
    caminho(19) = "\cadeira21.jpg"
    caminho(20) = "\cadeira22.jpg"
    caminho(21) = "\cadeira23.jpg"
    caminho(22) = "\cadeira24.jpg"
    caminho(23) = "\cadeira25.jpg"
    caminho(24) = "\cadeira26.jpg"
    caminho(25) = "\cadeira27.jpg"
    caminho(26) = "\cadeira28.jpg"
    caminho(27) = "\cadeira29.jpg"
    caminho(28) = "\cadeira30.jpg"
    caminho(29) = "\cadeira31.jpg"
    caminho(30) = "\cadeira32.jpg"
    caminho(31) = "\cadeira33.jpg"
    caminho(32) = "\cadeira34.jpg"
    caminho(33) = "\cadeira35.jpg"
    caminho(34) = "\cadeira36.jpg"
    caminho(35) = "\cadeira37.jpg"
    caminho(36) = "\cadeira38.jpg"
    caminho(37) = "\cadeira39.jpg"
    caminho(38) = "\cadeira40.jpg"
    caminho(39) = "\cadeira41.jpg"
    caminho(40) = "\cadeira42.jpg"
    caminho(41) = "\cadeira43.jpg"
    caminho(42) = "\cadeira44.jpg"
    caminho(43) = "\cadeira45.jpg"
    caminho(44) = "\cadeira46.jpg"
    ' Number 47 is left out here and in the labels, as number 2 is, so the pairing still holds.
    ' The file number is index plus 2 up to index 44 and index plus 3 from index 45 on. For
    ' example, index 45 gives cadeira48, and index 70 gives cadeira73.
    caminho(45) = "\cadeira48.jpg"
    caminho(46) = "\cadeira49.jpg"
    caminho(47) = "\cadeira50.jpg"
    caminho(48) = "\cadeira51.jpg"
    caminho(49) = "\cadeira52.jpg"
    caminho(50) = "\cadeira53.jpg"
    caminho(51) = "\cadeira54.jpg"
    caminho(52) = "\cadeira55.jpg"
    caminho(53) = "\cadeira56.jpg"
    caminho(54) = "\cadeira57.jpg"
    caminho(55) = "\cadeira58.jpg"
    caminho(56) = "\cadeira59.jpg"
    caminho(57) = "\cadeira60.jpg"
    caminho(58) = "\cadeira61.jpg"
    caminho(59) = "\cadeira62.jpg"
    caminho(60) = "\cadeira63.jpg"
    caminho(61) = "\cadeira64.jpg"
    caminho(62) = "\cadeira65.jpg"
    caminho(63) = "\cadeira66.jpg"
    caminho(64) = "\cadeira67.jpg"
    caminho(65) = "\cadeira68.jpg"
    caminho(66) = "\cadeira69.jpg"
    caminho(67) = "\cadeira70.jpg"
    caminho(68) = "\cadeira71.jpg"
    caminho(69) = "\cadeira72.jpg"
    caminho(70) = "\cadeira73.jpg"

    ' Holds exactly the same text as the first item added below. If the first label changes, this
    ' string must change with it to keep the two equal.
    ace_inicial = "Cadeira 1"

    ' The order of these Add calls must match the caminho assignments above one for one. The item
    ' added at position i is the one whose picture is caminho(i).
    Listbox1.Items.Add("Cadeira 1")
    Listbox1.Items.Add("Cadeira 3")
    Listbox1.Items.Add("Cadeira 4")
    Listbox1.Items.Add("Cadeira 5")
    Listbox1.Items.Add("Cadeira 6")
    Listbox1.Items.Add("Cadeira 7")
    Listbox1.Items.Add("Cadeira 8")
    Listbox1.Items.Add("Cadeira 9")
    Listbox1.Items.Add("Cadeira 10")
    Listbox1.Items.Add("Cadeira 11")
    Listbox1.Items.Add("Cadeira 12")
    Listbox1.Items.Add("Cadeira 13")
    Listbox1.Items.Add("Cadeira 14")
    Listbox1.Items.Add("Cadeira 15")
    Listbox1.Items.Add("Cadeira 16")
    Listbox1.Items.Add("Cadeira 17")
    Listbox1.Items.Add("Cadeira 18")
    Listbox1.Items.Add("Cadeira 19")
    Listbox1.Items.Add("Cadeira 20")
    Listbox1.Items.Add("Cadeira 21")
    Listbox1.Items.Add("Cadeira 22")
    Listbox1.Items.Add("Cadeira 23")
    Listbox1.Items.Add("Cadeira 24")
    Listbox1.Items.Add("Cadeira 25")
    Listbox1.Items.Add("Cadeira 26")
    Listbox1.Items.Add("Cadeira 27")
    Listbox1.Items.Add("Cadeira 28")
    Listbox1.Items.Add("Cadeira 29")
    Listbox1.Items.Add("Cadeira 30")
    Listbox1.Items.Add("Cadeira 31")
    Listbox1.Items.Add("Cadeira 32")
    Listbox1.Items.Add("Cadeira 33")
    Listbox1.Items.Add("Cadeira 34")
    Listbox1.Items.Add("Cadeira 35")
    Listbox1.Items.Add("Cadeira 36")
    Listbox1.Items.Add("Cadeira 37")
    Listbox1.Items.Add("Cadeira 38")
    Listbox1.Items.Add("Cadeira 39")
    Listbox1.Items.Add("Cadeira 40")
    Listbox1.Items.Add("Cadeira 41")
    Listbox1.Items.Add("Cadeira 42")
    Listbox1.Items.Add("Cadeira 43")
    Listbox1.Items.Add("Cadeira 44")
    Listbox1.Items.Add("Cadeira 45")
    Listbox1.Items.Add("Cadeira 46")
    ' Position 45 reads "Cadeira 48", which pairs with caminho(45) = "\cadeira48.jpg" and keeps
    ' the gap at 47.
    Listbox1.Items.Add("Cadeira 48")
    Listbox1.Items.Add("Cadeira 49")
    Listbox1.Items.Add("Cadeira 50")
    Listbox1.Items.Add("Cadeira 51")
    Listbox1.Items.Add("Cadeira 52")
    Listbox1.Items.Add("Cadeira 53")
    Listbox1.Items.Add("Cadeira 54")
    Listbox1.Items.Add("Cadeira 55")
    Listbox1.Items.Add("Cadeira 56")
    Listbox1.Items.Add("Cadeira 57")
    Listbox1.Items.Add("Cadeira 58")
    Listbox1.Items.Add("Cadeira 59")
    Listbox1.Items.Add("Cadeira 60")
    Listbox1.Items.Add("Cadeira 61")
    Listbox1.Items.Add("Cadeira 62")
    Listbox1.Items.Add("Cadeira 63")
    Listbox1.Items.Add("Cadeira 64")
    Listbox1.Items.Add("Cadeira 65")
    Listbox1.Items.Add("Cadeira 66")
    Listbox1.Items.Add("Cadeira 67")
    Listbox1.Items.Add("Cadeira 68")
    Listbox1.Items.Add("Cadeira 69")
    Listbox1.Items.Add("Cadeira 70")
    Listbox1.Items.Add("Cadeira 71")
    Listbox1.Items.Add("Cadeira 72")
    Listbox1.Items.Add("Cadeira 73")

  End Sub
#End Region

#Region "espanhol"

  ''' <summary>
  ''' Loads the Spanish version of the chair catalogue. The image names are the same 71 files as in
  ''' aceap, and only the labels and ace_inicial differ. Like aceap, it appends to Listbox1 without
  ''' clearing it first.
  ''' </summary>
  Private Sub aceac()

    ' Same table as in aceap, index for index. A change to the chair images has to be made in both
    ' Subs, or the two languages will show different pictures for the same position.
    caminho(0) = "\cadeira01.jpg"
    caminho(1) = "\cadeira03.jpg"
    caminho(2) = "\cadeira04.jpg"
    caminho(3) = "\cadeira05.jpg"
    caminho(4) = "\cadeira06.jpg"
    caminho(5) = "\cadeira07.jpg"
    caminho(6) = "\cadeira08.jpg"
    caminho(7) = "\cadeira09.jpg"
    caminho(8) = "\cadeira10.jpg"

    caminho(9) = "\cadeira11.jpg"
    caminho(10) = "\cadeira12.jpg"
    caminho(11) = "\cadeira13.jpg"
    caminho(12) = "\cadeira14.jpg"
    caminho(13) = "\cadeira15.jpg"
    caminho(14) = "\cadeira16.jpg"
    caminho(15) = "\cadeira17.jpg"
    caminho(16) = "\cadeira18.jpg"
    caminho(17) = "\cadeira19.jpg"
    caminho(18) = "\cadeira20.jpg"
    caminho(19) = "\cadeira21.jpg"
    caminho(20) = "\cadeira22.jpg"
    caminho(21) = "\cadeira23.jpg"
    caminho(22) = "\cadeira24.jpg"
    caminho(23) = "\cadeira25.jpg"
    caminho(24) = "\cadeira26.jpg"
    caminho(25) = "\cadeira27.jpg"
    caminho(26) = "\cadeira28.jpg"
    caminho(27) = "\cadeira29.jpg"
    caminho(28) = "\cadeira30.jpg"
    caminho(29) = "\cadeira31.jpg"
    caminho(30) = "\cadeira32.jpg"
    caminho(31) = "\cadeira33.jpg"
    caminho(32) = "\cadeira34.jpg"
    caminho(33) = "\cadeira35.jpg"
    caminho(34) = "\cadeira36.jpg"
    caminho(35) = "\cadeira37.jpg"
    caminho(36) = "\cadeira38.jpg"
    caminho(37) = "\cadeira39.jpg"
    caminho(38) = "\cadeira40.jpg"
    caminho(39) = "\cadeira41.jpg"
    caminho(40) = "\cadeira42.jpg"
    caminho(41) = "\cadeira43.jpg"
    caminho(42) = "\cadeira44.jpg"
    caminho(43) = "\cadeira45.jpg"
    caminho(44) = "\cadeira46.jpg"
    caminho(45) = "\cadeira48.jpg"
    caminho(46) = "\cadeira49.jpg"
    caminho(47) = "\cadeira50.jpg"
    caminho(48) = "\cadeira51.jpg"
    caminho(49) = "\cadeira52.jpg"
    caminho(50) = "\cadeira53.jpg"
    caminho(51) = "\cadeira54.jpg"
    caminho(52) = "\cadeira55.jpg"
    caminho(53) = "\cadeira56.jpg"
    caminho(54) = "\cadeira57.jpg"
    caminho(55) = "\cadeira58.jpg"
    caminho(56) = "\cadeira59.jpg"
    caminho(57) = "\cadeira60.jpg"
    caminho(58) = "\cadeira61.jpg"
    caminho(59) = "\cadeira62.jpg"
    caminho(60) = "\cadeira63.jpg"
    caminho(61) = "\cadeira64.jpg"
    caminho(62) = "\cadeira65.jpg"
    caminho(63) = "\cadeira66.jpg"
    caminho(64) = "\cadeira67.jpg"
    caminho(65) = "\cadeira68.jpg"
    caminho(66) = "\cadeira69.jpg"
    caminho(67) = "\cadeira70.jpg"
    caminho(68) = "\cadeira71.jpg"
    caminho(69) = "\cadeira72.jpg"
    caminho(70) = "\cadeira73.jpg"

    ' Matches the first Spanish label exactly, including the two-digit "01". It is not the
    ' Portuguese "Cadeira 1" text.
    ace_inicial = "Silla 01"

    ' Spanish labels pad the number to two digits, unlike the Portuguese chair labels, but each
    ' position still refers to the same file. For example, "Silla 03" at index 1 pairs with
    ' "\cadeira03.jpg".
    Listbox1.Items.Add("Silla 01")
    Listbox1.Items.Add("Silla 03")
    Listbox1.Items.Add("Silla 04")
    Listbox1.Items.Add("Silla 05")
    Listbox1.Items.Add("Silla 06")
    Listbox1.Items.Add("Silla 07")
    Listbox1.Items.Add("Silla 08")
    Listbox1.Items.Add("Silla 09")
    Listbox1.Items.Add("Silla 10")
    Listbox1.Items.Add("Silla 11")
    Listbox1.Items.Add("Silla 12")
    Listbox1.Items.Add("Silla 13")
    Listbox1.Items.Add("Silla 14")
    Listbox1.Items.Add("Silla 15")
    Listbox1.Items.Add("Silla 16")
    Listbox1.Items.Add("Silla 17")
    Listbox1.Items.Add("Silla 18")
    Listbox1.Items.Add("Silla 19")
    Listbox1.Items.Add("Silla 20")
    Listbox1.Items.Add("Silla 21")
    Listbox1.Items.Add("Silla 22")
    Listbox1.Items.Add("Silla 23")
    Listbox1.Items.Add("Silla 24")
    Listbox1.Items.Add("Silla 25")
    Listbox1.Items.Add("Silla 26")
    Listbox1.Items.Add("Silla 27")
    Listbox1.Items.Add("Silla 28")
    Listbox1.Items.Add("Silla 29")
    Listbox1.Items.Add("Silla 30")
    Listbox1.Items.Add("Silla 31")
    Listbox1.Items.Add("Silla 32")
    Listbox1.Items.Add("Silla 33")
    Listbox1.Items.Add("Silla 34")
    Listbox1.Items.Add("Silla 35")
    Listbox1.Items.Add("Silla 36")
    Listbox1.Items.Add("Silla 37")
    Listbox1.Items.Add("Silla 38")
    Listbox1.Items.Add("Silla 39")
    Listbox1.Items.Add("Silla 40")
    Listbox1.Items.Add("Silla 41")
    Listbox1.Items.Add("Silla 42")
    Listbox1.Items.Add("Silla 43")
    Listbox1.Items.Add("Silla 44")
    Listbox1.Items.Add("Silla 45")
    Listbox1.Items.Add("Silla 46")
    ' As in the Portuguese list, 47 is skipped, so "Silla 48" sits at index 45 next to
    ' caminho(45).
    Listbox1.Items.Add("Silla 48")
    Listbox1.Items.Add("Silla 49")
    Listbox1.Items.Add("Silla 50")
    Listbox1.Items.Add("Silla 51")
    Listbox1.Items.Add("Silla 52")
    Listbox1.Items.Add("Silla 53")
    Listbox1.Items.Add("Silla 54")
    Listbox1.Items.Add("Silla 55")
    Listbox1.Items.Add("Silla 56")
    Listbox1.Items.Add("Silla 57")
    Listbox1.Items.Add("Silla 58")
    Listbox1.Items.Add("Silla 59")
    Listbox1.Items.Add("Silla 60")
    Listbox1.Items.Add("Silla 61")
    Listbox1.Items.Add("Silla 62")
    Listbox1.Items.Add("Silla 63")
    Listbox1.Items.Add("Silla 64")
    Listbox1.Items.Add("Silla 65")
    Listbox1.Items.Add("Silla 66")
    Listbox1.Items.Add("Silla 67")
    Listbox1.Items.Add("Silla 68")
    Listbox1.Items.Add("Silla 69")
    Listbox1.Items.Add("Silla 70")
    Listbox1.Items.Add("Silla 71")
    Listbox1.Items.Add("Silla 72")
    Listbox1.Items.Add("Silla 73")

  End Sub
#End Region

#Region "Português"

  ''' <summary>
  ''' Loads the bathroom catalogue with Portuguese labels: 86 image names into caminho(0) to
  ''' caminho(85) and 86 matching items into Listbox1. caminho must therefore have at least 86
  ''' elements, or the assignment to index 85 raises IndexOutOfRangeException. Because aceap and
  ''' aceac write only up to index 70, this Sub is the one that sets the size caminho has to hold.
  ''' </summary>
  Private Sub acebp()

    ' Entries are grouped by fixture type, each group in one contiguous range. The ranges are
    ' banheira 0–6, box 7–10, cuba 11, ducha 12–22, lavatorio 23–31, saboneteira 32–38, toalheiro
    ' 39–47, vaso-sanita 48–57, papeleira 58–62, porta-shampoo 63–64 and cubasobr 65–85. The
    ' labels below follow the same ranges.
    caminho(0) = "\banheira01.jpg"
    caminho(1) = "\banheira02.jpg"
    caminho(2) = "\banheira03.jpg"
    caminho(3) = "\banheira04.jpg"
    caminho(4) = "\banheira05.jpg"
    caminho(5) = "\banheira06.jpg"
    caminho(6) = "\banheira07.jpg"
    caminho(7) = "\box01.jpg"
    caminho(8) = "\box02.jpg"

    caminho(9) = "\box03.jpg"
    caminho(10) = "\box04.jpg"
    caminho(11) = "\cuba01.jpg"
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
    caminho(23) = "\lavatorio01.jpg"
    caminho(24) = "\lavatorio02.jpg"
    caminho(25) = "\lavatorio03.jpg"
    caminho(26) = "\lavatorio04.jpg"
    caminho(27) = "\lavatorio05.jpg"
    caminho(28) = "\lavatorio06.jpg"
    caminho(29) = "\lavatorio07.jpg"
    caminho(30) = "\lavatorio08.jpg"
    caminho(31) = "\lavatorio09.jpg"
    caminho(32) = "\saboneteira01.jpg"
    caminho(33) = "\saboneteira02.jpg"
    caminho(34) = "\saboneteira03.jpg"
    caminho(35) = "\saboneteira04.jpg"
    caminho(36) = "\saboneteira05.jpg"
    caminho(37) = "\saboneteira06.jpg"
    caminho(38) = "\saboneteira07.jpg"
    caminho(39) = "\toalheiro01.jpg"
    caminho(40) = "\toalheiro02.jpg"
    caminho(41) = "\toalheiro03.jpg"
    caminho(42) = "\toalheiro04.jpg"
    caminho(43) = "\toalheiro05.jpg"
    caminho(44) = "\toalheiro06.jpg"
    caminho(45) = "\toalheiro07.jpg"
    caminho(46) = "\toalheiro08.jpg"
    caminho(47) = "\toalheiro09.jpg"
    ' Number 07 is left out of both the file names and the labels. So from index 54 on, the file
    ' number is index minus 46, for example index 54 gives vaso-sanita08, and index 53 is still
    ' vaso-sanita06.
    caminho(48) = "\vaso-sanita01.jpg"
    caminho(49) = "\vaso-sanita02.jpg"
    caminho(50) = "\vaso-sanita03.jpg"
    caminho(51) = "\vaso-sanita04.jpg"
    caminho(52) = "\vaso-sanita05.jpg"
    caminho(53) = "\vaso-sanita06.jpg"
    caminho(54) = "\vaso-sanita08.jpg"
    caminho(55) = "\vaso-sanita09.jpg"
    caminho(56) = "\vaso-sanita10.jpg"
    caminho(57) = "\vaso-sanita11.jpg"
    caminho(58) = "\papeleira01.jpg"
    caminho(59) = "\papeleira02.jpg"
    caminho(60) = "\papeleira03.jpg"
    caminho(61) = "\papeleira04.jpg"
    caminho(62) = "\papeleira05.jpg"
    caminho(63) = "\porta-shampoo01.jpg"
    caminho(64) = "\porta-shampoo02.jpg"
    ' This group takes the 21 final slots, 65 to 85, so its file number is index minus 64. For
    ' example, index 85 gives cubasobr21.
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

    ' Lowercase and unpadded, exactly matching the first bathroom label added below.
    ace_inicial = "banheira 1"

    ' The Add order mirrors the caminho ranges above. Inserting a new fixture means inserting its
    ' file name at the same position in caminho and renumbering every later index, or all
    ' following pictures shift by one.
    Listbox1.Items.Add("banheira 1")
    Listbox1.Items.Add("banheira 2")
    Listbox1.Items.Add("banheira 3")
    Listbox1.Items.Add("banheira 4")
    Listbox1.Items.Add("banheira 5")
    Listbox1.Items.Add("banheira 6")
    Listbox1.Items.Add("banheira 7")
    Listbox1.Items.Add("box 1")
    Listbox1.Items.Add("box 2")
    Listbox1.Items.Add("box 3")
    Listbox1.Items.Add("box 4")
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
    Listbox1.Items.Add("saboneteira 1")
    Listbox1.Items.Add("saboneteira 2")
    Listbox1.Items.Add("saboneteira 3")
    Listbox1.Items.Add("saboneteira 4")
    Listbox1.Items.Add("saboneteira 5")
    Listbox1.Items.Add("saboneteira 6")
    Listbox1.Items.Add("saboneteira 7")
    Listbox1.Items.Add("toalheiro 1")
    Listbox1.Items.Add("toalheiro 2")
    Listbox1.Items.Add("toalheiro 3")
    Listbox1.Items.Add("toalheiro 4")
    Listbox1.Items.Add("toalheiro 5")
    Listbox1.Items.Add("toalheiro 6")
    Listbox1.Items.Add("toalheiro 7")
    Listbox1.Items.Add("toalheiro 8")
    Listbox1.Items.Add("toalheiro 9")
    ' The label keeps the accent in "sanitário", while the file names use "vaso-sanita". Only
    ' position links them, so the text itself never has to match the file name.
    Listbox1.Items.Add("vaso-sanitário 1")
    Listbox1.Items.Add("vaso-sanitário 2")
    Listbox1.Items.Add("vaso-sanitário 3")
    Listbox1.Items.Add("vaso-sanitário 4")
    Listbox1.Items.Add("vaso-sanitário 5")
    Listbox1.Items.Add("vaso-sanitário 6")
    ' Position 54 is labelled "vaso-sanitário 8" and pairs with caminho(54) =
    ' "\vaso-sanita08.jpg", keeping the gap at 7.
    Listbox1.Items.Add("vaso-sanitário 8")
    Listbox1.Items.Add("vaso-sanitário 9")
    Listbox1.Items.Add("vaso-sanitário 10")
    Listbox1.Items.Add("vaso-sanitário 11")
    Listbox1.Items.Add("papeleira 1")
    Listbox1.Items.Add("papeleira 2")
    Listbox1.Items.Add("papeleira 3")
    Listbox1.Items.Add("papeleira 4")
    Listbox1.Items.Add("papeleira 5")
    Listbox1.Items.Add("porta-shampoo 1")
    Listbox1.Items.Add("porta-shampoo 2")
    ' Only this group pads its numbers to two digits. The 21 items here fill positions 65 to 85,
    ' so "cuba sobrepor 21" is the last item at index 85, next to "\cubasobr21.jpg".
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
    Listbox1.Items.Add("cuba sobrepor 21")

  End Sub
#End Region

End Class
