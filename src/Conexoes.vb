Imports System.Windows.Forms
Imports System.Drawing

''' <summary>
''' Picks a fitting for HConexoes; its only outputs are the shared ret_int and plotagem fields,
''' which the caller reads after the modal dialog closes.
''' </summary>
Public Class Conexoes

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        MsgBox("Como usar:" & vbCrLf & vbCrLf & vbCrLf & "Selecione um tipo de produto na lista à esquerda, na parte inferior do quadro de diálogo. Em seguida, clique no item desejado, na lista à direita. Clique em prosseguir e siga as instruções no prompt de comandos do AutoCAD", vbExclamation + vbOKOnly, "E.Velsavio Software")
    End Sub

    ''' <summary>
    ''' Cancel sets ret_int to -1, so the ret_int &gt; -1 test in HConexoes fails and the command
    ''' returns nil even if an item was picked.
    ''' </summary>
    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        continuar = False
        ret_int = -1
        Me.Close()
    End Sub

    Private Sub list_family_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_family.SelectedIndexChanged
        ' The family index is also the returned type code: picking the seventh entry gives 6,
        ' loads Reduções.dat and later returns 6 to the script.
        Dim list_tipo As Short = CShort(list_family.SelectedIndex)
        Dim arquivo_dat As String = ""
        ret_int = list_tipo
        Select Case list_tipo
            Case 0
                arquivo_dat = "C:\Hidra2000\Dat\Joelhos_45.dat"
            Case 1
                arquivo_dat = "C:\Hidra2000\Dat\Joelhos_90.dat"
            Case 2
                arquivo_dat = "C:\Hidra2000\Dat\Joelhos_Inferiores.dat"
            Case 3
                arquivo_dat = "C:\Hidra2000\Dat\Joelhos_Superiores.dat"
            Case 4
                arquivo_dat = "C:\Hidra2000\Dat\Junções_45.dat"
            Case 5
                arquivo_dat = "C:\Hidra2000\Dat\Junções_90.dat"
            Case 6
                arquivo_dat = "C:\Hidra2000\Dat\Reduções.dat"
            Case 7
                arquivo_dat = "C:\Hidra2000\Dat\Tês_Simples.dat"
            Case 8
                arquivo_dat = "C:\Hidra2000\Dat\Tês_Duplos.dat"
            Case 9
                arquivo_dat = "C:\Hidra2000\Dat\Curvas.dat"
        End Select
        ' Hide the old preview, empty the item list and forget the old item first, so a family
        ' with no catalog file leaves nothing stale on screen or in plotagem.
        img_conexao.Visible = False
        list_item.Items.Clear()
        plotagem = ""
        If Dir(arquivo_dat, vbNormal) = "" Then Exit Sub
        Dim num_arquivo As Short
        Dim linha As String
        num_arquivo = CShort(FreeFile())
        FileOpen(num_arquivo, arquivo_dat, OpenMode.Input)
        ' Each line of the catalog file becomes one item, and that text is later both the preview
        ' file name and the value returned to the script.
        Do While Not EOF(num_arquivo)
            linha = LineInput(num_arquivo)
            list_item.Items.Add(linha)
        Loop
        FileClose(num_arquivo)
    End Sub

    Private Sub list_item_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_item.SelectedIndexChanged
        Dim peça As String = CStr(list_item.SelectedItem)
        ' The preview is the GIF named after the item, so item X shows X.gif; with no such file
        ' the picture stays hidden, but the item is still taken.
        If Dir("c:\Hidra2000\Png\" & peça & ".gif", vbNormal) <> "" Then
            If img_conexao.Image IsNot Nothing Then img_conexao.Image.Dispose()
            img_conexao.Image = Image.FromFile("C:\Hidra2000\Png\" & peça & ".gif")
            img_conexao.Refresh()
            img_conexao.Visible = True
        End If
        plotagem = peça
    End Sub

    ''' <summary>
    ''' Reset on every load so choices from an earlier call can't satisfy the Prosseguir check.
    ''' </summary>
    Private Sub Conexoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ret_int = -1
        plotagem = ""
    End Sub

    Private Sub btn_prosseguir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prosseguir.Click
        ' Close only once both a family (ret_int of 0 or more) and an item (non-empty plotagem)
        ' are chosen; otherwise the click does nothing.
        If ret_int > -1 And Len(plotagem) > 0 Then Me.Close()
    End Sub
End Class
