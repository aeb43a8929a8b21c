Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.DatabaseServices

''' <summary>
''' These module-level fields are the only channel between the dialogs and the Lisp commands: a
''' dialog writes them while open and the command reads them after ShowModalDialog returns, so the
''' next command overwrites whatever the last one left.
''' </summary>
Module Module1
    ''' <summary>
    ''' HBlocos and Pilint return a result only if this is True once their dialog closes; Cancel in
    ''' Conexoes sets it to False.
    ''' </summary>
    Public continuar As Boolean = False
    ''' <summary>
    ''' Holds the fitting family index 0 to 9 from Conexoes, or -1 for no choice or a cancelled one;
    ''' all three commands return it as a 16-bit integer.
    ''' </summary>
    Public ret_int As Short = 0
    ''' <summary>
    ''' Text returned to Lisp: the chosen item name for HConexoes, or the scale label that HBlocos
    ''' sets before opening its dialog.
    ''' </summary>
    Public plotagem As String
End Module


Namespace Hidra_2000
Public Class LispCommands

    <LispFunctionAttribute("HConexoes")> _
    Public Function HConexoes(ByVal mArgs As ResultBuffer) As ResultBuffer
        ' The first argument must convert to the Short 137, otherwise nil is returned and no
        ' dialog opens; an empty argument list makes GetValue(0) throw.
        Dim args As System.Array = mArgs.AsArray
        Dim rbValue As TypedValue = CType(args.GetValue(0), TypedValue)
        If CType(rbValue.Value, Short) <> 137 Then Return Nothing

        Dim conexao As New Conexoes

        Autodesk.AutoCAD.ApplicationServices.Application.ShowModalDialog(conexao)
        ' On success the script receives a two-element list, the type code and then the item name,
        ' for example 6 followed by the picked name.
        If ret_int > -1 And Len(plotagem) > 0 Then
            Dim aParams(1) As TypedValue
            Dim result As ResultBuffer

            aParams(0) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Int16), ret_int)
            aParams(1) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Text), plotagem)

            result = New ResultBuffer(aParams)

            conexao.Dispose()
            conexao = Nothing
            Return result
        Else
            conexao.Dispose()
            Return Nothing
        End If
    End Function

    <LispFunctionAttribute("HBlocos")> _
    Public Function Blocos(ByVal mArgs As ResultBuffer) As ResultBuffer
        Dim args As System.Array = mArgs.AsArray
        Dim rbValue As TypedValue = CType(args.GetValue(0), TypedValue)
        If CType(rbValue.Value, Short) <> 137 Then Return Nothing
        ' The second argument picks a preset scale label: 4 gives 1:7.5, and any value outside 0
        ' to 13 falls back to 1:50.
        rbValue = CType(args.GetValue(1), TypedValue)
        Dim tipo As Short = CType(rbValue.Value, Short)
        Select Case tipo
            Case 0
                plotagem = "1:1"
            Case 1
                plotagem = "1:2"
            Case 2
                plotagem = "1:2.5"
            Case 3
                plotagem = "1:5"
            Case 4
                plotagem = "1:7.5"
            Case 5
                plotagem = "1:10"
            Case 6
                plotagem = "1:20"
            Case 7
                plotagem = "1:25"
            Case 8
                plotagem = "1:50"
            Case 9
                plotagem = "1:75"
            Case 10
                plotagem = "1:100"
            Case 11
                plotagem = "1:125"
            Case 12
                plotagem = "1:200"
            Case 13
                plotagem = "1:500"
            Case Else
                plotagem = "1:50"
        End Select

        Dim frm_blocos As New Blocos

        Autodesk.AutoCAD.ApplicationServices.Application.ShowModalDialog(frm_blocos)
        If continuar Then
            Dim aParams(2) As TypedValue
            Dim result As ResultBuffer

            ' The result list holds the scale, ret_int and the label; CType converts the scale
            ' text and throws InvalidCastException when the box does not hold a number.
            aParams(0) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Double), CType(frm_blocos.txt_escala.Text, Double))
            aParams(1) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Int16), ret_int)
            aParams(2) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Text), plotagem)

            result = New ResultBuffer(aParams)

            frm_blocos.Dispose()
            frm_blocos = Nothing
            Return result
        Else
            frm_blocos.Dispose()
            Return Nothing
        End If
    End Function

    <LispFunctionAttribute("Pilint")> _
    Public Function Pilint(ByVal mArgs As ResultBuffer) As ResultBuffer
        Dim args As System.Array = mArgs.AsArray
        Dim rbValue As TypedValue = CType(args.GetValue(0), TypedValue)
        If CType(rbValue.Value, Short) <> 137 Then Return Nothing

        Dim pl As New Pilint

        Autodesk.AutoCAD.ApplicationServices.Application.ShowModalDialog(pl)
        If continuar Then
            Dim aParams(2) As TypedValue
            Dim result As ResultBuffer

            ' Pilint returns ret_int followed by the X and Y box values as doubles; non-numeric
            ' text makes the conversion throw.
            aParams(0) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Int16), ret_int)
            aParams(1) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Double), CType(pl.txt_x.Text, Double))
            aParams(2) = New TypedValue(CShort(Autodesk.AutoCAD.Runtime.LispDataType.Double), CType(pl.txt_y.Text, Double))

            result = New ResultBuffer(aParams)

            pl.Dispose()
            pl = Nothing
            Return result
        Else
            pl.Dispose()
            Return Nothing
        End If
    End Function

End Class
End Namespace
