Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The tests type TEX or MATE and follow its dialogs. mate lists the project's materials, novomate
''' and piso pick a kind, and criamate shows the new material and can replace its texture.
''' </summary>
Public Class TexTests

    Private ReadOnly madeira As String = Jpeg("madeira.jpg")
    Private ReadOnly vidro As String = Jpeg("vidro.jpg")

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts from these files:
    ''' Portuguese, two materials, and passo.txt holding one texture path per material, in the same
    ''' order.
    ''' </summary>
    Public Sub New()
        WriteFile("idioma.txt", "1")
        WriteFile("materiaisprojeto.txt", "Madeira clara", "Vidro azul")
        WriteFile("passo.txt", madeira, vidro)
    End Sub

    ''' <summary>
    ''' Writes a real 4 by 4 JPEG into the folder and returns its full path, the form in which
    ''' passo.txt holds textures.
    ''' </summary>
    Private Shared Function Jpeg(ByVal name As String) As String
        Dim file = Path.Combine(Folder, name)
        Using picture As New Bitmap(4, 4)
            picture.Save(file, Imaging.ImageFormat.Jpeg)
        End Using
        Return file
    End Function

    ''' <summary>The new-material entry of mate, filled with a material and sent.</summary>
    Private Shared Function NewEntry(ByVal material As String) As DialogStep
        ' Button1 on mate takes the typed name on to novomate, which is the next step in every
        ' test that uses this.
        Return New DialogStep("mate",
            Sub(mate)
                Find(Of TextBox)(mate, "TextBox1").Text = material
                Click(mate, "Button1")
            End Sub)
    End Function

    ''' <summary>The file dialog of criamate's search, with that file picked.</summary>
    Private Shared Function Picked(ByVal file As String) As DialogStep
        ' The file dialog is found by its form's type name. Its first editable combo box takes the
        ' path, and the button labelled Open confirms it.
        Return New DialogStep("DialogForm",
            Sub(picker)
                picker.Controls.OfType(Of ComboBox).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                picker.Controls.OfType(Of Button).First(Function(button) button.Text = "Open").PerformClick()
            End Sub)
    End Function

    <Fact>
    Public Sub TexRunsMate11ThenShowsTheMaterialsThenRunsMate2()
        Dim before As String = Nothing, materials As String() = Nothing, texture As String = Nothing
        Dim output = Run("TEX" & vbLf, New DialogStep("mate",
            Sub(mate)
                ' This is read while mate is still open: MATE11 has already run, and MATE2 runs
                ' only after the dialog closes.
                before = Printed()
                Dim list = Find(Of ListBox)(mate, "ListBox1")
                materials = list.Items.Cast(Of String).ToArray()
                ' Choosing the second material shows the second line of passo.txt, so texture
                ' lines match material lines by position.
                list.SelectedIndex = 1
                texture = Find(Of TextBox)(mate, "TextBox2").Text
                mate.Close()
            End Sub))

        Assert.Equal("Command: acedInvoke c:MATE11" & vbLf, before)
        Assert.Equal({"Madeira clara", "Vidro azul"}, materials)
        Assert.Equal(vidro, texture)
        Assert.Equal("Command: acedInvoke c:MATE11" & vbLf & "acedInvoke c:MATE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    <Fact>
    Public Sub MateRunsTexOnceItEnds()
        ' Queued commands run without a prompt, so MATE prints just what typing TEX does.
        Dim output = Run("MATE" & vbLf, New DialogStep("mate", Sub(mate) mate.Close()))

        Assert.Equal("Command: acedInvoke c:MATE11" & vbLf & "acedInvoke c:MATE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    <Theory>
    <InlineData("btn_plastico", "", "c:novoplastico")>
    <InlineData("btn_metal", "", "c:novometal")>
    <InlineData("btn_cor", "", "c:novacor")>
    <InlineData("btn_granito", "", "c:novogranito")>
    <InlineData("btn_madeira", "", "c:novamadeira")>
    <InlineData("btn_azulejo", "", "c:novoazulejo")>
    <InlineData("btn_parede", "", "c:novaparede")>
    <InlineData("btn_tecido", "", "c:novotecido")>
    <InlineData("btn_vidro", "", "c:novovidro")>
    <InlineData("btn_piso", "btn_pisoCeramico", "c:novopisoceramico")>
    <InlineData("btn_piso", "btn_pisoMadeira", "c:novopisomadeirado")>
    Public Sub EachKindRunsItsLispThenCriamateShowsTheNewMaterial(ByVal kind As String, ByVal floor As String, ByVal lisp As String)
        Dim shown As String = Nothing
        ' Steps are taken in order, one per dialog, and Run fails if any step's dialog is never
        ' shown, so each kind must lead on to criamate.
        Dim steps As New List(Of DialogStep) From {NewEntry("Vidro azul"), New DialogStep("novomate", Sub(novomate) Click(novomate, kind))}
        ' The floor kinds go through piso, whose two buttons choose between the two floor lisp
        ' functions.
        If floor <> "" Then steps.Add(New DialogStep("piso", Sub(piso) Click(piso, floor)))
        steps.Add(New DialogStep("criamate",
            Sub(criamate)
                shown = Find(Of TextBox)(criamate, "TextBox1").Text
                criamate.Close()
            End Sub))

        Dim output = Run("TEX" & vbLf, steps.ToArray())

        Assert.Equal("Vidro azul", File.ReadAllLines(Path.Combine(Folder, "materialnovo.txt"))(0))
        Assert.Equal("Vidro azul", shown)
        ' The chosen kind's lisp call comes between two MATE11 calls, and MATE2 comes once, at the
        ' end.
        Assert.Equal("Command: acedInvoke c:MATE11" & vbLf & "acedInvoke " & lisp & vbLf & "acedInvoke c:MATE11" & vbLf &
                     "acedInvoke c:MATE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    <Fact>
    Public Sub CancelOnNovomateOrPisoOpensNothingMore()
        ' The steps serve both TEX commands in turn. The first cancels on novomate, and the second
        ' goes into piso and cancels there. Neither calls any lisp.
        Dim output = Run("TEX" & vbLf & "TEX" & vbLf,
                         NewEntry("Vidro azul"), New DialogStep("novomate", Sub(novomate) Click(novomate, "btn_cancelar")),
                         NewEntry("Vidro azul"), New DialogStep("novomate", Sub(novomate) Click(novomate, "btn_piso")),
                         New DialogStep("piso", Sub(piso) Click(piso, "btn_cancelar")))

        Assert.Equal("Command: acedInvoke c:MATE11" & vbLf & "acedInvoke c:MATE2" & vbLf &
                     "Command: acedInvoke c:MATE11" & vbLf & "acedInvoke c:MATE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    <Fact>
    Public Sub CriamateRewritesOnlyItsMaterialsTextureLineAndQueuesTex()
        Dim tijolo = Jpeg("tijolo.jpg")
        Dim before As String = Nothing, after As String = Nothing, preview As Image = Nothing
        Dim output = Run("TEX" & vbLf,
            NewEntry("Vidro azul"),
            New DialogStep("novomate", Sub(novomate) Click(novomate, "btn_vidro")),
            New DialogStep("criamate",
                Sub(criamate)
                    before = Find(Of TextBox)(criamate, "TextBox2").Text
                    ' Button1 opens the file dialog. The next criamate step waits until criamate
                    ' is visible again after that dialog closes.
                    Click(criamate, "Button1")
                End Sub),
            Picked(tijolo),
            New DialogStep("criamate",
                Sub(criamate)
                    after = Find(Of TextBox)(criamate, "TextBox2").Text
                    preview = Find(Of PictureBox)(criamate, "PictureBox1").Image
                    ' Button2 saves and then shows a message box. The mate step after it belongs
                    ' to the TEX that criamate queues.
                    Click(criamate, "Button2")
                End Sub),
            New DialogStep("MessageBoxForm", Sub(message) message.Close()),
            New DialogStep("mate", Sub(mate) mate.Close()))

        Assert.Equal(vidro, before)
        Assert.Equal(tijolo, after)
        Assert.Equal(New Size(4, 4), preview.Size)
        ' Only the second line, the texture of Vidro azul, changes. Held then checks that no open
        ' file of this process still points at passo.txt.
        Assert.Equal({madeira, tijolo}, File.ReadAllLines(Path.Combine(Folder, "passo.txt")))
        Assert.Equal(0, Held("passo.txt"))
        ' The last MATE11 and MATE2, with no prompt before them, come from the queued TEX.
        Assert.Equal("Command: acedInvoke c:MATE11" & vbLf & "acedInvoke c:novovidro" & vbLf & "acedInvoke c:MATE11" & vbLf &
                     "acedInvoke c:MATE2" & vbLf & "acedInvoke c:MATE2" & vbLf &
                     "acedInvoke c:MATE11" & vbLf & "acedInvoke c:MATE2" & vbLf & "Command: " & vbLf, output)
    End Sub

    <Fact>
    Public Sub CriamateShowsNoTextureForAMaterialMissingFromTheProjectAndKeepsPasso()
        Dim texture As String = Nothing, preview As Image = Nothing
        ' Run's result is not checked here, but Run still throws if a step's dialog never shows.
        Run("TEX" & vbLf,
            NewEntry("Pedra"),
            New DialogStep("novomate", Sub(novomate) Click(novomate, "btn_plastico")),
            New DialogStep("criamate",
                Sub(criamate)
                    texture = Find(Of TextBox)(criamate, "TextBox2").Text
                    preview = Find(Of PictureBox)(criamate, "PictureBox1").Image
                    Click(criamate, "Button1")
                End Sub),
            Picked(Jpeg("tijolo.jpg")),
            New DialogStep("criamate", Sub(criamate) criamate.Close()))

        ' Pedra is not in materiaisprojeto.txt, so criamate finds no texture line and no picture.
        ' Closing without Button2 leaves passo.txt as the constructor wrote it.
        Assert.Equal("", texture)
        Assert.Null(preview)
        Assert.Equal({madeira, vidro}, File.ReadAllLines(Path.Combine(Folder, "passo.txt")))
    End Sub

    <Fact>
    Public Sub CriaTexWrappersRunTheirLispFunctions()
        ' Watch calls the two wrappers without the command line, so only their acedInvoke lines
        ' are printed.
        Dim output = Watch(Sub()
                               tex2.materiais.CriaTex1()
                               tex2.materiais.CriaTex2()
                           End Sub)

        Assert.Equal("acedInvoke c:Criatex1" & vbLf & "acedInvoke c:Criatex2" & vbLf, output)
    End Sub

    <Theory>
    <InlineData("2|1", "Materiais do projeto:", "Selecione uma textura para ser aplicada ao novo material:")>
    <InlineData("1|2", "Materiales del proyecto:", "Seleccione una textura que se aplicará a nuevo material:")>
    Public Sub TheLastLineOfIdiomaChoosesTheLanguage(ByVal idioma As String, ByVal mateLabel As String, ByVal criamateLabel As String)
        ' Each value becomes a two-line idioma.txt. The last line picks the labels here, while
        ' ACE's catalogue goes by the first line, so 2|1 gives Portuguese.
        WriteFile("idioma.txt", idioma.Split("|"c))
        Dim labels As New List(Of String)
        Run("TEX" & vbLf,
            New DialogStep("mate",
                Sub(mate)
                    labels.Add(Find(Of Label)(mate, "Label1").Text)
                    ' Madeira clara is the first project material, so the entry goes on to
                    ' novomate and criamate, whose label is read next.
                    Find(Of TextBox)(mate, "TextBox1").Text = "Madeira clara"
                    Click(mate, "Button1")
                End Sub),
            New DialogStep("novomate", Sub(novomate) Click(novomate, "btn_madeira")),
            New DialogStep("criamate",
                Sub(criamate)
                    labels.Add(Find(Of Label)(criamate, "Label2").Text)
                    criamate.Close()
                End Sub))

        Assert.Equal({mateLabel, criamateLabel}, labels)
    End Sub

End Class
