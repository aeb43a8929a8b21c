' Stand-in for AutoCAD's .NET API: only the types and members that the plug-in calls, each doing
' what the host does for the plug-in's Lisp functions.

Namespace Autodesk.AutoCAD.Runtime
    ''' <summary>Marks a public method as the Lisp function named GlobalName.</summary>
    <AttributeUsage(AttributeTargets.Method)> _
    Public NotInheritable Class LispFunctionAttribute
        Inherits Attribute

        Public ReadOnly GlobalName As String

        Public Sub New(ByVal globalName As String)
            Me.GlobalName = globalName
        End Sub
    End Class

    ''' <summary>Type codes of the values in a Lisp list.</summary>
    Public Enum LispDataType As Short
        [Double] = 1
        Int16 = 2
        Text = 3
    End Enum
End Namespace

Namespace Autodesk.AutoCAD.DatabaseServices
    ''' <summary>One value of a Lisp list with its type code.</summary>
    Public Structure TypedValue
        Public ReadOnly TypeCode As Short
        Public ReadOnly Value As Object

        Public Sub New(ByVal typeCode As Short, ByVal value As Object)
            Me.TypeCode = typeCode
            Me.Value = value
        End Sub
    End Structure

    ''' <summary>A Lisp list, as handed to and returned from a Lisp function.</summary>
    Public Class ResultBuffer
        Private ReadOnly values() As TypedValue

        Public Sub New(ByVal ParamArray values() As TypedValue)
            Me.values = values
        End Sub

        Public Function AsArray() As TypedValue()
            Return CType(values.Clone(), TypedValue())
        End Function
    End Class
End Namespace

Namespace Autodesk.AutoCAD.ApplicationServices
    Public NotInheritable Class Application
        ''' <summary>Shows the form as a modal dialog and returns once it is closed.</summary>
        Public Shared Function ShowModalDialog(ByVal formToShow As Form) As DialogResult
            Return formToShow.ShowDialog()
        End Function
    End Class
End Namespace
