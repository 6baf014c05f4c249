Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput
Imports System
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Permissions

Public Class AceCommands

    <DllImport("acad.exe", EntryPoint:="acedInvoke", CallingConvention:=CallingConvention.Cdecl)> _
    Private Shared Function acedInvoke(ByVal args As IntPtr, ByRef result As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Typing ACE shows the accessories dialog first; the dialog is modal, so c:ACE2 runs only
    ''' after it closes.
    ''' </summary>
    <CommandMethod("ACE")> _
    Public Shared Sub comeca()

        menu()
        chamaace2()


    End Sub
    Public Shared Sub chamaace1()

        Dim retStatus As Integer
        Dim rbReturn As ResultBuffer


        ' Pump value for LISP: c:ACE1
        ' Get our return value from the command

        rbReturn = New ResultBuffer()
        ' The Text type code marks the value as a string, here the name of the LISP function to
        ' invoke.
        rbReturn.Add(New TypedValue(LispDataType.Text, "c:ACE1"))

        ' The routine's result is not read; only the returned status is checked.
        retStatus = acedInvoke(rbReturn.UnmanagedObject, _
                               IntPtr.Zero)

        ' For acutRetVal* types used by ActiveX & .NET,
        ' this needs to be called to free up memory.
        rbReturn.Dispose()

        ' Error status return

        If (retStatus <> 5100) Then
            ' Any status other than 5100, the normal-completion code, is a failed call, and the
            ' exception propagates to the caller.
            Throw New System.Exception("Something wrong")
        End If

    End Sub
    Public Shared Sub chamaace2()

        Dim retStatus As Integer
        Dim rbReturn As ResultBuffer


        ' Pump value for LISP: c:ACE2
        ' Get our return value from the command

        rbReturn = New ResultBuffer()
        rbReturn.Add(New TypedValue(LispDataType.Text, "c:ACE2"))

        retStatus = acedInvoke(rbReturn.UnmanagedObject, _
                               IntPtr.Zero)

        ' For acutRetVal* types used by ActiveX & .NET,
        ' this needs to be called to free up memory.
        rbReturn.Dispose()

        ' Error status return

        If (retStatus <> 5100) Then
            Throw New System.Exception("Something wrong")
        End If

    End Sub

    Public Shared Sub abre()

        Dim at As New acessorios
        Autodesk.AutoCAD.ApplicationServices.Application.ShowModalDialog(at)
        at.Dispose()

    End Sub
    Public Shared Sub menu()

        Dim at As New AccessoriesForm
        ' Blocks until the form closes.
        Autodesk.AutoCAD.ApplicationServices.Application.ShowModalDialog(at)
        at.Dispose()

    End Sub

End Class
