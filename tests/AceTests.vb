Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test follows ACE through its dialogs and compares the key's printed calls: every value sent
''' sits between Start and Finish, with the code or index between &lt;2&gt; and &lt;24&gt;.
''' </summary>
Public Class AceTests

    Private Const Start As String = "C500 <3>40N76XC01" & vbLf
    Private Const Finish As String = "C500 <5>40N76XC01" & vbLf
    ''' <summary>
    ''' This is a read as the expected output spells it: Start, then the &lt;1&gt; line holding xx,
    ''' with no Finish line after it.
    ''' </summary>
    Private Const Read As String = Start & "C500 <1>xx<24>" & vbLf

    ''' <summary>ACE, a category of the menu, then what the catalogue is to do.</summary>
    Private Function Catalogue(ByVal idioma As String, ByVal category As String, ByVal act As Action(Of Form)) As String
        ' The menu and the catalogue read idioma.txt from the folder, so it is written before ACE
        ' runs. The menu's step clicks the category, and then the catalogue's step runs.
        WriteFile("idioma.txt", idioma)
        Return Run("ACE" & vbLf,
                   New DialogStep("AccessoriesForm", Sub(menu) Click(menu, category)),
                   New DialogStep("acessorios", act))
    End Function

    <Fact>
    Public Sub ChairsReachTheirCatalogueThroughTheKeyAndInserirSendsTheChosenIndex()
        Dim first As Object = Nothing, selected As Integer = -1
        Dim shown As Drawing.Image = Nothing, chosen As Drawing.Image = Nothing
        Dim output = Catalogue("1", "Button7",
            Sub(catalogue)
                Dim list = Find(Of ListBox)(catalogue, "Listbox1")
                first = list.Items(0)
                selected = list.SelectedIndex
                shown = Find(Of PictureBox)(catalogue, "Image1").Image
                ' Moving from the first entry to the fourth must swap the picture. Inserir then
                ' sends the index plus one, two digits wide: 3 gives 04.
                list.SelectedIndex = 3
                chosen = Find(Of PictureBox)(catalogue, "Image1").Image
                Click(catalogue, "CommandButton1")
            End Sub)

        Assert.Equal("Cadeira 1", first)
        Assert.Equal(0, selected)
        Assert.NotNull(shown)
        Assert.NotSame(shown, chosen)
        ' Clicking Button7 sends the code ap. The catalogue then reads the key, Inserir sends 04,
        ' and c:ACE2 runs once the dialogs close. The last prompt meets the end of input.
        Assert.Equal("Command: " & Start & "C500 <2>ap<24>" & vbLf & Finish & Read &
                     Start & "C500 <2>04<24>" & vbLf & Finish & "acedInvoke c:ACE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    <Fact>
    Public Sub SairOnTheCatalogueSendsEs()
        Dim output = Catalogue("1", "Button7", Sub(catalogue) Click(catalogue, "CommandButton2"))

        Assert.Contains(Start & "C500 <2>es<24>" & vbLf & Finish & "acedInvoke c:ACE2", output)
    End Sub

    <Fact>
    Public Sub SairOnTheMenuClosesItWithNothingSent()
        WriteFile("idioma.txt", "1")

        Dim output = Run("ACE" & vbLf, New DialogStep("AccessoriesForm", Sub(menu) Click(menu, "Button16")))

        ' With no catalogue opened, ACE still ends by invoking c:ACE2, and no key frame is
        ' printed.
        Assert.Equal("Command: acedInvoke c:ACE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    ''' <summary>
    ''' Only an exact first line of 1 gives Portuguese. Both 2 and a 1 behind a space give the
    ''' Spanish code ac and Spanish entries.
    ''' </summary>
    <Theory>
    <InlineData("1", "ap", "Cadeira 1")>
    <InlineData("2", "ac", "Silla 01")>
    <InlineData(" 1", "ac", "Silla 01")>
    Public Sub OnlyAFirstLineOf1PicksThePortugueseCodes(ByVal idioma As String, ByVal code As String, ByVal firstEntry As String)
        Dim first As Object = Nothing
        Dim output = Catalogue(idioma, "Button7",
            Sub(catalogue)
                first = Find(Of ListBox)(catalogue, "Listbox1").Items(0)
                Click(catalogue, "CommandButton2")
            End Sub)

        Assert.StartsWith("Command: " & Start & "C500 <2>" & code & "<24>", output)
        Assert.Equal(firstEntry, first)
    End Sub

    ''' <summary>
    ''' Each label is checked at an index and must occur only once, so Button8's list holds at least
    ''' 39 entries and Button9's at least 40.
    ''' </summary>
    <Theory>
    <InlineData("1", "Button15", "7c", 0, "Dec 01")>
    <InlineData("2", "Button14", "pe", 0, "pe01")>
    <InlineData("2", "Button8", "oc", 38, "porta revista 1")>
    <InlineData("2", "Button9", "uc", 39, "bebedero 1")>
    Public Sub EachCategoryOpensItsOwnCatalogueUnderItsOwnLabels(ByVal idioma As String, ByVal category As String, ByVal code As String, ByVal index As Integer, ByVal label As String)
        Dim entries As Object() = Nothing
        Dim output = Catalogue(idioma, category,
            Sub(catalogue)
                entries = Find(Of ListBox)(catalogue, "Listbox1").Items.Cast(Of Object).ToArray()
                Click(catalogue, "CommandButton2")
            End Sub)

        Assert.StartsWith("Command: " & Start & "C500 <2>" & code & "<24>", output)
        Assert.Single(entries, label)
        Assert.Equal(label, entries(index))
    End Sub

    <Fact>
    Public Sub ACatalogueOpenedWithNoCategoryOnTheKeyShowsAnEmptyList()
        ' The first run ends on Sair, so es is the last value sent before abre opens the catalogue
        ' by itself.
        Catalogue("1", "Button7", Sub(catalogue) Click(catalogue, "CommandButton2"))
        Dim entries = -1

        ' Calling abre through Watch skips the command line, so there is no prompt and no c:ACE2:
        ' only the read and Sair's frame.
        Dim output = Watch(AddressOf acessorios.AceCommands.abre,
            New DialogStep("acessorios",
                Sub(catalogue)
                    entries = Find(Of ListBox)(catalogue, "Listbox1").Items.Count
                    Click(catalogue, "CommandButton2")
                End Sub))

        Assert.Equal(0, entries)
        Assert.Equal(Read & Start & "C500 <2>es<24>" & vbLf & Finish, output)
    End Sub

    ''' <summary>
    ''' -1 means no choice and comes out as xx; 11 comes out as 12.
    ''' </summary>
    <Theory>
    <InlineData(-1, "xx")>
    <InlineData(11, "12")>
    Public Sub InserirSendsTheIndexAsTwoCharacters(ByVal index As Integer, ByVal sent As String)
        Dim output = Catalogue("1", "Button7",
            Sub(catalogue)
                Try
                    Find(Of ListBox)(catalogue, "Listbox1").SelectedIndex = index
                Catch ex As IndexOutOfRangeException
                    ' Clearing the choice leaves no picture to show, as the catalogue's comments say.
                End Try
                Click(catalogue, "CommandButton1")
            End Sub)

        Assert.Contains(Start & "C500 <2>" & sent & "<24>" & vbLf & Finish & "acedInvoke c:ACE2", output)
    End Sub

End Class
