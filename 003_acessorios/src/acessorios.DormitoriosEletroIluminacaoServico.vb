' Loads the image catalogue for one accessory category at a time. Each routine writes file names
' into caminho by index, sets ace_inicial to the text of the first entry, and appends display
' labels to Listbox1 in the same order. Position is the only link between a label and its file, so
' on a list that was empty beforehand, item n names the image stored in caminho(n). Routines come
' in pairs that write identical file names and differ only in label language: Portuguese in those
' ending in p and Spanish in those ending in c. caminho is overwritten only up to each category's
' last index, so higher slots keep names from any category loaded earlier.
Partial Public Class acessorios
 Inherits System.Windows.Forms.Form

 ''' <summary>
 ''' Loads 49 bed-related images into caminho(0) to caminho(48), with Portuguese labels. The Add
 ''' calls below must stay in exactly this order and count, because a list position is only
 ''' meaningful as an index into caminho.
 ''' </summary>
 Private Sub acedp()

   caminho(0) = "\beliche01.jpg"
   caminho(1) = "\beliche02.jpg"
   caminho(2) = "\berço01.jpg"
   caminho(3) = "\berço02.jpg"
   caminho(4) = "\berço03.jpg"
   caminho(5) = "\berço04.jpg"
   ' The series are interleaved here: index 6 is bicama01 and index 7 is berço05. The Add calls
   ' repeat the same interleaving, so "bicama 1" stays at position 6 and "berço 5" at position 7.
   caminho(6) = "\bicama01.jpg"
   caminho(7) = "\berço05.jpg"
   caminho(8) = "\bicama02.jpg"
   caminho(9) = "\bicama03.jpg"
   caminho(10) = "\bicama04.jpg"
   caminho(11) = "\cabeceira02.jpg"
   caminho(12) = "\cabeceira03.jpg"
   caminho(13) = "\cabeceira04.jpg"
   caminho(14) = "\cabeceira05.jpg"
   caminho(15) = "\cabeceira06.jpg"
   caminho(16) = "\cabeceira07.jpg"
   caminho(17) = "\cabide01.jpg"
   caminho(18) = "\cabide02.jpg"
   caminho(19) = "\cama01.jpg"
   caminho(20) = "\cama02.jpg"
   caminho(21) = "\cama03.jpg"
   caminho(22) = "\cama04.jpg"
   caminho(23) = "\cama05.jpg"
   ' Numbering skips from cama05 to cama08 at index 24. Label numbers follow the file number, not
   ' the position: index 24 is labelled "cama 8".
   caminho(24) = "\cama08.jpg"
   caminho(25) = "\cama09.jpg"
   caminho(26) = "\cama10.jpg"
   caminho(27) = "\cama11.jpg"
   caminho(28) = "\cama12.jpg"
   caminho(29) = "\cama13.jpg"
   caminho(30) = "\cama15.jpg"
   caminho(31) = "\cama16.jpg"
   caminho(32) = "\cama17.jpg"
   caminho(33) = "\cama18.jpg"
   caminho(34) = "\cama20.jpg"
   caminho(35) = "\cama21.jpg"
   caminho(36) = "\cama23.jpg"
   caminho(37) = "\cama24.jpg"
   caminho(38) = "\cama25.jpg"
   caminho(39) = "\cama27.jpg"
   caminho(40) = "\cama28.jpg"
   caminho(41) = "\cama29.jpg"
   caminho(42) = "\cama30.jpg"
   caminho(43) = "\cama31.jpg"
   caminho(44) = "\cama32.jpg"
   caminho(45) = "\cama33.jpg"
   caminho(46) = "\colcha02.jpg"
   caminho(47) = "\colcha03.jpg"
   ' This is the highest index this category writes. If a larger category was loaded before,
   ' caminho(49) and above still hold that category's names.
   caminho(48) = "\cabideiro-curvo.jpg"

   ' Holds the same text as the label added at position 0 below, so the two stay in step only if
   ' both are edited together.
   ace_inicial = "beliche 1"

   ' Items are appended, never replaced. On an empty list, position 19 "cama 1" pairs with
   ' caminho(19) "\cama01.jpg". If this runs on a list that already has items, every label shifts
   ' past its path.
   Listbox1.Items.Add("beliche 1")
   Listbox1.Items.Add("beliche 2")
   Listbox1.Items.Add("berço 1")
   Listbox1.Items.Add("berço 2")
   Listbox1.Items.Add("berço 3")
   Listbox1.Items.Add("berço 4")
   Listbox1.Items.Add("bicama 1")
   Listbox1.Items.Add("berço 5")
   Listbox1.Items.Add("bicama 2")
   Listbox1.Items.Add("bicama 3")
   Listbox1.Items.Add("bicama 4")
   Listbox1.Items.Add("cabeceira 2")
   Listbox1.Items.Add("cabeceira 3")
   Listbox1.Items.Add("cabeceira 4")
   Listbox1.Items.Add("cabeceira 5")
   Listbox1.Items.Add("cabeceira 6")
   Listbox1.Items.Add("cabeceira 7")
   Listbox1.Items.Add("cabide 1")
   Listbox1.Items.Add("cabide 2")
   Listbox1.Items.Add("cama 1")
   Listbox1.Items.Add("cama 2")
   Listbox1.Items.Add("cama 3")
   Listbox1.Items.Add("cama 4")
   Listbox1.Items.Add("cama 5")
   Listbox1.Items.Add("cama 8")
   Listbox1.Items.Add("cama 9")
   Listbox1.Items.Add("cama 10")
   Listbox1.Items.Add("cama 11")
   Listbox1.Items.Add("cama 12")
   Listbox1.Items.Add("cama 13")
   Listbox1.Items.Add("cama 15")
   Listbox1.Items.Add("cama 16")
   Listbox1.Items.Add("cama 17")
   Listbox1.Items.Add("cama 18")
   Listbox1.Items.Add("cama 20")
   Listbox1.Items.Add("cama 21")
   Listbox1.Items.Add("cama 23")
   Listbox1.Items.Add("cama 24")
   Listbox1.Items.Add("cama 25")
   Listbox1.Items.Add("cama 27")
   Listbox1.Items.Add("cama 28")
   Listbox1.Items.Add("cama 29")
   Listbox1.Items.Add("cama 30")
   Listbox1.Items.Add("cama 31")
   Listbox1.Items.Add("cama 32")
   Listbox1.Items.Add("cama 33")
   Listbox1.Items.Add("colcha 2")
   Listbox1.Items.Add("colcha 3")
   Listbox1.Items.Add("cabideiro-curvo")

 End Sub

 ''' <summary>
 ''' Writes the same 49 paths, in the same order, as acedp; only the labels are in Spanish. Both
 ''' routines must list paths identically, or the same list position would show different images
 ''' depending on language.
 ''' </summary>
 Private Sub acedc()

   caminho(0) = "\beliche01.jpg"
   caminho(1) = "\beliche02.jpg"
   caminho(2) = "\berço01.jpg"
   caminho(3) = "\berço02.jpg"
   caminho(4) = "\berço03.jpg"
   caminho(5) = "\berço04.jpg"
   caminho(6) = "\bicama01.jpg"
   caminho(7) = "\berço05.jpg"
   caminho(8) = "\bicama02.jpg"
   caminho(9) = "\bicama03.jpg"
   caminho(10) = "\bicama04.jpg"
   caminho(11) = "\cabeceira02.jpg"
   caminho(12) = "\cabeceira03.jpg"
   caminho(13) = "\cabeceira04.jpg"
   caminho(14) = "\cabeceira05.jpg"
   caminho(15) = "\cabeceira06.jpg"
   caminho(16) = "\cabeceira07.jpg"
   caminho(17) = "\cabide01.jpg"
   caminho(18) = "\cabide02.jpg"
   caminho(19) = "\cama01.jpg"
   caminho(20) = "\cama02.jpg"
   caminho(21) = "\cama03.jpg"
   caminho(22) = "\cama04.jpg"
   caminho(23) = "\cama05.jpg"
   caminho(24) = "\cama08.jpg"
   caminho(25) = "\cama09.jpg"
   caminho(26) = "\cama10.jpg"
   caminho(27) = "\cama11.jpg"
   caminho(28) = "\cama12.jpg"
   caminho(29) = "\cama13.jpg"
   caminho(30) = "\cama15.jpg"
   caminho(31) = "\cama16.jpg"
   caminho(32) = "\cama17.jpg"
   caminho(33) = "\cama18.jpg"
   caminho(34) = "\cama20.jpg"
   caminho(35) = "\cama21.jpg"
   caminho(36) = "\cama23.jpg"
   caminho(37) = "\cama24.jpg"
   caminho(38) = "\cama25.jpg"
   caminho(39) = "\cama27.jpg"
   caminho(40) = "\cama28.jpg"
   caminho(41) = "\cama29.jpg"
   caminho(42) = "\cama30.jpg"
   caminho(43) = "\cama31.jpg"
   caminho(44) = "\cama32.jpg"
   caminho(45) = "\cama33.jpg"
   caminho(46) = "\colcha02.jpg"
   caminho(47) = "\colcha03.jpg"
   caminho(48) = "\cabideiro-curvo.jpg"


   ace_inicial = "beliche 1"

   Listbox1.Items.Add("beliche 1")
   Listbox1.Items.Add("beliche 2")
   ' Only the label is translated. "Cuna 1" at position 2 still maps to "\berço01.jpg".
   Listbox1.Items.Add("Cuna 1")
   Listbox1.Items.Add("Cuna 2")
   Listbox1.Items.Add("Cuna 3")
   Listbox1.Items.Add("Cuna 4")
   Listbox1.Items.Add("bicama 1")
   Listbox1.Items.Add("Cuna 5")
   Listbox1.Items.Add("bicama 2")
   Listbox1.Items.Add("bicama 3")
   Listbox1.Items.Add("bicama 4")
   Listbox1.Items.Add("cabecera 2")
   Listbox1.Items.Add("cabecera 3")
   Listbox1.Items.Add("cabecera 4")
   Listbox1.Items.Add("cabecera 5")
   Listbox1.Items.Add("cabecera 6")
   Listbox1.Items.Add("cabecera 7")
   ' "Gancho 1" and "Gancho 2" sit at positions 17 and 18, the slots holding cabide01 and
   ' cabide02.
   Listbox1.Items.Add("Gancho 1")
   Listbox1.Items.Add("Gancho 2")
   Listbox1.Items.Add("cama 1")
   Listbox1.Items.Add("cama 2")
   Listbox1.Items.Add("cama 3")
   Listbox1.Items.Add("cama 4")
   Listbox1.Items.Add("cama 5")
   Listbox1.Items.Add("cama 8")
   Listbox1.Items.Add("cama 9")
   Listbox1.Items.Add("cama 10")
   Listbox1.Items.Add("cama 11")
   Listbox1.Items.Add("cama 12")
   Listbox1.Items.Add("cama 13")
   Listbox1.Items.Add("cama 15")
   Listbox1.Items.Add("cama 16")
   Listbox1.Items.Add("cama 17")
   Listbox1.Items.Add("cama 18")
   Listbox1.Items.Add("cama 20")
   Listbox1.Items.Add("cama 21")
   Listbox1.Items.Add("cama 23")
   Listbox1.Items.Add("cama 24")
   Listbox1.Items.Add("cama 25")
   Listbox1.Items.Add("cama 27")
   Listbox1.Items.Add("cama 28")
   Listbox1.Items.Add("cama 29")
   Listbox1.Items.Add("cama 30")
   Listbox1.Items.Add("cama 31")
   Listbox1.Items.Add("cama 32")
   Listbox1.Items.Add("cama 33")
   Listbox1.Items.Add("colcha 2")
   Listbox1.Items.Add("colcha 3")
   ' The last label, "Gancho curvo" at position 48, maps to "\cabideiro-curvo.jpg".
   Listbox1.Items.Add("Gancho curvo")

 End Sub

  ''' <summary>
  ''' Loads 53 electronics and appliance images into indices 0 to 52, the largest range in this
  ''' class. caminho therefore needs at least 53 slots, or the writes at the end raise an
  ''' IndexOutOfRangeException.
  ''' </summary>
  Private Sub aceep()

   caminho(0) = "\arcondicionado01.jpg"
   caminho(1) = "\arcondicionado02.jpg"
   ' No arcondicionado03 entry exists, so index 2 holds arcondicionado04 and its label reads
   ' "arcondicionado 4", not "3".
   caminho(2) = "\arcondicionado04.jpg"
   caminho(3) = "\caixadesom01.jpg"
   caminho(4) = "\caixadesom02.jpg"
   caminho(5) = "\calculadora01.jpg"
   caminho(6) = "\celular01.jpg"
   caminho(7) = "\computador01.jpg"
   caminho(8) = "\cpu01.jpg"
   caminho(9) = "\cpu02.jpg"
   caminho(10) = "\fax01.jpg"
   caminho(11) = "\fax02.jpg"
   caminho(12) = "\impressora01.jpg"
   caminho(13) = "\impressora02.jpg"
   caminho(14) = "\impressora03.jpg"
   caminho(15) = "\impressora04.jpg"
   caminho(16) = "\monitor01.jpg"
   caminho(17) = "\monitor02.jpg"
   caminho(18) = "\monitor03.jpg"
   caminho(19) = "\notebook01.jpg"
   caminho(20) = "\radio-relogio01.jpg"
   caminho(21) = "\scanner01.jpg"
   caminho(22) = "\som01.jpg"
   caminho(23) = "\som02.jpg"
   caminho(24) = "\som03.jpg"
   caminho(25) = "\som04.jpg"
   caminho(26) = "\teclado01.jpg"
   caminho(27) = "\teclado03.jpg"
   caminho(28) = "\teclado04.jpg"
   caminho(29) = "\teclado05.jpg"
   caminho(30) = "\telefone01.jpg"
   caminho(31) = "\telefone02.jpg"
   caminho(32) = "\telefone04.jpg"
   caminho(33) = "\tv01.jpg"
   caminho(34) = "\tv02.jpg"
   caminho(35) = "\tv03.jpg"
   caminho(36) = "\tv04.jpg"
   caminho(37) = "\tv05.jpg"
   caminho(38) = "\tv08.jpg"
   caminho(39) = "\tv09.jpg"
   caminho(40) = "\tv10.jpg"
   caminho(41) = "\tv11.jpg"
   caminho(42) = "\video01.jpg"
   caminho(43) = "\video02.jpg"
   caminho(44) = "\video03.jpg"
   caminho(45) = "\webcam01.jpg"
   caminho(46) = "\ventilador01.jpg"
   caminho(47) = "\ventilador02.jpg"
   caminho(48) = "\video-game01.jpg"
   ' Indices 49 to 52 use file stems that differ from their labels. For example, position 50 "tv
   ' lcd 42" maps to "\tvph42.jpg".
   caminho(49) = "\tvph32.jpg"
   caminho(50) = "\tvph42.jpg"
   caminho(51) = "\tvph47.jpg"
   caminho(52) = "\tvph52.jpg"

   ' Must match the first Add below, "arcondicionado 1".
   ace_inicial = "arcondicionado 1"

   Listbox1.Items.Add("arcondicionado 1")
   Listbox1.Items.Add("arcondicionado 2")
   Listbox1.Items.Add("arcondicionado 4")
   Listbox1.Items.Add("caixadesom 1")
   Listbox1.Items.Add("caixadesom 2")
   ' Categories with a single image get a label without a number. "calculadora" at position 5
   ' still maps to "\calculadora01.jpg".
   Listbox1.Items.Add("calculadora")
   Listbox1.Items.Add("celular")
   Listbox1.Items.Add("computador")
   Listbox1.Items.Add("cpu 1")
   Listbox1.Items.Add("cpu 2")
   Listbox1.Items.Add("fax 1")
   Listbox1.Items.Add("fax 2")
   Listbox1.Items.Add("impressora 1")
   Listbox1.Items.Add("impressora 2")
   Listbox1.Items.Add("impressora 3")
   Listbox1.Items.Add("impressora 4")
   Listbox1.Items.Add("monitor 1")
   Listbox1.Items.Add("monitor 2")
   Listbox1.Items.Add("monitor 3")
   Listbox1.Items.Add("notebook")
   Listbox1.Items.Add("radio-relogio")
   Listbox1.Items.Add("scanner")
   Listbox1.Items.Add("som 1")
   Listbox1.Items.Add("som 2")
   Listbox1.Items.Add("som 3")
   Listbox1.Items.Add("som 4")
   Listbox1.Items.Add("teclado 1")
   Listbox1.Items.Add("teclado 3")
   Listbox1.Items.Add("teclado 4")
   Listbox1.Items.Add("teclado 5")
   Listbox1.Items.Add("telefone 1")
   Listbox1.Items.Add("telefone 2")
   Listbox1.Items.Add("telefone 4")
   Listbox1.Items.Add("tv 1")
   Listbox1.Items.Add("tv 2")
   Listbox1.Items.Add("tv 3")
   Listbox1.Items.Add("tv 4")
   Listbox1.Items.Add("tv 5")
   Listbox1.Items.Add("tv 8")
   Listbox1.Items.Add("tv 9")
   Listbox1.Items.Add("tv 10")
   Listbox1.Items.Add("tv 11")
   Listbox1.Items.Add("video 1")
   Listbox1.Items.Add("video 2")
   Listbox1.Items.Add("video 3")
   Listbox1.Items.Add("webcam")
   Listbox1.Items.Add("ventilador 1")
   Listbox1.Items.Add("ventilador 2")
   Listbox1.Items.Add("video-game")
   Listbox1.Items.Add("tv lcd 32")
   Listbox1.Items.Add("tv lcd 42")
   Listbox1.Items.Add("tv lcd 47")
   Listbox1.Items.Add("tv lcd 52")

   End Sub

  ''' <summary>
  ''' Uses the same 53 paths as aceep, with Spanish labels. It needs the same 53 Add calls so that
  ''' positions 0 to 52 line up.
  ''' </summary>
  Private Sub aceec()

   caminho(0) = "\arcondicionado01.jpg"
   caminho(1) = "\arcondicionado02.jpg"
   caminho(2) = "\arcondicionado04.jpg"
   caminho(3) = "\caixadesom01.jpg"
   caminho(4) = "\caixadesom02.jpg"
   caminho(5) = "\calculadora01.jpg"
   caminho(6) = "\celular01.jpg"
   caminho(7) = "\computador01.jpg"
   caminho(8) = "\cpu01.jpg"
   caminho(9) = "\cpu02.jpg"
   caminho(10) = "\fax01.jpg"
   caminho(11) = "\fax02.jpg"
   caminho(12) = "\impressora01.jpg"
   caminho(13) = "\impressora02.jpg"
   caminho(14) = "\impressora03.jpg"
   caminho(15) = "\impressora04.jpg"
   caminho(16) = "\monitor01.jpg"
   caminho(17) = "\monitor02.jpg"
   caminho(18) = "\monitor03.jpg"
   caminho(19) = "\notebook01.jpg"
   caminho(20) = "\radio-relogio01.jpg"
   caminho(21) = "\scanner01.jpg"
   caminho(22) = "\som01.jpg"
   caminho(23) = "\som02.jpg"
   caminho(24) = "\som03.jpg"
   caminho(25) = "\som04.jpg"
   caminho(26) = "\teclado01.jpg"
   caminho(27) = "\teclado03.jpg"
   caminho(28) = "\teclado04.jpg"
   caminho(29) = "\teclado05.jpg"
   caminho(30) = "\telefone01.jpg"
   caminho(31) = "\telefone02.jpg"
   caminho(32) = "\telefone04.jpg"
   caminho(33) = "\tv01.jpg"
   caminho(34) = "\tv02.jpg"
   caminho(35) = "\tv03.jpg"
   caminho(36) = "\tv04.jpg"
   caminho(37) = "\tv05.jpg"
   caminho(38) = "\tv08.jpg"
   caminho(39) = "\tv09.jpg"
   caminho(40) = "\tv10.jpg"
   caminho(41) = "\tv11.jpg"
   caminho(42) = "\video01.jpg"
   caminho(43) = "\video02.jpg"
   caminho(44) = "\video03.jpg"
   caminho(45) = "\webcam01.jpg"
   caminho(46) = "\ventilador01.jpg"
   caminho(47) = "\ventilador02.jpg"
   caminho(48) = "\video-game01.jpg"
   caminho(49) = "\tvph32.jpg"
   caminho(50) = "\tvph42.jpg"
   caminho(51) = "\tvph47.jpg"
   caminho(52) = "\tvph52.jpg"

   ' Differs from aceep's starting value because the first label here is translated.
   ace_inicial = "aire condicionado 1"

   Listbox1.Items.Add("aire condicionado 1")
   Listbox1.Items.Add("aire condicionado 2")
   Listbox1.Items.Add("aire condicionado 4")
   Listbox1.Items.Add("caja de sonido 1")
   Listbox1.Items.Add("caja de sonido 2")
   Listbox1.Items.Add("calculadora")
   Listbox1.Items.Add("celular")
   Listbox1.Items.Add("computador")
   Listbox1.Items.Add("cpu 1")
   Listbox1.Items.Add("cpu 2")
   Listbox1.Items.Add("fax 1")
   Listbox1.Items.Add("fax 2")
   Listbox1.Items.Add("impressora 1")
   Listbox1.Items.Add("impressora 2")
   Listbox1.Items.Add("impressora 3")
   Listbox1.Items.Add("impressora 4")
   Listbox1.Items.Add("monitor 1")
   Listbox1.Items.Add("monitor 2")
   Listbox1.Items.Add("monitor 3")
   Listbox1.Items.Add("notebook")
   Listbox1.Items.Add("radio reloj")
   Listbox1.Items.Add("scanner")
   ' Translation changes the name entirely here. "reciver 1" at position 22 maps to "\som01.jpg",
   ' and the following three labels map to som02 to som04.
   Listbox1.Items.Add("reciver 1")
   Listbox1.Items.Add("reciver 2")
   Listbox1.Items.Add("reciver 3")
   Listbox1.Items.Add("reciver 4")
   Listbox1.Items.Add("teclado 1")
   Listbox1.Items.Add("teclado 3")
   Listbox1.Items.Add("teclado 4")
   Listbox1.Items.Add("teclado 5")
   Listbox1.Items.Add("telefono 1")
   Listbox1.Items.Add("telefono 2")
   Listbox1.Items.Add("telefono 4")
   ' "televisor 1" at position 33 maps to "\tv01.jpg". Positions 49 to 52 further down keep the
   ' "tv lcd" labels used by aceep.
   Listbox1.Items.Add("televisor 1")
   Listbox1.Items.Add("televisor 2")
   Listbox1.Items.Add("televisor 3")
   Listbox1.Items.Add("televisor 4")
   Listbox1.Items.Add("televisor 5")
   Listbox1.Items.Add("televisor 8")
   Listbox1.Items.Add("televisor 9")
   Listbox1.Items.Add("televisor 10")
   Listbox1.Items.Add("televisor 11")
   Listbox1.Items.Add("video 1")
   Listbox1.Items.Add("video 2")
   Listbox1.Items.Add("video 3")
   Listbox1.Items.Add("webcam")
   Listbox1.Items.Add("ventilador 1")
   Listbox1.Items.Add("ventilador 2")
   Listbox1.Items.Add("video-game")
   Listbox1.Items.Add("tv lcd 32")
   Listbox1.Items.Add("tv lcd 42")
   Listbox1.Items.Add("tv lcd 47")
   Listbox1.Items.Add("tv lcd 52")

 End Sub

  ''' <summary>
  ''' Loads 35 lighting images into indices 0 to 34. The order is not grouped by file stem, so the
  ''' labels below copy the same irregular sequence.
  ''' </summary>
  Private Sub aceip()

   caminho(0) = "\abajur01.jpg"
   caminho(1) = "\abajur02.jpg"
   caminho(2) = "\abajur03.jpg"
   caminho(3) = "\abajur04.jpg"
   caminho(4) = "\abajur05.jpg"
   caminho(5) = "\abajur06.jpg"
   caminho(6) = "\abajur07.jpg"
   caminho(7) = "\abajur08.jpg"
   caminho(8) = "\abajur09.jpg"
   caminho(9) = "\abajur10.jpg"
   caminho(10) = "\abajur11.jpg"
   ' luminaria06 and luminaria09 come before arandela02 and luminaria01. Their labels, "luminaria
   ' 6" and "luminaria 9", therefore appear at positions 11 and 12.
   caminho(11) = "\luminaria06.jpg"
   caminho(12) = "\luminaria09.jpg"
   caminho(13) = "\arandela02.jpg"
   caminho(14) = "\luminaria01.jpg"
   caminho(15) = "\luminaria02.jpg"
   caminho(16) = "\luminaria03.jpg"
   caminho(17) = "\luminaria04.jpg"
   caminho(18) = "\luminaria10.jpg"
   caminho(19) = "\luminaria12.jpg"
   caminho(20) = "\luminaria13.jpg"
   caminho(21) = "\lustre01.jpg"
   caminho(22) = "\lustre02.jpg"
   caminho(23) = "\lustre03.jpg"
   caminho(24) = "\lustre04.jpg"
   caminho(25) = "\lustre05.jpg"
   caminho(26) = "\lustre06.jpg"
   caminho(27) = "\lustre07.jpg"
   caminho(28) = "\lustre08.jpg"
   caminho(29) = "\lustre09.jpg"
   caminho(30) = "\lustre10.jpg"
   caminho(31) = "\spot01.jpg"
   ' luminaria05, 07 and 08 are placed last, at indices 32 to 34, after spot01.
   caminho(32) = "\luminaria05.jpg"
   caminho(33) = "\luminaria07.jpg"
   caminho(34) = "\luminaria08.jpg"

   ' Matches the label added at position 0, "abajur 1".
   ace_inicial = "abajur 1"

   Listbox1.Items.Add("abajur 1")
   Listbox1.Items.Add("abajur 2")
   Listbox1.Items.Add("abajur 3")
   Listbox1.Items.Add("abajur 4")
   Listbox1.Items.Add("abajur 5")
   Listbox1.Items.Add("abajur 6")
   Listbox1.Items.Add("abajur 7")
   Listbox1.Items.Add("abajur 8")
   Listbox1.Items.Add("abajur 9")
   Listbox1.Items.Add("abajur 10")
   Listbox1.Items.Add("abajur 11")
   Listbox1.Items.Add("luminaria 6")
   Listbox1.Items.Add("luminaria 9")
   Listbox1.Items.Add("arandela 2")
   Listbox1.Items.Add("luminaria 1")
   Listbox1.Items.Add("luminaria 2")
   Listbox1.Items.Add("luminaria 3")
   Listbox1.Items.Add("luminaria 4")
   Listbox1.Items.Add("luminaria 10")
   Listbox1.Items.Add("luminaria 12")
   Listbox1.Items.Add("luminaria 13")
   Listbox1.Items.Add("lustre 1")
   Listbox1.Items.Add("lustre 2")
   Listbox1.Items.Add("lustre 3")
   Listbox1.Items.Add("lustre 4")
   Listbox1.Items.Add("lustre 5")
   Listbox1.Items.Add("lustre 6")
   Listbox1.Items.Add("lustre 7")
   Listbox1.Items.Add("lustre 8")
   Listbox1.Items.Add("lustre 9")
   Listbox1.Items.Add("lustre 10")
   Listbox1.Items.Add("spot")
   Listbox1.Items.Add("luminaria 5")
   Listbox1.Items.Add("luminaria 7")
   Listbox1.Items.Add("luminaria 8")

 End Sub

 ''' <summary>
 ''' Writes the same 35 paths as aceip, but the Spanish labels are numbered by position rather than
 ''' by file. Each label number equals the index plus one.
 ''' </summary>
 Private Sub aceic()

   caminho(0) = "\abajur01.jpg"
   caminho(1) = "\abajur02.jpg"
   caminho(2) = "\abajur03.jpg"
   caminho(3) = "\abajur04.jpg"
   caminho(4) = "\abajur05.jpg"
   caminho(5) = "\abajur06.jpg"
   caminho(6) = "\abajur07.jpg"
   caminho(7) = "\abajur08.jpg"
   caminho(8) = "\abajur09.jpg"
   caminho(9) = "\abajur10.jpg"
   caminho(10) = "\abajur11.jpg"
   caminho(11) = "\luminaria06.jpg"
   caminho(12) = "\luminaria09.jpg"
   caminho(13) = "\arandela02.jpg"
   caminho(14) = "\luminaria01.jpg"
   caminho(15) = "\luminaria02.jpg"
   caminho(16) = "\luminaria03.jpg"
   caminho(17) = "\luminaria04.jpg"
   caminho(18) = "\luminaria10.jpg"
   caminho(19) = "\luminaria12.jpg"
   caminho(20) = "\luminaria13.jpg"
   caminho(21) = "\lustre01.jpg"
   caminho(22) = "\lustre02.jpg"
   caminho(23) = "\lustre03.jpg"
   caminho(24) = "\lustre04.jpg"
   caminho(25) = "\lustre05.jpg"
   caminho(26) = "\lustre06.jpg"
   caminho(27) = "\lustre07.jpg"
   caminho(28) = "\lustre08.jpg"
   caminho(29) = "\lustre09.jpg"
   caminho(30) = "\lustre10.jpg"
   caminho(31) = "\spot01.jpg"
   caminho(32) = "\luminaria05.jpg"
   caminho(33) = "\luminaria07.jpg"
   caminho(34) = "\luminaria08.jpg"

   ' Matches the first Add below, "lampara 1".
   ace_inicial = "lampara 1"

   ' Because labels follow position, "lampara 12" is position 11, which is "\luminaria06.jpg".
   ' "lampara 35" is position 34, which is "\luminaria08.jpg". Reordering the paths above changes
   ' which image each label shows without any label text changing.
   Listbox1.Items.Add("lampara 1")
   Listbox1.Items.Add("lampara 2")
   Listbox1.Items.Add("lampara 3")
   Listbox1.Items.Add("lampara 4")
   Listbox1.Items.Add("lampara 5")
   Listbox1.Items.Add("lampara 6")
   Listbox1.Items.Add("lampara 7")
   Listbox1.Items.Add("lampara 8")
   Listbox1.Items.Add("lampara 9")
   Listbox1.Items.Add("lampara 10")
   Listbox1.Items.Add("lampara 11")
   Listbox1.Items.Add("lampara 12")
   Listbox1.Items.Add("lampara 13")
   Listbox1.Items.Add("lampara 14")
   Listbox1.Items.Add("lampara 15")
   Listbox1.Items.Add("lampara 16")
   Listbox1.Items.Add("lampara 17")
   Listbox1.Items.Add("lampara 18")
   Listbox1.Items.Add("lampara 19")
   Listbox1.Items.Add("lampara 20")
   Listbox1.Items.Add("lampara 21")
   Listbox1.Items.Add("lampara 22")
   Listbox1.Items.Add("lampara 23")
   Listbox1.Items.Add("lampara 24")
   Listbox1.Items.Add("lampara 25")
   Listbox1.Items.Add("lampara 26")
   Listbox1.Items.Add("lampara 27")
   Listbox1.Items.Add("lampara 28")
   Listbox1.Items.Add("lampara 29")
   Listbox1.Items.Add("lampara 30")
   Listbox1.Items.Add("lampara 31")
   Listbox1.Items.Add("lampara 32")
   Listbox1.Items.Add("lampara 33")
   Listbox1.Items.Add("lampara 34")
   Listbox1.Items.Add("lampara 35")

 End Sub

  ''' <summary>
  ''' Loads 19 laundry and cleaning images into indices 0 to 18, the smallest range here. After a
  ''' 49- or 53-entry category, caminho(19) and upward still hold that category's names, and only
  ''' the 19 list items reach the new ones.
  ''' </summary>
  Private Sub acelp()

   caminho(0) = "\aspirador-po01.jpg"
   caminho(1) = "\aspirador-po02.jpg"
   caminho(2) = "\balde01.jpg"
   caminho(3) = "\lavaroupa01.jpg"
   caminho(4) = "\lavaroupa02.jpg"
   caminho(5) = "\lavaroupa03.jpg"
   caminho(6) = "\lavaroupa04.jpg"
   caminho(7) = "\lavaroupa05.jpg"
   caminho(8) = "\lavaroupa06.jpg"
   caminho(9) = "\lavaroupa07.jpg"
   caminho(10) = "\lavaroupa08.jpg"
   caminho(11) = "\lavaroupa09.jpg"
   ' Multi-word items use hyphenated stems, and the labels reuse the stem without the number.
   ' Position 12 "mesa-passa-roupa" maps to "\mesa-passa-roupa01.jpg".
   caminho(12) = "\mesa-passa-roupa01.jpg"
   caminho(13) = "\secaroupa01.jpg"
   caminho(14) = "\tabua-passa-roupa01.jpg"
   caminho(15) = "\varal01.jpg"
   caminho(16) = "\tanque01.jpg"
   caminho(17) = "\tanque02.jpg"
   caminho(18) = "\tanque03.jpg"

   ' Matches the label at position 0, "aspirador-po 1".
   ace_inicial = "aspirador-po 1"

   Listbox1.Items.Add("aspirador-po 1")
   Listbox1.Items.Add("aspirador-po 2")
   Listbox1.Items.Add("balde")
   Listbox1.Items.Add("lavaroupa 1")
   Listbox1.Items.Add("lavaroupa 2")
   Listbox1.Items.Add("lavaroupa 3")
   Listbox1.Items.Add("lavaroupa 4")
   Listbox1.Items.Add("lavaroupa 5")
   Listbox1.Items.Add("lavaroupa 6")
   Listbox1.Items.Add("lavaroupa 7")
   Listbox1.Items.Add("lavaroupa 8")
   Listbox1.Items.Add("lavaroupa 9")
   Listbox1.Items.Add("mesa-passa-roupa")
   Listbox1.Items.Add("secaroupa")
   Listbox1.Items.Add("tabua-passa-roupa")
   Listbox1.Items.Add("varal")
   ' The three tanque entries are added last to match their paths at indices 16 to 18, after varal
   ' at 15.
   Listbox1.Items.Add("tanque 1")
   Listbox1.Items.Add("tanque 2")
   Listbox1.Items.Add("tanque 3")

 End Sub

End Class
