' Stand-in for Windows' Scripting.FileSystemObject, which the plug-ins make with CreateObject: text
' files read and written for real, with only the members that they call.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    ''' <summary>
    ''' Opens a text file for reading (IOMode 1, the only mode that the callers use). As on Windows,
    ''' a file that a stream still holds can be opened again and rewritten.
    ''' </summary>
    Public Function OpenTextFile(ByVal fileName As String, Optional ByVal ioMode As Integer = 1) As TextStream
        Return New TextStream(New StreamReader(New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)))
    End Function

    Public Function CreateTextFile(ByVal fileName As String, Optional ByVal overwrite As Boolean = True) As TextStream
        Dim mode As FileMode = If(overwrite, FileMode.Create, FileMode.CreateNew)
        Return New TextStream(New StreamWriter(New FileStream(fileName, mode, FileAccess.Write, FileShare.ReadWrite)))
    End Function

End Class

Public Class TextStream

    Private ReadOnly reader As StreamReader
    Private ReadOnly writer As StreamWriter

    Friend Sub New(ByVal reader As StreamReader)
        Me.reader = reader
    End Sub

    Friend Sub New(ByVal writer As StreamWriter)
        Me.writer = writer
    End Sub

    Public ReadOnly Property AtEndOfStream As Boolean
        Get
            Return reader.EndOfStream
        End Get
    End Property

    Public Function ReadLine() As String
        Return reader.ReadLine()
    End Function

    Public Sub WriteLine(ByVal text As String)
        writer.WriteLine(text)
    End Sub

    Public Sub Write(ByVal text As String)
        writer.Write(text)
    End Sub

    Public Sub Close()
        If reader IsNot Nothing Then reader.Close()
        If writer IsNot Nothing Then writer.Close()
    End Sub

End Class
