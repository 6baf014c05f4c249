Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

''' <summary>What to do with the next dialog of that name (its Name, or its type's name).</summary>
Public Class DialogStep
    Public ReadOnly Dialog As String
    Public ReadOnly Act As Action(Of Form)

    Public Sub New(ByVal dialog As String, ByVal act As Action(Of Form))
        Me.Dialog = dialog
        Me.Act = act
    End Sub
End Class

''' <summary>
''' Runs the stand-in AutoCAD command line in this process, as a user runs it: the commands typed,
''' everything printed on standard output (the prompts, the key's and acedInvoke's calls), and the
''' dialogs that the commands open, each handled in turn by the next step.
''' </summary>
Public Module Session

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    <DllImport("libc")> Private Function dup(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function close(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function readlink(ByVal path As String, ByVal buffer As Byte(), ByVal size As IntPtr) As IntPtr
    End Function

    Private output As String

    ''' <summary>What the session has printed so far.</summary>
    Public Function Printed() As String
        Return File.ReadAllText(output)
    End Function

    Public Function Run(ByVal commands As String, ParamArray ByVal steps() As DialogStep) As String
        Console.SetIn(New StringReader(commands))
        Return Watch(Sub() GetType(Autodesk.AutoCAD.ApplicationServices.Application).Assembly.EntryPoint.Invoke(Nothing, Nothing), steps)
    End Function

    ''' <summary>Runs a job, taking its dialogs through the steps, and gives what it printed.</summary>
    Public Function Watch(ByVal job As Action, ParamArray ByVal steps() As DialogStep) As String
        Dim pending As New Queue(Of DialogStep)(steps)
        Dim failure As Exception = Nothing
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If failure IsNot Nothing OrElse clock.Elapsed.TotalSeconds > 20 Then
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                        dialog.Close()
                    Next
                ElseIf pending.Count > 0 Then
                    Dim shown = Application.OpenForms.Cast(Of Form).LastOrDefault(
                        Function(f) f.Visible AndAlso (f.Name = pending.Peek().Dialog OrElse f.GetType().Name = pending.Peek().Dialog))
                    ' Run from the message loop rather than this Tick, so that the timer goes on
                    ' ticking in the dialogs that the step opens.
                    If shown IsNot Nothing Then shown.BeginInvoke(pending.Dequeue().Act, shown)
                End If
            End Sub
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
        AddHandler Application.ThreadException, onError

        output = Path.GetTempFileName()
        Console.Out.Flush()
        Dim saved = dup(1)
        Dim captured = open(output, 1) ' O_WRONLY
        dup2(captured, 1)
        close(captured)
        timer.Start()
        Try
            job()
        Finally
            timer.Dispose()
            RemoveHandler Application.ThreadException, onError
            Console.Out.Flush()
            dup2(saved, 1)
            close(saved)
        End Try
        If failure IsNot Nothing Then Throw New Exception("A dialog failed", failure)
        If pending.Count > 0 Then Throw New Exception("No dialog " & pending.Peek().Dialog & " was shown")
        Dim text = Printed()
        File.Delete(output)
        Return text
    End Function

    ''' <summary>How many of this process's open files are that file of the folder.</summary>
    Public Function Held(ByVal name As String) As Integer
        Dim buffer(4095) As Byte
        Return Directory.GetFiles("/proc/self/fd").Count(
            Function(fd) Text.Encoding.UTF8.GetString(buffer, 0, Math.Max(0, readlink(fd, buffer, New IntPtr(buffer.Length)).ToInt32())) = Path.Combine(Folder, name))
    End Function

    ''' <summary>The control of that name on a dialog.</summary>
    Public Function Find(Of T As Control)(ByVal dialog As Form, ByVal name As String) As T
        Return CType(dialog.Controls.Find(name, True)(0), T)
    End Function

    Public Sub Click(ByVal dialog As Form, ByVal button As String)
        Find(Of Button)(dialog, button).PerformClick()
    End Sub

    Public Sub WriteFile(ByVal name As String, ParamArray ByVal lines() As String)
        File.WriteAllLines(Path.Combine(Folder, name), lines)
    End Sub

End Module
