''' <summary>
''' Drives the HBlocos dialog through Dialog.Run and checks the printed list, which holds the scale
''' factor, the zero-based index of the picked block image and the scale label.
''' </summary>
Public Class BlocosTests
    <Fact()> _
    Public Sub PickedBlockIsReturnedWithFactorAndPresetLabel()
        Dim label As String = Nothing
        ' The second argument 4 presets the label "1:7.5". BlockImage8 comes back as index 7 and
        ' puts "Pia" in lbl_bloco.
        Dim result As String = Run("HBlocos 137 4", Click("BlockImage8"), Sub(f) label = Find(f, "lbl_bloco").Text, Click("btn_prosseguir"))
        Assert.Equal("(1.0 7 ""1:7.5"")", result)
        Assert.Equal("Pia", label)
    End Sub

    <Fact()> _
    Public Sub PresetOutsideTheTableGives1To50AndComboChoiceReplacesTheLabel()
        Assert.Equal("(1.0 0 ""1:50"")", Run("HBlocos 137 14", Click("BlockImage1"), Click("btn_prosseguir")))
        ' With preset 4, choosing entry 10 of ComboBox1 replaces the label with "1:100", and the
        ' typed factor 2.5 is returned instead of 1.0.
        Assert.Equal("(2.5 0 ""1:100"")", Run("HBlocos 137 4", Click("BlockImage1"), Put("ComboBox1", "SelectedIndex", 10), Put("txt_escala", "Text", "2.5"), Click("btn_prosseguir")))
    End Sub

    <Fact()> _
    Public Sub ScaleFactorThatIsNoNumberOrNotAboveZeroResetsTheBoxAndStaysOpen()
        Dim boxes As New List(Of String)
        Dim read As Action(Of Form) = Sub(f) boxes.Add(Find(f, "txt_escala").Text)
        Dim result As String = Run("HBlocos 137 4", Click("BlockImage2"), _
            Put("txt_escala", "Text", "abc"), Click("btn_prosseguir"), read, _
            Put("txt_escala", "Text", "0"), Click("btn_prosseguir"), read, Click("btn_cancelar"))
        ' Both "abc" and "0" are rejected and the box is reset to "1", so only Cancelar ends the
        ' dialog.
        Assert.Equal(New String() {"1", "1"}, boxes)
        Assert.Equal("nil", result)
    End Sub

    <Fact()> _
    Public Sub ProsseguirWithNoBlockPickedShowsMessageAndStaysOpen()
        Dim open As Boolean = False
        Dim result As String = Run("HBlocos 137 4", Click("btn_prosseguir"), Sub(f) open = f.Visible, Click("btn_cancelar"))
        Assert.True(open)
        Assert.Contains("Selecione o bloco", Assert.Single(Messages))
        Assert.Equal("nil", result)
    End Sub
End Class
