Imports System.IO
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Geometry

Public Class criamate
    Dim pastadomus As String
    Dim idioma As String
    Dim localizacao As String
    Dim passo As String
    Dim novatext As String
    Private Sub criamate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path becomes the plug-in folder only while the DLL is named tex.dll. For example,
        ' "C:\plug\tex.dll" becomes "C:\plug\", with the trailing backslash kept for the file
        ' names appended below.
        pastadomus = Reflection.Assembly.GetExecutingAssembly.Location
        pastadomus = Replace(pastadomus, "tex.dll", "")
        Const ForReading As Integer = 1
        Dim fso = CreateObject("Scripting.FileSystemObject")
        'LÉ INDICAÇÃO SOBRE O IDIOMA ESCOLHIDO
        'UTILIZADOR ESCOLHEU ESPANHOL (e=2) OU PORTUGUÊS(e=1)
        Dim readstream = fso.OpenTextFile(pastadomus & "idioma.txt", ForReading)
        ' Only the last line of idioma.txt is kept. An empty file leaves idioma unset.
        Do Until readstream.AtEndOfStream = True
            idioma = readstream.ReadLine()
        Loop
        readstream.close()
        ' This is a string comparison, so any last line sorting after "1", such as "2", switches
        ' to the Spanish texts.
        If idioma > "1" Then
            Label2.Text = "Seleccione una textura que se aplicará a nuevo material:"
            Button2.Image = My.Resources.btFinal_cast
        End If

        carregainicio()

    End Sub
    Sub carregainicio()

        Const ForReading As Integer = 1
        ListBox1.Items.Clear()
        ListBox3.Items.Clear()

        'DETERMINA MATERIAL ESCOLHIDO
        'LE EM materialnovo.txt que foi adicionado pelo Form1 apenas quando utilizador escolheu "AdicionarNovo"
        'A view deste form é o ultimo material escolhido em Form1
        Dim fso2 = CreateObject("Scripting.FileSystemObject")
        Dim readstream2 = fso2.OpenTextFile(pastadomus & "materialnovo.txt", ForReading)
        TextBox1.Text = readstream2.ReadLine()
        readstream2.close()

        'POPULA LISTBOX1  COM VALORES DE MATERIAIS DO PROJETO
        Dim fso = CreateObject("Scripting.FileSystemObject")
        Dim readstream = fso.OpenTextFile(pastadomus & "materiaisprojeto.txt", ForReading)
        Do While Not (readstream.AtEndofStream = True)
            ListBox1.Items.Add(readstream.ReadLine)
        Loop
        ' A name missing from the list leaves SelectedIndex at -1, and no texture row is selected.
        ListBox1.SelectedItem = TextBox1.Text
        readstream.close()


        '"LINHA" DO ICO e INDEX DA LISTA SÃO COLOCADOS EM passo
        '" passo " IDENTIFICA LINHA A SER EDITADA EM textura.txt E ListBox3.SELECTEDINDEX em IMAGEM()


        'VERIFICA SELEÇÃO EM LISTBOX1
        'PASSA A SELEÇÃO PARA LISTBOX3
        'CARREGA CAMINHO DE IMAGEM EM LISTBOX3.SELECTEDITEM
        'COLOCA IMAGEM MATCHING NA PICTUREBOX1 E CAMINHO NA TEXTBOX2
        Dim fso3 = CreateObject("Scripting.FileSystemObject")
        Dim readstream3 = fso3.OpenTextFile(pastadomus & "passo.txt", ForReading)
        Do
            If readstream3.AtEndOfStream = True Then Exit Do
            ListBox3.Items.Add(readstream3.ReadLine)

        Loop
        readstream3.close()
        passo = ListBox1.SelectedIndex
        ' Line N of passo.txt holds the texture path for line N of materiaisprojeto.txt, so both
        ' files must keep the same order. A material missing from the list leaves no row selected,
        ' no path and no preview.
        ListBox3.SelectedIndex = ListBox1.SelectedIndex
        localizacao = ListBox3.SelectedItem
        TextBox2.Text = localizacao

        If localizacao <> "" Then
            Dim anterior As Image = PictureBox1.Image
            PictureBox1.Image = Bitmap.FromFile(localizacao)
            If anterior IsNot Nothing Then anterior.Dispose()
        End If

    End Sub
    Public Function FileExist(ByRef asPath As String) As Boolean
        'PERMITE VERIFICAR SE PATH INSERIDO LEVA A UM PATH EXIXTENTE
        'RETORNA TRUE SE PATH ENCONTRADO E 'VERDADEIRO'


        If asPath = "" Then
            FileExist = False

        ElseIf UCase$(Dir(asPath)) = UCase$(TrimPath(asPath)) Then

            FileExist = True

        Else
            FileExist = False
        End If

    End Function

    Public Function TrimPath(ByVal asPath As String) As String
        'RECEBE PATH COMO INPUT
        'RETORNA O NOME DO ARQUIVO SEM AS PASTAS


        Dim s As Short

        If Len(asPath) = 0 Then
            MsgBox("erro")

        End If


        ' This cuts up to each backslash in turn: "C:\a\b.jpg" becomes "a\b.jpg" and then "b.jpg".
        ' Forward slashes are not cut.
        Do
            s = InStr(asPath, "\")
            If s = 0 Then Exit Do
            asPath = Microsoft.VisualBasic.Right(asPath, Len(asPath) - s)
        Loop

        TrimPath = asPath
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        trocatextura()

    End Sub
    Sub trocatextura()

        OpenFileDialog1.Filter = "JPEG|*.Jpg"

        'LOCAL CASO EXISTA CAMINHO NA LISTBOX3 ABRE NESSE LOCAL
        If FileExist(localizacao) = False Then
            OpenFileDialog1.InitialDirectory = ListBox3.SelectedItem
        End If

        OpenFileDialog1.InitialDirectory = TextBox2.Text
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then 'Se entrada válida
            novatext = OpenFileDialog1.FileName
            TextBox2.Text = novatext
            Dim anterior As Image = PictureBox1.Image
            PictureBox1.Image = Bitmap.FromFile(novatext)
            If anterior IsNot Nothing Then anterior.Dispose()
            atualiza()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox("Novo material " & TextBox1.Text & " criado com sucesso!")
        Me.Close()
        materiais.chamamate2()
        carreganovo()

    End Sub
    Sub atualiza()
        Dim fileReaderS = CreateObject("Scripting.FileSystemObject")
        Dim readStream = fileReaderS.OpenTextFile((pastadomus & "passo.txt"), 1)


        Dim textolinha As String
        Dim numerolinha As Integer
        Dim antes As String = String.Empty
        Dim escrever As Object
        numerolinha = -1
        While readStream.AtEndofStream <> True
            textolinha = readStream.ReadLine
            numerolinha += 1
            ' Only the line at the selected zero-based position is replaced, so with no material
            ' selected none is. All other lines are copied in order.
            If numerolinha = ListBox1.SelectedIndex Then
                antes = antes & novatext & Environment.NewLine
            Else
                antes = antes & textolinha & Environment.NewLine
            End If
        End While
        readStream.close()
        Dim myFS = CreateObject("Scripting.FileSystemObject")
        ' The True argument overwrites passo.txt. antes already ends each line with a newline.
        escrever = myFS.CreateTextFile(pastadomus & "passo.txt", True)
        escrever.Write(antes)
        escrever.Close()
        ' The reload shows the path just saved.
        carregainicio()
    End Sub
    Sub carreganovo()
        Me.Close()
        ' "_.TEX " runs the global TEX command, and its trailing space acts as Enter. The command
        ' is queued and starts after the current one ends.
        Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument.SendStringToExecute("_.TEX ", True, False, False)

    End Sub

End Class
