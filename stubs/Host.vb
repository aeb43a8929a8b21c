' Stand-in for AutoCAD's command line: loads the plug-in DotNet.dll that lies beside it, calls the
' Lisp function named by the first argument with the other arguments as 16-bit integers, and
' prints the returned list, e.g. (1.0 3 "1:7.5"), or nil.
Imports System.Globalization
Imports System.Reflection
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Runtime

Public Module Host
    <STAThread()> _
    Function Main(ByVal args() As String) As Integer
        Dim plugin As Assembly = Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DotNet.dll"))
        For Each t As Type In plugin.GetExportedTypes()
            For Each m As MethodInfo In t.GetMethods()
                For Each lisp As LispFunctionAttribute In m.GetCustomAttributes(GetType(LispFunctionAttribute), False)
                    If String.Equals(lisp.GlobalName, args(0), StringComparison.OrdinalIgnoreCase) Then
                        Dim values(args.Length - 2) As TypedValue
                        For i As Integer = 1 To args.Length - 1
                            values(i - 1) = New TypedValue(LispDataType.Int16, Short.Parse(args(i), CultureInfo.InvariantCulture))
                        Next
                        Dim result As ResultBuffer = CType(m.Invoke(Activator.CreateInstance(t), New Object() {New ResultBuffer(values)}), ResultBuffer)
                        Console.WriteLine(ToLisp(result))
                        Return 0
                    End If
                Next
            Next
        Next
        Console.Error.WriteLine("; error: no function definition: " & args(0))
        Return 1
    End Function

    ''' <summary>Writes a list as Lisp prints it: reals with a decimal point, text in quotes.</summary>
    Function ToLisp(ByVal list As ResultBuffer) As String
        If list Is Nothing Then Return "nil"
        Dim items As New List(Of String)
        For Each v As TypedValue In list.AsArray()
            Select Case v.TypeCode
                Case LispDataType.Text
                    items.Add("""" & CStr(v.Value) & """")
                Case LispDataType.Double
                    items.Add(CDbl(v.Value).ToString("0.0###########", CultureInfo.InvariantCulture))
                Case Else
                    items.Add(Convert.ToString(v.Value, CultureInfo.InvariantCulture))
            End Select
        Next
        Return "(" & String.Join(" ", items) & ")"
    End Function
End Module
