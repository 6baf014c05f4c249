' Registers the AutoCAD command grava, which hashes the c50032.dll beside this assembly with
' SHA-256 and passes hex-digit pairs of that hash to the native C500 routine. The calls run in a
' fixed order: an opening string led by character 3, four strings led by character 2 with two
' digits and a suffix from ( to +, then a closing string led by character 5.
Imports System.IO
Imports System.Runtime.InteropServices


Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices




Public Class ChecksumVerifier

    Private Declare Ansi Function C500 Lib "c50032.DLL" Alias "C500" (ByVal Entra As String) As Int16


    <DllImport("acad.exe", EntryPoint:="acedInvoke", CallingConvention:=CallingConvention.Cdecl)> _
    Private Shared Function acedInvoke(ByVal args As IntPtr, ByRef result As IntPtr) As Integer
    End Function


    <CommandMethod("grava")> _
    Public Shared Sub gerastr()


        Dim str As String
        Dim tela(99)
        Dim serial As String
        Dim i As Short


        Dim dr As String
        Dim platfile As String
        dr = System.Reflection.Assembly.GetExecutingAssembly().Location
        ' Leaves dr as the folder with its trailing separator, which works only while the assembly
        ' file is named grava.dll.
        dr = dr.Replace("grava.dll", "")

        platfile = dr & "c50032.dll"
        serial = GetChecksum(platfile)

        Dim chek1 As String
        ' Pairs come from hash indices 0-1, 3-4, 5-6 and 7-8; a hash starting A1B2C3D4E5 gives A1,
        ' 2C, 3D and 4E.
        chek1 = serial.Substring(0, 1) + serial.Substring(1, 1)

        Dim chek2 As String
        chek2 = serial.Substring(3, 1) + serial.Substring(4, 1)

        Dim chek3 As String
        chek3 = serial.Substring(5, 1) + serial.Substring(6, 1)

        Dim chek4 As String
        chek4 = serial.Substring(7, 1) + serial.Substring(8, 1)


        str = ChrW(3) + "40" + "N76XC" + "0" + "1" 'inicio
        i = C500(str)

        str = ChrW(2) + Mid(chek1, 1, 2) + "("
        i = C500(str)
        str = ChrW(2) + Mid(chek2, 1, 2) + ")"
        i = C500(str)
        str = ChrW(2) + Mid(chek3, 1, 2) + "*"
        i = C500(str)
        str = ChrW(2) + Mid(chek4, 1, 2) + "+"
        i = C500(str)

        str = ChrW(5) + "40" + "N76XC" + "0" + "1" ' fim
        i = C500(str)

    End Sub


    Private Shared Function GetChecksum(file__1 As String)
        Using stream As FileStream = File.OpenRead(file__1)
            Dim sha As New System.Security.Cryptography.SHA256Managed()
            Dim checksum As Byte() = sha.ComputeHash(stream)
            ' Gives 64 uppercase hex characters, so the substrings up to index 8 always have
            ' input.
            Return BitConverter.ToString(checksum).Replace("-", String.Empty)
        End Using
    End Function


End Class
