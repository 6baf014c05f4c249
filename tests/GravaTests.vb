Imports System.IO
Imports System.Security.Cryptography
Imports Xunit

''' <summary>
''' The checksum is the SHA-256 of the c50032.dll beside the tests, as uppercase hex with the dashes
''' removed.
''' </summary>
Public Class GravaTests

    <Fact>
    Public Sub GravaSendsFourPiecesOfTheChecksumBetweenTheFrames()
        Dim hash = BitConverter.ToString(SHA256.Create().ComputeHash(File.ReadAllBytes(Path.Combine(Folder, "c50032.dll")))).Replace("-", "")

        Dim output = Run("grava" & vbLf)

        ' The pieces skip the third character. For hex ABCDEF1234 they are AB, DE, F1 and 23,
        ' tagged (, ), * and +.
        Dim expected = String.Join(vbLf, {
            "C500 <3>40N76XC01",
            "C500 <2>" & hash.Substring(0, 2) & "(",
            "C500 <2>" & hash.Substring(3, 2) & ")",
            "C500 <2>" & hash.Substring(5, 2) & "*",
            "C500 <2>" & hash.Substring(7, 2) & "+",
            "C500 <5>40N76XC01"})
        Assert.Contains("Command: " & expected & vbLf & "Command: ", output)
    End Sub

    <Fact>
    Public Sub GravaWithoutTheKeyFileBesideItSendsNothing()
        Dim key = Path.Combine(Folder, "c50032.dll")
        File.Move(key, key & ".away")
        Dim output As String
        Try
            output = Run("grava" & vbLf)
        Finally
            ' The key file is moved back in Finally, so the later tests still find it.
            File.Move(key & ".away", key)
        End Try

        ' The missing file shows up as the exception the command line prints, before any frame
        ' opens.
        Assert.Contains("System.IO.FileNotFoundException", output)
        Assert.DoesNotContain("C500", output)
    End Sub

End Class
