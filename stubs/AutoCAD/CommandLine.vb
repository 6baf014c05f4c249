' Stand-in for AutoCAD's command line: it loads the three plug-ins from its own folder, reads one
' command a line from standard input, runs the CommandMethod of that name and then what
' SendStringToExecute queued. End of input ends it.
Imports System.IO
Imports System.Reflection
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.Runtime

Module CommandLine

    Private ReadOnly Commands As New Dictionary(Of String, MethodInfo)(StringComparer.OrdinalIgnoreCase)

    <STAThread>
    Sub Main()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        For Each plugin As String In {"grava.dll", "tex.dll", "acessorios.dll"}
            For Each type As Type In Assembly.LoadFrom(Path.Combine(folder, plugin)).GetTypes()
                For Each method As MethodInfo In type.GetMethods(BindingFlags.Public Or BindingFlags.Static)
                    Dim command As CommandMethodAttribute = method.GetCustomAttribute(Of CommandMethodAttribute)()
                    If command IsNot Nothing Then Commands(command.GlobalName) = method
                Next
            Next
        Next
        Dim queued As Queue(Of String) = Application.DocumentManager.MdiActiveDocument.Queued
        Do
            Console.Write("Command: ")
            Dim line As String = Console.ReadLine()
            If line Is Nothing Then Exit Do
            Run(line)
            While queued.Count > 0
                ' A space or a line end stands for Enter; the _ and . prefixes ask for the global,
                ' built-in name.
                For Each word As String In queued.Dequeue().Split({" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                    Run(word.TrimStart("_"c, "."c))
                Next
            End While
        Loop
        Console.WriteLine()
    End Sub

    Private Sub Run(ByVal name As String)
        name = name.Trim()
        If name = "" Then Return
        Dim method As MethodInfo = Nothing
        If Not Commands.TryGetValue(name, method) Then
            Console.WriteLine("Unknown command """ & name.ToUpperInvariant() & """.  Press F1 for help.")
            Return
        End If
        Try
            method.Invoke(Nothing, Nothing)
        Catch ex As TargetInvocationException
            Console.WriteLine(ex.InnerException.GetType().FullName & ": " & ex.InnerException.Message)
        End Try
    End Sub

End Module
