' Stand-in for AutoCAD's .NET API, a host program that is not rebuilt here: only the members that the
' three plug-ins call. CommandLine.vb beside it plays AutoCAD's part around them.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace Autodesk.AutoCAD.Runtime

    ''' <summary>Names the AutoCAD command that a shared method runs.</summary>
    <AttributeUsage(AttributeTargets.Method)>
    Public NotInheritable Class CommandMethodAttribute
        Inherits Attribute

        Public Sub New(ByVal globalName As String)
            Me.GlobalName = globalName
        End Sub

        Public ReadOnly Property GlobalName As String
    End Class

    Public Enum LispDataType
        Text = 5005
    End Enum

End Namespace

Namespace Autodesk.AutoCAD.DatabaseServices

    Public Structure TypedValue
        Public Sub New(ByVal typeCode As Integer, ByVal value As Object)
            Me.TypeCode = CShort(typeCode)
            Me.Value = value
        End Sub

        Public ReadOnly Property TypeCode As Short
        Public ReadOnly Property Value As Object
    End Structure

    ''' <summary>
    ''' Typed values that UnmanagedObject lays out for the native side as a chain of resbuf nodes:
    ''' the next node, the type code and a pointer to the value's text.
    ''' </summary>
    Public NotInheritable Class ResultBuffer
        Implements IDisposable

        Private ReadOnly values As New List(Of TypedValue)
        Private ReadOnly allocated As New List(Of IntPtr)

        Public Sub Add(ByVal value As TypedValue)
            values.Add(value)
        End Sub

        Public ReadOnly Property UnmanagedObject As IntPtr
            Get
                Dim head As IntPtr = IntPtr.Zero
                For i As Integer = values.Count - 1 To 0 Step -1
                    Dim node As IntPtr = Marshal.AllocHGlobal(3 * IntPtr.Size)
                    Dim text As IntPtr = Marshal.StringToHGlobalAnsi(CStr(values(i).Value))
                    Marshal.WriteIntPtr(node, 0, head)
                    Marshal.WriteInt16(node, IntPtr.Size, values(i).TypeCode)
                    Marshal.WriteIntPtr(node, 2 * IntPtr.Size, text)
                    allocated.Add(node)
                    allocated.Add(text)
                    head = node
                Next
                Return head
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each block As IntPtr In allocated
                Marshal.FreeHGlobal(block)
            Next
            allocated.Clear()
        End Sub
    End Class

End Namespace

Namespace Autodesk.AutoCAD.ApplicationServices

    Public NotInheritable Class Application
        Public Shared ReadOnly Property DocumentManager As New DocumentCollection

        Public Shared Function ShowModalDialog(ByVal formToShow As Form) As DialogResult
            Return formToShow.ShowDialog()
        End Function
    End Class

    Public NotInheritable Class DocumentCollection
        Public ReadOnly Property MdiActiveDocument As New Document
    End Class

    Public NotInheritable Class Document
        ''' <summary>What SendStringToExecute queued, for the command line to run once the command ends.</summary>
        Friend ReadOnly Queued As New Queue(Of String)

        Public Sub SendStringToExecute(ByVal command As String, ByVal activate As Boolean, ByVal wrapUpInactiveDoc As Boolean, ByVal echoCommand As Boolean)
            Queued.Enqueue(command)
        End Sub
    End Class

End Namespace

' The plug-ins import these two namespaces without calling into them; a type makes each exist.
Namespace Autodesk.AutoCAD.EditorInput
    Public NotInheritable Class Editor
    End Class
End Namespace

Namespace Autodesk.AutoCAD.Geometry
    Public NotInheritable Class Tolerance
    End Class
End Namespace
