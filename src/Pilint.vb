Imports acadApp = Autodesk.AutoCAD.ApplicationServices.Application
''' <summary>
''' Hands its result to the caller through continuar and ret_int, which it resets on every load and
''' sets only from its buttons and the picture clicks; the caller reads both after the form closes.
''' </summary>
Public Class Pilint

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        MsgBox( _
        "Como usar:" + vbCrLf + vbCrLf + vbCrLf _
      + "Clique sobre o pilar com o ponto de inserção desejado e defina as dimensões em X e Y, sempre em centímetros. " _
      + "Clique Prosseguir e siga instruções no prompt de comandos do AutoCAD", _
        MsgBoxStyle.Exclamation, _
        "E.Velsavio Software")
    End Sub

    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        ' Cancelling clears both values, so the caller gets neither a chosen corner nor the
        ' go-ahead.
        continuar = False
        ret_int = Nothing
        Me.Close()
    End Sub

    Private Sub Pilint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resetting on each load keeps a corner or go-ahead from an earlier showing from carrying
        ' into this one.
        continuar = False
        ret_int = Nothing
    End Sub

    Private Sub btn_prosseguir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prosseguir.Click
        ' Until a corner of the picture is clicked, ret_int keeps its reset value, so the sizes
        ' are not checked at all.
        If ret_int = Nothing Then
            MsgBox( _
            "Erro:" + vbCrLf + vbCrLf + vbCrLf _
            + "Selecione o ponto de inserção clicando sobre um dos pilares na imagem", _
            MsgBoxStyle.Critical, _
            "E.Velsavio Software")
            Exit Sub
        End If

        Try
            ' Comparing Text with 10.0 converts the text to a number, and And does not
            ' short-circuit, so text such as "abc" or "" throws here and lands in the Catch
            ' message instead of the minimum-size message; "8" fails the test and shows the X
            ' minimum.
            If (IsNumeric(Me.txt_x.Text) And Me.txt_x.Text >= 10.0) Then
                If (IsNumeric(Me.txt_y.Text) And Me.txt_y.Text >= 10.0) Then
                    continuar = True
                    Me.Close()
                Else
                    MsgBox( _
                    "Erro:" + vbCrLf + vbCrLf + vbCrLf + _
                    "Dimensão mínima em Y = 10.0 centímetros", _
                    MsgBoxStyle.Critical, _
                    "E.Velsavio Software")
                    Exit Sub
                End If
            Else
                MsgBox( _
                "Erro:" + vbCrLf + vbCrLf + vbCrLf + _
                "Dimensão mínima em X = 10.0 centímetros", _
                MsgBoxStyle.Critical, _
                "E.Velsavio Software")
                Exit Sub
            End If
        Catch
            MsgBox( _
            "Atenção:" + vbCrLf + vbCrLf + vbCrLf + _
            "Certifique-se de que as dimensões estejam digitadas corretamente!", _
            MsgBoxStyle.Critical, _
            "E.Velsavio Software")
            Exit Sub
        End Try
        continuar = True
        Me.Close()

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' The picture is 240 by 240, so 120 splits it into quadrants: a click at (30, 200) is left
        ' and lower, giving 3; the corners are numbered 1 top-left, 2 top-right, 3 bottom-left, 4
        ' bottom-right.
        Dim pos_x As Int16
        Dim pos_y As Int16
        pos_x = e.X
        pos_y = e.Y
        ' A click exactly on x = 120 or y = 120 matches no test and leaves the earlier choice
        ' unchanged.
        If pos_x < 120 And pos_y < 120 Then
            ret_int = 1
            Me.lbl_informacao.Text = "Inserir pelo vértice superior esquerdo"
            Exit Sub
        End If
        If pos_x < 120 And pos_y > 120 Then
            ret_int = 3
            Me.lbl_informacao.Text = "Inserir pelo vértice inferior esquerdo"
            Exit Sub
        End If
        If pos_x > 120 And pos_y < 120 Then
            ret_int = 2
            Me.lbl_informacao.Text = "Inserir pelo vértice superior direito"
            Exit Sub
        End If
        If pos_x > 120 And pos_y > 120 Then
            ret_int = 4
            Me.lbl_informacao.Text = "Inserir pelo vértice inferior direito"
            Exit Sub
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
