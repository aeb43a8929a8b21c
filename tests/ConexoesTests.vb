''' <summary>
''' Drives the HConexoes dialog, where picking a family fills the item list, and checks that the
''' printed list holds the family index and the item text, or nil.
''' </summary>
Public Class ConexoesTests
    <Fact()> _
    Public Sub PickedFamilyAndItemAreReturned()
        Dim preview As Boolean = False
        ' Family 6, item 1 gives "RED-75x50", and the preview must be visible and loaded before
        ' Prosseguir.
        Dim result As String = Run("HConexoes 137", Put("list_family", "SelectedIndex", 6), Put("list_item", "SelectedIndex", 1), _
            Sub(f) preview = Find(f, "img_conexao").Visible AndAlso Find(f, "img_conexao").Image IsNot Nothing, Click("btn_prosseguir"))
        Assert.Equal("(6 ""RED-75x50"")", result)
        Assert.True(preview)
    End Sub

    <Fact()> _
    Public Sub PickingAFamilyListsItsCatalogAndDropsTheOldPreviewAndItem()
        Dim items As New List(Of String)
        Dim preview As Boolean = True
        ' Switching from family 6 to 9 refills list_item with family 9's three entries and hides
        ' the preview. With no item chosen, Prosseguir leaves the dialog open, so Cancelar ends
        ' it.
        Dim result As String = Run("HConexoes 137", Put("list_family", "SelectedIndex", 6), Put("list_item", "SelectedIndex", 0), Put("list_family", "SelectedIndex", 9), _
            Sub(f)
                items.AddRange(CType(Find(f, "list_item"), ListBox).Items.Cast(Of String)())
                preview = Find(f, "img_conexao").Visible
            End Sub, Click("btn_prosseguir"), Click("btn_cancelar"))
        Assert.Equal(New String() {"CURVA45-100", "CURVA90-50", "CURVA90-100"}, items)
        Assert.False(preview)
        Assert.Equal("nil", result)
    End Sub

    <Fact()> _
    Public Sub ProsseguirStaysOpenUntilAnItemIsPickedAndCancelarGivesNil()
        Dim open As New List(Of Boolean)
        Dim read As Action(Of Form) = Sub(f) open.Add(f.Visible)
        Dim result As String = Run("HConexoes 137", Click("btn_prosseguir"), read, _
            Put("list_family", "SelectedIndex", 2), Click("btn_prosseguir"), read, _
            Put("list_item", "SelectedIndex", 0), Click("btn_cancelar"))
        ' Prosseguir keeps the dialog open both with nothing picked and with only a family picked.
        ' Cancelar still returns nil after an item is chosen.
        Assert.Equal(New Boolean() {True, True}, open)
        Assert.Equal("nil", result)
    End Sub
End Class
