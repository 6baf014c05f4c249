Public Class mate
    Dim pastadomus As String
    Dim idioma As String
    Dim texturas As New List(Of String)

    Private Sub mate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The plug-in folder, found as criamate finds it.
        pastadomus = Reflection.Assembly.GetExecutingAssembly.Location
        pastadomus = Replace(pastadomus, "tex.dll", "")
        Dim fso = CreateObject("Scripting.FileSystemObject")
        ' Only the last line of idioma.txt counts, as in criamate.
        Dim readstream = fso.OpenTextFile(pastadomus & "idioma.txt", 1)
        Do Until readstream.AtEndOfStream = True
            idioma = readstream.ReadLine()
        Loop
        readstream.Close()
        If idioma > "1" Then
            Label1.Text = "Materiales del proyecto:"
            Button1.Image = My.Resources.btMatel_novo_cast
        End If

        'MATERIAIS DO PROJETO, UM POR LINHA
        readstream = fso.OpenTextFile(pastadomus & "materiaisprojeto.txt", 1)
        Do Until readstream.AtEndOfStream = True
            ListBox1.Items.Add(readstream.ReadLine())
        Loop
        readstream.Close()

        'A LINHA N DE passo.txt É A TEXTURA DA LINHA N DE materiaisprojeto.txt
        readstream = fso.OpenTextFile(pastadomus & "passo.txt", 1)
        Do Until readstream.AtEndOfStream = True
            texturas.Add(readstream.ReadLine())
        Loop
        readstream.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        TextBox2.Text = texturas(ListBox1.SelectedIndex)
        Dim anterior As Image = PictureBox1.Image
        PictureBox1.Image = Bitmap.FromFile(TextBox2.Text)
        If anterior IsNot Nothing Then anterior.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'NOME DO NOVO MATERIAL, LIDO DEPOIS POR criamate
        Dim fso = CreateObject("Scripting.FileSystemObject")
        Dim escrever = fso.CreateTextFile(pastadomus & "materialnovo.txt", True)
        escrever.WriteLine(TextBox1.Text)
        escrever.Close()
        Me.Close()
        materiais.abrenovomate()
    End Sub

End Class
