' Test helper: lays the shipped data where the code's C:\Hidra2000 paths resolve, starts a Lisp
' function through the AutoCAD stand-in's command line, and works the dialog it opens as a user
' would while ShowModalDialog waits.
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Dialog
    ''' <summary>The text of each message box shown during the last Run; each one was closed.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Whether the last Run opened a dialog.</summary>
    Public Opened As Boolean

    Sub New()
        Dim data As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/Hidra2000"))
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "hidra2000-tests")).FullName
        For Each file As String In Directory.GetFiles(data, "*", SearchOption.AllDirectories)
            Dim name As String = ":\Hidra2000" & file.Substring(data.Length).Replace("/"c, "\"c)
            IO.File.Copy(file, "C" & name, True)
            IO.File.Copy(file, "c" & name, True)
        Next
    End Sub

    ''' <summary>
    ''' Runs the command line, e.g. "HBlocos 137 4", doing one step on the open dialog at each timer
    ''' tick (posted, so that a message box it opens leaves the timer running), and returns the
    ''' printed list. A message box is read and closed before the next step; a dialog still open
    ''' after the last step is closed.
    ''' </summary>
    Function Run(ByVal commandLine As String, ByVal ParamArray steps() As Action(Of Form)) As String
        Messages.Clear()
        Opened = False
        Dim done As Integer = 0
        Dim output As New StringWriter
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, _
            Sub()
                Dim forms() As Form = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
                If forms.Length = 0 Then Return
                Dim top As Form = forms.Last()
                If top.GetType().Name = "MessageBoxForm" Then
                    Messages.Add(CStr(top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(top)))
                    top.Close()
                    Return
                End If
                Opened = True
                If done < steps.Length Then
                    done += 1
                    top.BeginInvoke(steps(done - 1), top)
                Else
                    top.Close()
                End If
            End Sub
        Dim console As TextWriter = System.Console.Out
        System.Console.SetOut(output)
        timer.Start()
        Try
            Host.Main(commandLine.Split(" "c))
        Finally
            timer.Dispose()
            System.Console.SetOut(console)
        End Try
        Return output.ToString().Trim()
    End Function

    Function Find(ByVal dialog As Form, ByVal name As String) As Object
        Return dialog.Controls.Find(name, True)(0)
    End Function

    ''' <summary>A step that raises an event of the named control, e.g. Raise("btn_help", "OnClick").</summary>
    Function Raise(ByVal name As String, ByVal method As String, Optional ByVal e As EventArgs = Nothing) As Action(Of Form)
        Return Sub(dialog)
                   Dim control As Object = Find(dialog, name)
                   GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {If(e, EventArgs.Empty)})
               End Sub
    End Function

    Function Click(ByVal name As String) As Action(Of Form)
        Return Raise(name, "OnClick")
    End Function

    Function MouseDown(ByVal x As Integer, ByVal y As Integer) As Action(Of Form)
        Return Raise("PictureBox1", "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Function

    ''' <summary>A step that sets a property of the named control, e.g. Text or SelectedIndex.</summary>
    Function Put(ByVal name As String, ByVal member As String, ByVal value As Object) As Action(Of Form)
        Return Sub(dialog) CallByName(Find(dialog, name), member, CallType.Let, value)
    End Function
End Module
