' Fills the form's shared caminho array and Listbox1 with a numbered catalogue of preview
' pictures, one of two sets at a time, and shows the matching picture in Image1 when an entry is
' picked. acepe loads the 99 "pe" entries and LoadDecEntries loads the 88 "Dec" entries. Each
' loader writes picture file names into caminho by position and adds display names to Listbox1 in
' the same order, so list index i selects caminho(i). A loader must run before any selection is
' made, because the selection handler reads caminho at the list's index and joins the name to the
' assembly's folder to load the file. Both loaders also set ace_inicial to the display name of
' their set's first entry.
Imports System.Math
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.Geometry

Partial Public Class acessorios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the "pe" set. caminho(i) gets "\peNN.jpg", where NN is i + 1 written with two digits,
    ''' so caminho(0) is "\pe01.jpg" and caminho(98) is "\pe99.jpg"; caminho must therefore accept
    ''' indexes 0 to 98. Each name starts with a backslash because the selection handler appends it
    ''' directly to the folder path and adds no separator of its own.
    ''' </summary>
    Private Sub acepe()
        caminho(0) = "\pe01.jpg"
        caminho(1) = "\pe02.jpg"
        caminho(2) = "\pe03.jpg"
        caminho(3) = "\pe04.jpg"
        caminho(4) = "\pe05.jpg"
        caminho(5) = "\pe06.jpg"
        caminho(6) = "\pe07.jpg"
        caminho(7) = "\pe08.jpg"
        caminho(8) = "\pe09.jpg"
        caminho(9) = "\pe10.jpg"
        caminho(10) = "\pe11.jpg"
        caminho(11) = "\pe12.jpg"
        caminho(12) = "\pe13.jpg"
        caminho(13) = "\pe14.jpg"
        caminho(14) = "\pe15.jpg"
        caminho(15) = "\pe16.jpg"
        caminho(16) = "\pe17.jpg"
        caminho(17) = "\pe18.jpg"
        caminho(18) = "\pe19.jpg"
        caminho(19) = "\pe20.jpg"
        caminho(20) = "\pe21.jpg"
        caminho(21) = "\pe22.jpg"
        caminho(22) = "\pe23.jpg"
        caminho(23) = "\pe24.jpg"
        caminho(24) = "\pe25.jpg"
        caminho(25) = "\pe26.jpg"
        caminho(26) = "\pe27.jpg"
        caminho(27) = "\pe28.jpg"
        caminho(28) = "\pe29.jpg"
        caminho(29) = "\pe30.jpg"
        caminho(30) = "\pe31.jpg"
        caminho(31) = "\pe32.jpg"
        caminho(32) = "\pe33.jpg"
        caminho(33) = "\pe34.jpg"
        caminho(34) = "\pe35.jpg"
        caminho(35) = "\pe36.jpg"
        caminho(36) = "\pe37.jpg"
        caminho(37) = "\pe38.jpg"
        caminho(38) = "\pe39.jpg"
        caminho(39) = "\pe40.jpg"
        caminho(40) = "\pe41.jpg"
        caminho(41) = "\pe42.jpg"
        caminho(42) = "\pe43.jpg"
        caminho(43) = "\pe44.jpg"
        caminho(44) = "\pe45.jpg"
        caminho(45) = "\pe46.jpg"
        caminho(46) = "\pe47.jpg"
        caminho(47) = "\pe48.jpg"
        caminho(48) = "\pe49.jpg"
        caminho(49) = "\pe50.jpg"
        caminho(50) = "\pe51.jpg"
        caminho(51) = "\pe52.jpg"
        caminho(52) = "\pe53.jpg"
        caminho(53) = "\pe54.jpg"
        caminho(54) = "\pe55.jpg"
        caminho(55) = "\pe56.jpg"
        caminho(56) = "\pe57.jpg"
        caminho(57) = "\pe58.jpg"
        caminho(58) = "\pe59.jpg"
        caminho(59) = "\pe60.jpg"
        caminho(60) = "\pe61.jpg"
        caminho(61) = "\pe62.jpg"
        caminho(62) = "\pe63.jpg"
        caminho(63) = "\pe64.jpg"
        caminho(64) = "\pe65.jpg"
        caminho(65) = "\pe66.jpg"
        caminho(66) = "\pe67.jpg"
        caminho(67) = "\pe68.jpg"
        caminho(68) = "\pe69.jpg"
        caminho(69) = "\pe70.jpg"
        caminho(70) = "\pe71.jpg"
        caminho(71) = "\pe72.jpg"
        caminho(72) = "\pe73.jpg"
        caminho(73) = "\pe74.jpg"
        caminho(74) = "\pe75.jpg"
        caminho(75) = "\pe76.jpg"
        caminho(76) = "\pe77.jpg"
        caminho(77) = "\pe78.jpg"
        caminho(78) = "\pe79.jpg"
        caminho(79) = "\pe80.jpg"
        caminho(80) = "\pe81.jpg"
        caminho(81) = "\pe82.jpg"
        caminho(82) = "\pe83.jpg"
        caminho(83) = "\pe84.jpg"
        caminho(84) = "\pe85.jpg"
        caminho(85) = "\pe86.jpg"
        caminho(86) = "\pe87.jpg"
        caminho(87) = "\pe88.jpg"
        caminho(88) = "\pe89.jpg"
        caminho(89) = "\pe90.jpg"
        caminho(90) = "\pe91.jpg"
        caminho(91) = "\pe92.jpg"
        caminho(92) = "\pe93.jpg"
        caminho(93) = "\pe94.jpg"
        caminho(94) = "\pe95.jpg"
        caminho(95) = "\pe96.jpg"
        caminho(96) = "\pe97.jpg"
        caminho(97) = "\pe98.jpg"
        caminho(98) = "\pe99.jpg"

        ' ace_inicial takes the same text as the first item added to Listbox1 below, so the two
        ' only stay equal while both are edited together.
        ace_inicial = "pe01"

        ' Items are appended in the same order that caminho was filled, so "pe10" lands at index 9
        ' and selects caminho(9), which is "\pe10.jpg". Listbox1 is not cleared here, so this
        ' pairing of index and caminho slot holds only when the list is empty before the call.
        Listbox1.Items.Add("pe01")
        Listbox1.Items.Add("pe02")
        Listbox1.Items.Add("pe03")
        Listbox1.Items.Add("pe04")
        Listbox1.Items.Add("pe05")
        Listbox1.Items.Add("pe06")
        Listbox1.Items.Add("pe07")
        Listbox1.Items.Add("pe08")
        Listbox1.Items.Add("pe09")
        Listbox1.Items.Add("pe10")
        Listbox1.Items.Add("pe11")
        Listbox1.Items.Add("pe12")
        Listbox1.Items.Add("pe13")
        Listbox1.Items.Add("pe14")
        Listbox1.Items.Add("pe15")
        Listbox1.Items.Add("pe16")
        Listbox1.Items.Add("pe17")
        Listbox1.Items.Add("pe18")
        Listbox1.Items.Add("pe19")
        Listbox1.Items.Add("pe20")
        Listbox1.Items.Add("pe21")
        Listbox1.Items.Add("pe22")
        Listbox1.Items.Add("pe23")
        Listbox1.Items.Add("pe24")
        Listbox1.Items.Add("pe25")
        Listbox1.Items.Add("pe26")
        Listbox1.Items.Add("pe27")
        Listbox1.Items.Add("pe28")
        Listbox1.Items.Add("pe29")
        Listbox1.Items.Add("pe30")
        Listbox1.Items.Add("pe31")
        Listbox1.Items.Add("pe32")
        Listbox1.Items.Add("pe33")
        Listbox1.Items.Add("pe34")
        Listbox1.Items.Add("pe35")
        Listbox1.Items.Add("pe36")
        Listbox1.Items.Add("pe37")
        Listbox1.Items.Add("pe38")
        Listbox1.Items.Add("pe39")
        Listbox1.Items.Add("pe40")
        Listbox1.Items.Add("pe41")
        Listbox1.Items.Add("pe42")
        Listbox1.Items.Add("pe43")
        Listbox1.Items.Add("pe44")
        Listbox1.Items.Add("pe45")
        Listbox1.Items.Add("pe46")
        Listbox1.Items.Add("pe47")
        Listbox1.Items.Add("pe48")
        Listbox1.Items.Add("pe49")
        Listbox1.Items.Add("pe50")
        Listbox1.Items.Add("pe51")
        Listbox1.Items.Add("pe52")
        Listbox1.Items.Add("pe53")
        Listbox1.Items.Add("pe54")
        Listbox1.Items.Add("pe55")
        Listbox1.Items.Add("pe56")
        Listbox1.Items.Add("pe57")
        Listbox1.Items.Add("pe58")
        Listbox1.Items.Add("pe59")
        Listbox1.Items.Add("pe60")
        Listbox1.Items.Add("pe61")
        Listbox1.Items.Add("pe62")
        Listbox1.Items.Add("pe63")
        Listbox1.Items.Add("pe64")
        Listbox1.Items.Add("pe65")
        Listbox1.Items.Add("pe66")
        Listbox1.Items.Add("pe67")
        Listbox1.Items.Add("pe68")
        Listbox1.Items.Add("pe69")
        Listbox1.Items.Add("pe70")
        Listbox1.Items.Add("pe71")
        Listbox1.Items.Add("pe72")
        Listbox1.Items.Add("pe73")
        Listbox1.Items.Add("pe74")
        Listbox1.Items.Add("pe75")
        Listbox1.Items.Add("pe76")
        Listbox1.Items.Add("pe77")
        Listbox1.Items.Add("pe78")
        Listbox1.Items.Add("pe79")
        Listbox1.Items.Add("pe80")
        Listbox1.Items.Add("pe81")
        Listbox1.Items.Add("pe82")
        Listbox1.Items.Add("pe83")
        Listbox1.Items.Add("pe84")
        Listbox1.Items.Add("pe85")
        Listbox1.Items.Add("pe86")
        Listbox1.Items.Add("pe87")
        Listbox1.Items.Add("pe88")
        Listbox1.Items.Add("pe89")
        Listbox1.Items.Add("pe90")
        Listbox1.Items.Add("pe91")
        Listbox1.Items.Add("pe92")
        Listbox1.Items.Add("pe93")
        Listbox1.Items.Add("pe94")
        Listbox1.Items.Add("pe95")
        Listbox1.Items.Add("pe96")
        Listbox1.Items.Add("pe97")
        Listbox1.Items.Add("pe98")
        Listbox1.Items.Add("pe99")
    End Sub

    ''' <summary>
    ''' Loads the "Dec" set into the same caminho slots that acepe uses, writing indexes 0 to 88, so
    ''' caminho must accept index 88. Slots from 89 upward are not written here and keep whatever an
    ''' earlier call stored in them, for example the "pe" names if acepe ran first.
    ''' </summary>
    Private Sub LoadDecEntries()
        caminho(0) = "\dec01.jpg"
        caminho(1) = "\dec02.jpg"
        caminho(2) = "\dec03.jpg"
        caminho(3) = "\dec04.jpg"
        caminho(4) = "\dec05.jpg"
        caminho(5) = "\dec06.jpg"
        caminho(6) = "\dec07.jpg"
        caminho(7) = "\dec08.jpg"
        caminho(8) = "\dec09.jpg"
        caminho(9) = "\dec10.jpg"
        caminho(10) = "\dec11.jpg"
        caminho(11) = "\dec12.jpg"
        caminho(12) = "\dec13.jpg"
        caminho(13) = "\dec14.jpg"
        caminho(14) = "\dec15.jpg"
        caminho(15) = "\dec16.jpg"
        caminho(16) = "\dec17.jpg"
        caminho(17) = "\dec18.jpg"
        caminho(18) = "\dec19.jpg"
        caminho(19) = "\dec20.jpg"
        caminho(20) = "\dec21.jpg"
        caminho(21) = "\dec22.jpg"
        caminho(22) = "\dec23.jpg"
        caminho(23) = "\dec24.jpg"
        caminho(24) = "\dec25.jpg"
        caminho(25) = "\dec26.jpg"
        caminho(26) = "\dec27.jpg"
        caminho(27) = "\dec28.jpg"
        caminho(28) = "\dec29.jpg"
        caminho(29) = "\dec30.jpg"
        caminho(30) = "\dec31.jpg"
        caminho(31) = "\dec32.jpg"
        caminho(32) = "\dec33.jpg"
        caminho(33) = "\dec34.jpg"
        caminho(34) = "\dec35.jpg"
        caminho(35) = "\dec36.jpg"
        caminho(36) = "\dec37.jpg"
        caminho(37) = "\dec38.jpg"
        caminho(38) = "\dec39.jpg"
        caminho(39) = "\dec40.jpg"
        caminho(40) = "\dec41.jpg"
        caminho(41) = "\dec42.jpg"
        caminho(42) = "\dec43.jpg"
        caminho(43) = "\dec44.jpg"
        caminho(44) = "\dec45.jpg"
        caminho(45) = "\dec46.jpg"
        caminho(46) = "\dec47.jpg"
        caminho(47) = "\dec48.jpg"
        caminho(48) = "\dec49.jpg"
        caminho(49) = "\dec50.jpg"
        caminho(50) = "\dec51.jpg"
        caminho(51) = "\dec52.jpg"
        caminho(52) = "\dec53.jpg"
        caminho(53) = "\dec54.jpg"
        caminho(54) = "\dec55.jpg"
        caminho(55) = "\dec56.jpg"
        caminho(56) = "\dec57.jpg"
        caminho(57) = "\dec58.jpg"
        caminho(58) = "\dec59.jpg"
        caminho(59) = "\dec60.jpg"
        caminho(60) = "\dec61.jpg"
        caminho(61) = "\dec62.jpg"
        caminho(62) = "\dec63.jpg"
        caminho(63) = "\dec64.jpg"
        caminho(64) = "\dec65.jpg"
        caminho(65) = "\dec66.jpg"
        caminho(66) = "\dec67.jpg"
        caminho(67) = "\dec68.jpg"
        caminho(68) = "\dec69.jpg"
        caminho(69) = "\dec70.jpg"
        caminho(70) = "\dec71.jpg"
        caminho(71) = "\dec72.jpg"
        caminho(72) = "\dec73.jpg"
        caminho(73) = "\dec74.jpg"
        caminho(74) = "\dec75.jpg"
        caminho(75) = "\dec76.jpg"
        caminho(76) = "\dec77.jpg"
        caminho(77) = "\dec78.jpg"
        caminho(78) = "\dec79.jpg"
        caminho(79) = "\dec80.jpg"
        caminho(80) = "\dec81.jpg"
        caminho(81) = "\dec82.jpg"
        caminho(82) = "\dec83.jpg"
        caminho(83) = "\dec84.jpg"
        caminho(84) = "\dec85.jpg"
        caminho(85) = "\dec86.jpg"
        caminho(86) = "\dec87.jpg"
        caminho(87) = "\dec88.jpg"
        caminho(88) = "\dec09.jpg"

        ' The display names use a space and a capital letter ("Dec 01") while the file names are
        ' lowercase with no space ("dec01"), so neither ace_inicial nor the list text can be
        ' turned into a path. Paths come only from caminho.
        ace_inicial = "Dec 01"

        ' Adds 88 entries, from "Dec 01" at index 0 to "Dec 88" at index 87. Selecting "Dec 12" at
        ' index 11 loads caminho(11), which is "\dec12.jpg". As with acepe, the list must be empty
        ' beforehand for the indexes to line up with caminho.
        Listbox1.Items.Add("Dec 01")
        Listbox1.Items.Add("Dec 02")
        Listbox1.Items.Add("Dec 03")
        Listbox1.Items.Add("Dec 04")
        Listbox1.Items.Add("Dec 05")
        Listbox1.Items.Add("Dec 06")
        Listbox1.Items.Add("Dec 07")
        Listbox1.Items.Add("Dec 08")
        Listbox1.Items.Add("Dec 09")
        Listbox1.Items.Add("Dec 10")
        Listbox1.Items.Add("Dec 11")
        Listbox1.Items.Add("Dec 12")
        Listbox1.Items.Add("Dec 13")
        Listbox1.Items.Add("Dec 14")
        Listbox1.Items.Add("Dec 15")
        Listbox1.Items.Add("Dec 16")
        Listbox1.Items.Add("Dec 17")
        Listbox1.Items.Add("Dec 18")
        Listbox1.Items.Add("Dec 19")
        Listbox1.Items.Add("Dec 20")
        Listbox1.Items.Add("Dec 21")
        Listbox1.Items.Add("Dec 22")
        Listbox1.Items.Add("Dec 23")
        Listbox1.Items.Add("Dec 24")
        Listbox1.Items.Add("Dec 25")
        Listbox1.Items.Add("Dec 26")
        Listbox1.Items.Add("Dec 27")
        Listbox1.Items.Add("Dec 28")
        Listbox1.Items.Add("Dec 29")
        Listbox1.Items.Add("Dec 30")
        Listbox1.Items.Add("Dec 31")
        Listbox1.Items.Add("Dec 32")
        Listbox1.Items.Add("Dec 33")
        Listbox1.Items.Add("Dec 34")
        Listbox1.Items.Add("Dec 35")
        Listbox1.Items.Add("Dec 36")
        Listbox1.Items.Add("Dec 37")
        Listbox1.Items.Add("Dec 38")
        Listbox1.Items.Add("Dec 39")
        Listbox1.Items.Add("Dec 40")
        Listbox1.Items.Add("Dec 41")
        Listbox1.Items.Add("Dec 42")
        Listbox1.Items.Add("Dec 43")
        Listbox1.Items.Add("Dec 44")
        Listbox1.Items.Add("Dec 45")
        Listbox1.Items.Add("Dec 46")
        Listbox1.Items.Add("Dec 47")
        Listbox1.Items.Add("Dec 48")
        Listbox1.Items.Add("Dec 49")
        Listbox1.Items.Add("Dec 50")
        Listbox1.Items.Add("Dec 51")
        Listbox1.Items.Add("Dec 52")
        Listbox1.Items.Add("Dec 53")
        Listbox1.Items.Add("Dec 54")
        Listbox1.Items.Add("Dec 55")
        Listbox1.Items.Add("Dec 56")
        Listbox1.Items.Add("Dec 57")
        Listbox1.Items.Add("Dec 58")
        Listbox1.Items.Add("Dec 59")
        Listbox1.Items.Add("Dec 60")
        Listbox1.Items.Add("Dec 61")
        Listbox1.Items.Add("Dec 62")
        Listbox1.Items.Add("Dec 63")
        Listbox1.Items.Add("Dec 64")
        Listbox1.Items.Add("Dec 65")
        Listbox1.Items.Add("Dec 66")
        Listbox1.Items.Add("Dec 67")
        Listbox1.Items.Add("Dec 68")
        Listbox1.Items.Add("Dec 69")
        Listbox1.Items.Add("Dec 70")
        Listbox1.Items.Add("Dec 71")
        Listbox1.Items.Add("Dec 72")
        Listbox1.Items.Add("Dec 73")
        Listbox1.Items.Add("Dec 74")
        Listbox1.Items.Add("Dec 75")
        Listbox1.Items.Add("Dec 76")
        Listbox1.Items.Add("Dec 77")
        Listbox1.Items.Add("Dec 78")
        Listbox1.Items.Add("Dec 79")
        Listbox1.Items.Add("Dec 80")
        Listbox1.Items.Add("Dec 81")
        Listbox1.Items.Add("Dec 82")
        Listbox1.Items.Add("Dec 83")
        Listbox1.Items.Add("Dec 84")
        Listbox1.Items.Add("Dec 85")
        Listbox1.Items.Add("Dec 86")
        Listbox1.Items.Add("Dec 87")
        Listbox1.Items.Add("Dec 88")
    End Sub

    ''' <summary>
    ''' Runs on every change of selection, whether made by the user or by code setting
    ''' SelectedIndex. SelectedIndex is -1 when no item is selected, and neither loader writes that
    ''' index, so the handler depends on firing only while an item is selected.
    ''' </summary>
    Private Sub Listbox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Listbox1.SelectedIndexChanged
        ' DirectoryPath is the folder holding the running assembly. Because it is typed as Object,
        ' the & below joins it as text and CStr turns the result into the String that FromFile
        ' takes. For example, index 9 after acepe yields the folder followed by "\pe10.jpg".
        Dim pasta As Object = My.Application.Info.DirectoryPath
        ' Image.FromFile keeps the file open until the returned image is disposed. It throws
        ' FileNotFoundException when the picture is absent from the folder and
        ' OutOfMemoryException when the file is not a readable image, so every name in caminho
        ' must match a file shipped beside the assembly. The picture it replaces is disposed.
        Dim anterior As System.Drawing.Image = Image1.Image
        ' The old picture is captured before this assignment so that Image1 never shows a disposed
        ' image. If FromFile throws, the assignment never happens and the line below is skipped,
        ' so Image1 keeps the old picture and that picture is not disposed.
        Image1.Image = System.Drawing.Image.FromFile(CStr(pasta & caminho(Listbox1.SelectedIndex)))
        ' Disposal happens only after Image1 holds the new picture. This releases the old
        ' picture's file handle. anterior is Nothing the first time a picture is shown, which is
        ' why the check is needed.
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub

  End Class
