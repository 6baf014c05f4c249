' Builds a form with a list, a picture and two buttons that exchange fixed-format messages with
' the external C500 routine. On load it sends two messages and reads two characters back from the
' buffer C500 fills. It uses that code to pick a setup routine, then shows the picture named by
' caminho(0) and preselects the list entry held in ace_inicial. Both buttons send the same
' three-call sequence: the message beginning with Chr(3), then a two-character value framed by
' Chr(2) and Chr(24), then the message beginning with Chr(5). Inserir sends the selected position
' and Sair sends "es". _payload is reused as the in/out buffer for every call, so each message
' must be rebuilt before it is sent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acessorios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds 100 elements, indexes 0 to 99; the code shown reads only element 0, as a path relative
    ''' to the application folder.
    ''' </summary>
    Dim caminho(99) As Object
    Dim _lastResult As Short
    ''' <summary>
    ''' ace_inicial is the text applied to Listbox1 at the end of Load to choose the starting
    ''' selection.
    ''' </summary>
    Dim _payload, ace_inicial As String


    ''' <summary>
    ''' The Ansi declaration passes the string as 8-bit characters. A ByVal string in a Declare is
    ''' handed over as a buffer that the DLL may write into and that is copied back into the
    ''' variable, which the Load handler relies on.
    ''' </summary>
    Private Declare Ansi Function C500 Lib "c50032.DLL" (ByVal Entra As String) As Short


    ''' <summary>
    ''' Only creates the controls; the C500 exchange and picture loading wait for the Load event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' Disposing the picture here releases the file that Image.FromFile kept open in Load.
            If disposing AndAlso Image1.Image IsNot Nothing Then
                Image1.Image.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CommandButton2 = New System.Windows.Forms.Button
        Me.CommandButton1 = New System.Windows.Forms.Button
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Listbox1 = New System.Windows.Forms.ListBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandButton2
        '
        Me.CommandButton2.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton2.Location = New System.Drawing.Point(284, 292)
        Me.CommandButton2.Name = "CommandButton2"
        Me.CommandButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton2.Size = New System.Drawing.Size(137, 41)
        Me.CommandButton2.TabIndex = 7
        Me.CommandButton2.Text = "&Sair"
        Me.CommandButton2.UseVisualStyleBackColor = False
        '
        'CommandButton1
        '
        Me.CommandButton1.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton1.Location = New System.Drawing.Point(140, 292)
        Me.CommandButton1.Name = "CommandButton1"
        Me.CommandButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton1.Size = New System.Drawing.Size(137, 41)
        Me.CommandButton1.TabIndex = 6
        Me.CommandButton1.Text = "&Inserir"
        Me.CommandButton1.UseVisualStyleBackColor = False
        '
        'Image1
        '
        Me.Image1.BackColor = System.Drawing.SystemColors.Control
        Me.Image1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Image1.Location = New System.Drawing.Point(140, 12)
        Me.Image1.Name = "Image1"
        Me.Image1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Image1.Size = New System.Drawing.Size(281, 273)
        Me.Image1.TabIndex = 4
        Me.Image1.TabStop = False
        '
        'Listbox1
        '
        Me.Listbox1.BackColor = System.Drawing.SystemColors.Window
        Me.Listbox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Listbox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Listbox1.Location = New System.Drawing.Point(12, 12)
        Me.Listbox1.Name = "Listbox1"
        Me.Listbox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Listbox1.Size = New System.Drawing.Size(113, 316)
        Me.Listbox1.TabIndex = 5
        '
        'acessorios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(430, 343)
        Me.Controls.Add(Me.CommandButton2)
        Me.Controls.Add(Me.CommandButton1)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Listbox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "acessorios"
        Me.Text = "acessorios"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CommandButton2 As System.Windows.Forms.Button
    Public WithEvents CommandButton1 As System.Windows.Forms.Button
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Listbox1 As System.Windows.Forms.ListBox


    Private Sub acessorios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _payload = Chr(3) & "40" & "N76XC01"
        _lastResult = C500(_payload)
        ' The four-character buffer leaves positions 2 and 3 for the two characters that Mid reads
        ' back below.
        _payload = Chr(1) & "xx" & Chr(24)
        _lastResult = C500(_payload)
        ' C500 can write into the string it is given, so this reads characters 2 and 3 of
        ' the returned buffer, skipping the leading control character. If the call leaves the
        ' buffer unchanged, the result is "xx", no branch below matches, and caminho and
        ' ace_inicial keep whatever they held before.
        _payload = Mid(_payload, 2, 2)
        ' Each test is a separate If rather than ElseIf, so every comparison runs; because
        ' _payload holds a single code, at most one routine is called.
        If _payload = "ap" Then
            aceap()
        End If
        If _payload = "ac" Then
            aceac()
        End If
        If _payload = "bp" Then
            acebp()
        End If
        If _payload = "bc" Then
            acebc()
        End If
        If _payload = "cp" Then
            acecp()
        End If
        If _payload = "cc" Then
            acecc()
        End If
        If _payload = "dp" Then
            acedp()
        End If
        If _payload = "dc" Then
            acedc()
        End If
        If _payload = "ep" Then
            aceep()
        End If
        If _payload = "ec" Then
            aceec()
        End If
        If _payload = "ip" Then
            aceip()
        End If
        If _payload = "ic" Then
            aceic()
        End If
        If _payload = "lp" Then
            acelp()
        End If
        If _payload = "lc" Then
            acelc()
        End If
        If _payload = "op" Then
            aceop()
        End If
        If _payload = "oc" Then
            aceoc()
        End If
        If _payload = "r1" Then
            acer1()
        End If
        If _payload = "r2" Then
            acer2()
        End If
        If _payload = "sp" Then
            acesp()
        End If
        If _payload = "sc" Then
            acesc()
        End If
        If _payload = "tp" Then
            acetp()
        End If
        If _payload = "tc" Then
            acetc()
        End If
        If _payload = "up" Then
            aceup()
        End If
        If _payload = "uc" Then
            aceuc()
        End If
        If _payload = "pe" Then
            acepe()
        End If
        If _payload = "7c" Then
            LoadDecEntries()
        End If
        Dim appPath As String = My.Application.Info.DirectoryPath
        ' caminho(0) is appended to the application directory with no separator added.
        ' Image.FromFile keeps the file open for as long as the image is in use.
        ' A code that matches no branch leaves caminho(0) empty, and no picture is shown.
        If caminho(0) IsNot Nothing Then
            ' FromFile raises an exception when the file is missing or unreadable, and this
            ' handler has no Try block around it.
            Image1.Image = System.Drawing.Image.FromFile(appPath & caminho(0))
        End If
        ' Setting ListBox.Text selects the item whose text matches, which sets the SelectedIndex
        ' that Inserir sends later.
        Listbox1.Text = ace_inicial
    End Sub

    Private Sub CommandButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton1.Click
        ' j has no declared type; it starts as a number and is replaced by a string, which needs
        ' late binding.
        Dim j
        j = Listbox1.SelectedIndex
        j = j + 1
        ' SelectedIndex is -1 when nothing is selected, so j becomes 0 and "xx" is sent; picking
        ' the third item gives index 2, j = 3, and the value "03".
        If j = 0 Then
            j = "xx"
        Else
            ' Once j becomes a string such as "01", the later tests convert it back to a number
            ' (1), so no other branch matches it. A position above 99 stays a number, and Mid
            ' below keeps its first two digits, so 100 is sent as "10".
            If j = 1 Then j = "01"
            If j = 2 Then j = "02"
            If j = 3 Then j = "03"
            If j = 4 Then j = "04"
            If j = 5 Then j = "05"
            If j = 6 Then j = "06"
            If j = 7 Then j = "07"
            If j = 8 Then j = "08"
            If j = 9 Then j = "09"
            If j = 10 Then j = "10"
            If j = 11 Then j = "11"
            If j = 12 Then j = "12"
            If j = 13 Then j = "13"
            If j = 14 Then j = "14"
            If j = 15 Then j = "15"
            If j = 16 Then j = "16"
            If j = 17 Then j = "17"
            If j = 18 Then j = "18"
            If j = 19 Then j = "19"
            If j = 20 Then j = "20"
            If j = 21 Then j = "21"
            If j = 22 Then j = "22"
            If j = 23 Then j = "23"
            If j = 24 Then j = "24"
            If j = 25 Then j = "25"
            If j = 26 Then j = "26"
            If j = 27 Then j = "27"
            If j = 28 Then j = "28"
            If j = 29 Then j = "29"
            If j = 30 Then j = "30"
            If j = 31 Then j = "31"
            If j = 32 Then j = "32"
            If j = 33 Then j = "33"
            If j = 34 Then j = "34"
            If j = 35 Then j = "35"
            If j = 36 Then j = "36"
            If j = 37 Then j = "37"
            If j = 38 Then j = "38"
            If j = 39 Then j = "39"
            If j = 40 Then j = "40"
            If j = 41 Then j = "41"
            If j = 42 Then j = "42"
            If j = 43 Then j = "43"
            If j = 44 Then j = "44"
            If j = 45 Then j = "45"
            If j = 46 Then j = "46"
            If j = 47 Then j = "47"
            If j = 48 Then j = "48"
            If j = 49 Then j = "49"
            If j = 50 Then j = "50"
            If j = 51 Then j = "51"
            If j = 52 Then j = "52"
            If j = 53 Then j = "53"
            If j = 54 Then j = "54"
            If j = 55 Then j = "55"
            If j = 56 Then j = "56"
            If j = 57 Then j = "57"
            If j = 58 Then j = "58"
            If j = 59 Then j = "59"
            If j = 60 Then j = "60"
            If j = 61 Then j = "61"
            If j = 62 Then j = "62"
            If j = 63 Then j = "63"
            If j = 64 Then j = "64"
            If j = 65 Then j = "65"
            If j = 66 Then j = "66"
            If j = 67 Then j = "67"
            If j = 68 Then j = "68"
            If j = 69 Then j = "69"
            If j = 70 Then j = "70"
            If j = 71 Then j = "71"
            If j = 72 Then j = "72"
            If j = 73 Then j = "73"
            If j = 74 Then j = "74"
            If j = 75 Then j = "75"
            If j = 76 Then j = "76"
            If j = 77 Then j = "77"
            If j = 78 Then j = "78"
            If j = 79 Then j = "79"
            If j = 80 Then j = "80"
            If j = 81 Then j = "81"
            If j = 82 Then j = "82"
            If j = 83 Then j = "83"
            If j = 84 Then j = "84"
            If j = 85 Then j = "85"
            If j = 86 Then j = "86"
            If j = 87 Then j = "87"
            If j = 88 Then j = "88"
            If j = 89 Then j = "89"
            If j = 90 Then j = "90"
            If j = 91 Then j = "91"
            If j = 92 Then j = "92"
            If j = 93 Then j = "93"
            If j = 94 Then j = "94"
            If j = 95 Then j = "95"
            If j = 96 Then j = "96"
            If j = 97 Then j = "97"
            If j = 98 Then j = "98"
            If j = 99 Then j = "99"
        End If

        ' Opens with the same message Load sends first; the two-character value travels in the
        ' middle call and the Chr(5) message ends the sequence.
        _payload = Chr(3) & "40" & "N76XC01"
        _lastResult = C500(_payload)
        _payload = Chr(2) & Mid(j, 1, 2) & Chr(24)
        _lastResult = C500(_payload)
        _payload = Chr(5) & "40" & "N76XC01"
        _lastResult = C500(_payload)
        ' Hide takes the window off screen before Close releases the form and triggers Dispose.
        Me.Hide()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Sends the same sequence as Inserir with the fixed value "es" instead of a position. Because
    ''' the button's DialogResult is Cancel, a caller using ShowDialog gets Cancel.
    ''' </summary>
    Private Sub CommandButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton2.Click
        _payload = Chr(3) & "40" & "N76XC01"
        _lastResult = C500(_payload)
        _payload = Chr(2) & Mid("es", 1, 2) & Chr(24)
        _lastResult = C500(_payload)
        _payload = Chr(5) & "40" & "N76XC01"
        _lastResult = C500(_payload)
        Me.Close()
    End Sub
End Class
