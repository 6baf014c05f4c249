' Shows a grid of choices that each pick a two-character category code, send it to the external
' C500 routine and then hand control to AceCommands.abre. On load, the form reads the first line
' of idioma.txt from the folder holding the running assembly into idioma. Buttons 1 to 15 set
' _categoryCode, and most of them choose between two codes depending on whether idioma equals "1".
' Each then calls gravahard, which needs _categoryCode already set, closes the form and calls
' abre. Button16 only closes.
Imports System.Windows.Forms
Imports System.Windows.Forms.MessageBoxButtons
Imports System.Windows.Forms.DialogResult
Imports System.Windows.Forms.MessageBoxIcon
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Geometry
Public Class AccessoriesForm
    ''' <summary>
    ''' pastadomus ends up as the assembly's folder with its trailing separator, so file names are
    ''' appended to it directly; idioma keeps the raw first line of idioma.txt.
    ''' </summary>
    Dim pastadomus, idioma As String
    ''' <summary>
    ''' These fields are shared between the click handlers and gravahard: a handler writes
    ''' _categoryCode, then gravahard reads it and overwrites _payload and _lastResult on each of
    ''' its three calls.
    ''' </summary>
    Dim _lastResult As Short, _payload, _categoryCode As String
    ''' <summary>
    ''' A Declare with no Ansi or Unicode modifier passes the ByVal String as an ANSI string.
    ''' </summary>
    Private Declare Function C500 Lib "c50032.DLL" (ByVal Entra As String) As Short
    Private Sub aces_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'carrega caminho
        pastadomus = System.Reflection.Assembly.GetExecutingAssembly().Location
        ' For example, "D:\tools\acessorios.dll" becomes "D:\tools\", so the next step opens
        ' "D:\tools\idioma.txt".
        pastadomus = Replace(pastadomus, "acessorios.dll", "")
        ' In FileSystemObject's OpenTextFile, IOMode 1 opens the file for reading only.
        Const ForReading As Integer = 1
        Dim fso, readstream
        ' fso and readstream are untyped, so every call on them is late-bound through COM at run
        ' time.
        fso = CreateObject("Scripting.FileSystemObject")
        readstream = fso.OpenTextFile(pastadomus + "idioma.txt", ForReading)
        ' Only the first line matters; the handlers compare it with "1" as an exact string.
        idioma = readstream.ReadLine()
        readstream.close()
    End Sub
    ''' <summary>
    ''' Sends three commands to C500 in fixed order, with the category command between the other
    ''' two; the return values go into _lastResult and are not read.
    ''' </summary>
    Private Sub gravahard()
        ' coloca nomeamento na hard
        _payload = Chr(3) + "40N" + "7" + Chr(54) + "XC01"
        ' The first call uses the fixed prefix Chr(3), before the category call.
        _lastResult = C500(_payload)
        ' Mid$ keeps at most the first two characters of _categoryCode, e.g. "ip" gives Chr(2) +
        ' "ip" + Chr(24), four characters.
        _payload = Chr(2) + Mid$(_categoryCode, 1, 2) + Chr(24)
        _lastResult = C500(_payload)
        ' This payload matches the first except that it starts with Chr(5) instead of Chr(3).
        _payload = Chr(5) + "40N" + "7" + Chr(54) + "XC01"
        _lastResult = C500(_payload)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any value other than exactly "1" selects "ic", including "1" with trailing spaces.
        If idioma = "1" Then
            _categoryCode = "ip"
        Else
            _categoryCode = "ic"
        End If
        ' The category must be sent before the form closes and abre runs, because abre is reached
        ' only after gravahard returns.
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If idioma = "1" Then
            _categoryCode = "cp"
        Else
            _categoryCode = "cc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If idioma = "1" Then
            _categoryCode = "dp"
        Else
            _categoryCode = "dc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If idioma = "1" Then
            _categoryCode = "bp"
        Else
            _categoryCode = "bc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button5 and Button6 have no language branch, so idioma has no effect on them.
        _categoryCode = "r1"
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        _categoryCode = "r2"
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If idioma = "1" Then
            _categoryCode = "ap"
        Else
            _categoryCode = "ac"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If idioma = "1" Then
            _categoryCode = "op"
        Else
            _categoryCode = "oc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If idioma = "1" Then
            _categoryCode = "up"
        Else
            _categoryCode = "uc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If idioma = "1" Then
            _categoryCode = "lp"
        Else
            _categoryCode = "lc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If idioma = "1" Then
            _categoryCode = "tp"
        Else
            _categoryCode = "tc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If idioma = "1" Then
            _categoryCode = "sp"
        Else
            _categoryCode = "sc"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If idioma = "1" Then
            _categoryCode = "ep"
        Else
            _categoryCode = "ec"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Both branches assign "pe", so this button sends the same code whatever idioma holds.
        If idioma = "1" Then
            _categoryCode = "pe"
        Else
            _categoryCode = "pe"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' As with Button14, both branches give "7c".
        If idioma = "1" Then
            _categoryCode = "7c"
        Else
            _categoryCode = "7c"
        End If
        Call gravahard()
        Me.Close()
        AceCommands.abre()
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Unlike the other buttons, this one sends nothing through C500 and does not call
        ' AceCommands.abre.
        Me.Close()
    End Sub
End Class
