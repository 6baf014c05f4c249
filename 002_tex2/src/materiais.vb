' Bridges AutoCAD .NET commands to LISP routines and modal Windows Forms dialogs. The MATE command
' queues TEX, and TEX opens a dialog with one LISP call before it is shown and another after it
' closes. Every LISP call follows the same steps. A ResultBuffer holding the function name as text
' is passed to acedInvoke, then the buffer is disposed, and any status other than 5100 raises an
' exception. All members are Shared, and the class keeps no fields, so nothing is remembered
' between calls.
Imports System

Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal

Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Runtime

Imports acadApp = Autodesk.AutoCAD.ApplicationServices.Application
Imports System.Drawing

Public Class materiais



    'Funções de integração LISP

    <DllImport("acad.exe", CharSet:=CharSet.Ansi, _
             CallingConvention:=CallingConvention.Cdecl) _
    > Private Shared Function acedInvoke( _
                     ByVal args As IntPtr, ByRef result As IntPtr _
              ) As Integer
    End Function    'acedInvoke


    'Comandos para inicializar

    <CommandMethod("MATE")> _
    Public Shared Sub iniciaMate()
        ' Queues TEX instead of calling iniciaTex directly, so TEX runs from the command queue
        ' after MATE returns. The "_." prefix uses the global, non-redefined command name, and the
        ' trailing space acts as Enter. The flags activate the document, leave inactive documents
        ' alone and keep the command from being echoed.
        acadApp.DocumentManager.MdiActiveDocument. _
                       SendStringToExecute("_.TEX ", True, False, False)
    End Sub


    <CommandMethod("TEX")> _
    Public Shared Sub iniciaTex()
        abretela()
    End Sub


    ''' <summary>
    ''' Runs the routine that abretela and abrecriamate need before their dialogs appear.
    ''' </summary>
    Public Shared Sub chamaMate11()
        Dim args As New ResultBuffer
        ' The text must match the LISP definition exactly, including the c: prefix, because
        ' acedInvoke finds the function by this name.
        args.Add(New TypedValue(LispDataType.Text, "c:MATE11"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        ' Disposed before the status check, so a failing status doesn't leave the unmanaged buffer
        ' behind when the exception is thrown.
        args.Dispose()
        ' 5100 is the ObjectARX normal-completion status (RTNORM). Any other value becomes a
        ' generic exception that aborts the caller, so later steps such as showing a dialog are
        ' skipped.
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If
    End Sub

    ''' <summary>
    ''' Same invocation pattern as chamaMate11, for the routine abretela runs once its dialog has
    ''' closed.
    ''' </summary>
    Public Shared Sub chamamate2()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:MATE2"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub


    'FORMS

    Public Shared Sub abretela()

        ' Runs before the form is created. If it throws, the dialog is never shown and MATE2 never
        ' runs.
        chamaMate11()

        Dim tMat As New mate

        ' ShowDialog blocks until the user closes the form, so MATE2 runs only afterwards. The
        ' Dispose is needed because a form shown modally is hidden, not disposed, when it closes.
        tMat.ShowDialog()
        tMat.Dispose()

        ' Not reached if the dialog raises an exception, since there is no Try/Finally around it.
        chamamate2()
    End Sub

    Public Shared Sub abrenovomate()

        ' Unlike abretela, this dialog is opened without any LISP call before or after it.
        Dim nMat As New novomate

        nMat.ShowDialog()
        nMat.Dispose()
    End Sub

    Public Shared Sub abrecriamate()

        ' Only the before-step runs here. No LISP routine is invoked after this dialog closes.
        chamaMate11()

        Dim cMat As New criamate

        cMat.ShowDialog()
        cMat.Dispose()

    End Sub


    Public Shared Sub abrepiso()

        ' Modal and disposed after closing, with no LISP calls, the same as abrenovomate.
        Dim mPis As New piso

        mPis.ShowDialog()
        mPis.Dispose()
    End Sub


    'COMANDOS PARA AS LISPS
    Public Shared Sub CriaTex1()
        ' From here on, each method differs only in the LISP function name it passes. The disposal
        ' and the 5100 status check are the same in all of them.
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:Criatex1"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    ''' <summary>
    ''' Counterpart of CriaTex1 for the second routine. The two are independent, so neither runs the
    ''' other.
    ''' </summary>
    Public Shared Sub CriaTex2()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:Criatex2"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub


#Region "NovosMats"
    ''' <summary>
    ''' Each method in this region invokes one c: LISP function named after its own method name, and
    ''' throws if the status is not 5100.
    ''' </summary>
    Public Shared Sub novoplastico()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novoplastico"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If
    End Sub

    Public Shared Sub novometal()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novometal"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If
    End Sub

    ''' <summary>
    ''' As with the others, lisp_result starts as IntPtr.Zero and is only written by acedInvoke.
    ''' </summary>
    Public Shared Sub novacor()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novacor"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If
    End Sub
    Public Shared Sub novogranito()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novogranito"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as above, with a different function name.
    ''' </summary>
    Public Shared Sub novamadeira()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novamadeira"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    Public Shared Sub novoazulejo()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novoazulejo"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    Public Shared Sub novaparede()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novaparede"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    ''' <summary>
    ''' The name string is passed unchanged, so its case and spelling must match the loaded LISP
    ''' definition.
    ''' </summary>
    Public Shared Sub novopisoceramico()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novopisoceramico"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    Public Shared Sub novopisomadeirado()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novopisomadeirado"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If

    End Sub

    Public Shared Sub novotecido()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novotecido"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If
    End Sub

    ''' <summary>
    ''' Last of the region and built the same way, so adding a new material kind means copying one
    ''' of these methods with a new c: name.
    ''' </summary>
    Public Shared Sub novovidro()
        Dim args As New ResultBuffer
        args.Add(New TypedValue(LispDataType.Text, "c:novovidro"))

        ' Send it to AutoCAD through the acedInvoke() function
        Dim lisp_result As IntPtr = IntPtr.Zero

        Dim success As Integer = acedInvoke( _
            args.UnmanagedObject, lisp_result _
        )

        args.Dispose()
        If success <> 5100 Then
            Throw New Exception("Something wrong")
        End If
    End Sub

#End Region

End Class
