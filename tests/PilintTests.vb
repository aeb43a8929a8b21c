''' <summary>
''' Drives the Pilint dialog, where a click on PictureBox1 picks an insertion corner by quadrant and
''' two boxes give X and Y sizes. These are printed back as the corner number followed by both sizes
''' as reals.
''' </summary>
Public Class PilintTests
    <Fact()> _
    Public Sub PickedCornerIsReturnedWithTheSizes()
        Dim label As String = Nothing
        ' A click at (200, 200) selects corner 4, labelled "inferior direito".
        Dim result As String = Run("Pilint 137", MouseDown(200, 200), Sub(f) label = Find(f, "lbl_informacao").Text, _
            Put("txt_x", "Text", "25"), Put("txt_y", "Text", "30"), Click("btn_prosseguir"))
        Assert.Equal("(4 25.0 30.0)", result)
        Assert.Equal("Inserir pelo vértice inferior direito", label)
    End Sub

    <Fact()> _
    Public Sub EachOtherQuadrantGivesItsCornerAndLabel()
        ' Clicks at (30, 30), (200, 30) and (30, 200) give corners 1, 2 and 3, so the corner
        ' follows which half of the picture each coordinate falls in.
        For Each corner In {Tuple.Create(30, 30, "(1 10.0 10.0)", "superior esquerdo"), Tuple.Create(200, 30, "(2 10.0 10.0)", "superior direito"), _
                            Tuple.Create(30, 200, "(3 10.0 10.0)", "inferior esquerdo")}
            Dim label As String = Nothing
            Assert.Equal(corner.Item3, Run("Pilint 137", MouseDown(corner.Item1, corner.Item2), Sub(f) label = Find(f, "lbl_informacao").Text, _
                Put("txt_x", "Text", "10"), Put("txt_y", "Text", "10"), Click("btn_prosseguir")))
            Assert.EndsWith(corner.Item4, label)
        Next
    End Sub

    <Fact()> _
    Public Sub ProsseguirChecksTheCornerAndSizesAndStaysOpen()
        Dim result As String = Run("Pilint 137", Click("btn_prosseguir"), MouseDown(30, 30), _
            Put("txt_x", "Text", "8"), Put("txt_y", "Text", "30"), Click("btn_prosseguir"), _
            Put("txt_x", "Text", "25"), Put("txt_y", "Text", "9.5"), Click("btn_prosseguir"), _
            Put("txt_x", "Text", "abc"), Click("btn_prosseguir"), Click("btn_cancelar"))
        ' Each failing Prosseguir shows one message and keeps the dialog open. With "abc" in X and
        ' Y still 9.5, only the format message appears, so the number check runs before the
        ' minimum checks. For this corner, 10 passes where 8 and 9.5 fail.
        Assert.Equal(4, Messages.Count)
        Assert.Contains("Selecione o ponto de inserção", Messages(0))
        Assert.Contains("mínima em X", Messages(1))
        Assert.Contains("mínima em Y", Messages(2))
        Assert.Contains("digitadas corretamente", Messages(3))
        Assert.Equal("nil", result)
    End Sub
End Class
