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
            Execute(line)
            While queued.Count > 0
                Execute(queued.Dequeue())
            End While
        Loop
        Console.WriteLine()
    End Sub

    ''' <summary>
    ''' Runs the commands in what was typed or queued: a space or a line end stands for Enter, and
    ''' the _ and . prefixes ask for the global, built-in name.
    ''' </summary>
    Private Sub Execute(ByVal input As String)
        For Each word As String In input.Split({" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Run(word.TrimStart("_"c, "."c))
        Next
    End Sub

    Private Sub Run(ByVal name As String)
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
