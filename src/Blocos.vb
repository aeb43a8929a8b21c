''' <summary>
''' Holds the block names in marray and shares ret_int, continuar and plotagem with the rest of the
''' add-in. Load resets ret_int and copies plotagem into the combo. Each picture click sets ret_int
''' to its 0-based slot. The combo writes plotagem back. The Prosseguir and Cancelar buttons set
''' continuar before closing, so these are the values the caller finds once the form is gone.
''' </summary>
Public Class Blocos
    '
    ' array de bloco
    Private marray(35) As String
    '
    Private Sub Blocos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' nlin2 is first the loop index for clearing marray, then the next slot to fill while
        ' reading, so it ends as the count of stored names, never above 36.
        Dim num_arquivo As Int16
        Dim nlin2 As Int16
        Dim str_img As String
        Dim f As String
        '
        ' inicializar o retorno
        ret_int = -1
        '
        ' inicializar o combo da escala
        ComboBox1.Text = plotagem
        '
        ' carregar os blocos na lista
        If Dir("C:\Hidra2000\Dat\Blocos_01.dat") <> "" Then
            ' FreeFile gives the next unused file number, and FileOpen, EOF, LineInput and
            ' FileClose below must all use that same number.
            num_arquivo = FreeFile()
            '
            ' inicializar o array
            For nlin2 = 0 To 35
                ' Clearing to "" happens only when the list file exists; without it every slot
                ' keeps Nothing and every picture stays blank.
                marray(nlin2) = ""
            Next
            '
            ' ler o arquivo
            nlin2 = 0
            ' Each LineInput returns one whole line without its line break, and that text is used
            ' unchanged both as the block name and as the image file name.
            FileOpen(num_arquivo, "C:\Hidra2000\Dat\Blocos_01.dat", OpenMode.Input)
            ' The loop runs to the end of the file, so an empty file leaves nlin2 at 0 and all 36
            ' slots at "".
            Do While Not EOF(num_arquivo)
                f = LineInput(num_arquivo)
                If nlin2 < 36 Then
                    marray(nlin2) = f
                    ' imagem do bloco
                    str_img = "C:\Hidra2000\Bmp\" + f + ".png"
                    ' Dir returns "" when no file matches, so a name with no PNG leaves its
                    ' picture empty. The slot still counts because nlin2 advances below either
                    ' way, which keeps picture N tied to marray(N-1).
                    If Dir(str_img) <> "" Then
                        ' Maps slot to picture: 0 goes to BlockImage1 and 35 to BlockImage36, the
                        ' reverse of what the click handlers do. With three lines A, B and C, the
                        ' files A.png, B.png and C.png fill BlockImage1 to BlockImage3 and the
                        ' other 33 pictures stay empty.
                        Select Case nlin2
                            Case 0
                                ' Image.FromFile loads the PNG into the picture; an unreadable or
                                ' non-image file raises an exception here, and Load does not catch
                                ' it.
                                BlockImage1.Image = Image.FromFile(str_img)
                            Case 1
                                BlockImage2.Image = Image.FromFile(str_img)
                            Case 2
                                BlockImage3.Image = Image.FromFile(str_img)
                            Case 3
                                BlockImage4.Image = Image.FromFile(str_img)
                            Case 4
                                BlockImage5.Image = Image.FromFile(str_img)
                            Case 5
                                BlockImage6.Image = Image.FromFile(str_img)
                            Case 6
                                BlockImage7.Image = Image.FromFile(str_img)
                            Case 7
                                BlockImage8.Image = Image.FromFile(str_img)
                            Case 8
                                BlockImage9.Image = Image.FromFile(str_img)
                            Case 9
                                BlockImage10.Image = Image.FromFile(str_img)
                            Case 10
                                BlockImage11.Image = Image.FromFile(str_img)
                            Case 11
                                BlockImage12.Image = Image.FromFile(str_img)
                            Case 12
                                BlockImage13.Image = Image.FromFile(str_img)
                            Case 13
                                BlockImage14.Image = Image.FromFile(str_img)
                            Case 14
                                BlockImage15.Image = Image.FromFile(str_img)
                            Case 15
                                BlockImage16.Image = Image.FromFile(str_img)
                            Case 16
                                BlockImage17.Image = Image.FromFile(str_img)
                            Case 17
                                BlockImage18.Image = Image.FromFile(str_img)
                            Case 18
                                BlockImage19.Image = Image.FromFile(str_img)
                            Case 19
                                BlockImage20.Image = Image.FromFile(str_img)
                            Case 20
                                BlockImage21.Image = Image.FromFile(str_img)
                            Case 21
                                BlockImage22.Image = Image.FromFile(str_img)
                            Case 22
                                BlockImage23.Image = Image.FromFile(str_img)
                            Case 23
                                BlockImage24.Image = Image.FromFile(str_img)
                            Case 24
                                BlockImage25.Image = Image.FromFile(str_img)
                            Case 25
                                BlockImage26.Image = Image.FromFile(str_img)
                            Case 26
                                BlockImage27.Image = Image.FromFile(str_img)
                            Case 27
                                BlockImage28.Image = Image.FromFile(str_img)
                            Case 28
                                BlockImage29.Image = Image.FromFile(str_img)
                            Case 29
                                BlockImage30.Image = Image.FromFile(str_img)
                            Case 30
                                BlockImage31.Image = Image.FromFile(str_img)
                            Case 31
                                BlockImage32.Image = Image.FromFile(str_img)
                            Case 32
                                BlockImage33.Image = Image.FromFile(str_img)
                            Case 33
                                BlockImage34.Image = Image.FromFile(str_img)
                            Case 34
                                BlockImage35.Image = Image.FromFile(str_img)
                            Case 35
                                BlockImage36.Image = Image.FromFile(str_img)
                        End Select
                    End If
                    ' The increment sits outside the image check but inside the 36 cap, so it
                    ' counts every stored line whether or not its image was found.
                    nlin2 = nlin2 + 1
                End If
            Loop
            ' Closing releases the file number so later FreeFile calls can hand it out again.
            FileClose(num_arquivo)
        End If
    End Sub

    ''' <summary>
    ''' Sets continuar to False and leaves ret_int as it is, so a block clicked before cancelling is
    ''' still in ret_int; continuar is what tells the caller the dialog was cancelled.
    ''' </summary>
    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        continuar = False
        Me.Close()
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Shows instructions only; the selected block, the scale factor and the plot scale are
        ' left as they are.
        MsgBox("Como usar:" + vbCrLf + vbCrLf + vbCrLf + "Selecione o bloco desejado clicando sobre a imagem deste bloco. Informe a escala relativa e tecle o botão ""Prosseguir"". Siga as instruções no prompt de comandos do AutoCAD", MsgBoxStyle.Exclamation, "Northwind Tools")
    End Sub

    ''' <summary>
    ''' Each picture handler stores its slot in ret_int (picture N gives N-1) and shows marray at
    ''' that slot in lbl_bloco, replacing the instruction text. Clicking another picture just
    ''' overwrites the previous pick.
    ''' </summary>
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage1.Click
        ret_int = 0
        lbl_bloco.Text = marray(0)
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage2.Click
        ret_int = 1
        lbl_bloco.Text = marray(1)
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage3.Click
        ret_int = 2
        lbl_bloco.Text = marray(2)
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage4.Click
        ret_int = 3
        lbl_bloco.Text = marray(3)
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage5.Click
        ret_int = 4
        lbl_bloco.Text = marray(4)
    End Sub

    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage6.Click
        ret_int = 5
        lbl_bloco.Text = marray(5)
    End Sub

    ''' <summary>
    ''' BlockImage7 heads the second column. Pictures run top to bottom, six per column, so the
    ''' seventh line of the list is at the top of the second column, not on the first row.
    ''' </summary>
    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage7.Click
        ret_int = 6
        lbl_bloco.Text = marray(6)
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage8.Click
        ret_int = 7
        lbl_bloco.Text = marray(7)
    End Sub

    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage9.Click
        ret_int = 8
        lbl_bloco.Text = marray(8)
    End Sub

    Private Sub b10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage10.Click
        ret_int = 9
        lbl_bloco.Text = marray(9)
    End Sub

    Private Sub b11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage11.Click
        ret_int = 10
        lbl_bloco.Text = marray(10)
    End Sub

    Private Sub b12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage12.Click
        ret_int = 11
        lbl_bloco.Text = marray(11)
    End Sub

    Private Sub b13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage13.Click
        ret_int = 12
        lbl_bloco.Text = marray(12)
    End Sub

    Private Sub b14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage14.Click
        ret_int = 13
        lbl_bloco.Text = marray(13)
    End Sub

    Private Sub b15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage15.Click
        ret_int = 14
        lbl_bloco.Text = marray(14)
    End Sub

    Private Sub b16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage16.Click
        ret_int = 15
        lbl_bloco.Text = marray(15)
    End Sub

    Private Sub b17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage17.Click
        ret_int = 16
        lbl_bloco.Text = marray(16)
    End Sub

    Private Sub b18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage18.Click
        ret_int = 17
        lbl_bloco.Text = marray(17)
    End Sub

    Private Sub b19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage19.Click
        ret_int = 18
        lbl_bloco.Text = marray(18)
    End Sub

    Private Sub b20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage20.Click
        ret_int = 19
        lbl_bloco.Text = marray(19)
    End Sub

    Private Sub b21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage21.Click
        ret_int = 20
        lbl_bloco.Text = marray(20)
    End Sub

    Private Sub b22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage22.Click
        ret_int = 21
        lbl_bloco.Text = marray(21)
    End Sub

    Private Sub b23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage23.Click
        ret_int = 22
        lbl_bloco.Text = marray(22)
    End Sub

    Private Sub b24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage24.Click
        ret_int = 23
        lbl_bloco.Text = marray(23)
    End Sub

    Private Sub b25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage25.Click
        ret_int = 24
        lbl_bloco.Text = marray(24)
    End Sub

    Private Sub b26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage26.Click
        ret_int = 25
        lbl_bloco.Text = marray(25)
    End Sub

    Private Sub b27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage27.Click
        ret_int = 26
        lbl_bloco.Text = marray(26)
    End Sub

    Private Sub b28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage28.Click
        ret_int = 27
        lbl_bloco.Text = marray(27)
    End Sub

    Private Sub b29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage29.Click
        ret_int = 28
        lbl_bloco.Text = marray(28)
    End Sub

    Private Sub b30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage30.Click
        ret_int = 29
        lbl_bloco.Text = marray(29)
    End Sub

    Private Sub b31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage31.Click
        ret_int = 30
        lbl_bloco.Text = marray(30)
    End Sub

    Private Sub b32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage32.Click
        ret_int = 31
        lbl_bloco.Text = marray(31)
    End Sub

    Private Sub b33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage33.Click
        ret_int = 32
        lbl_bloco.Text = marray(32)
    End Sub

    Private Sub b34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage34.Click
        ret_int = 33
        lbl_bloco.Text = marray(33)
    End Sub

    Private Sub b35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage35.Click
        ret_int = 34
        lbl_bloco.Text = marray(34)
    End Sub

    ''' <summary>
    ''' Slot 35 is the highest index marray holds, matching the cap of 36 lines in Load.
    ''' </summary>
    Private Sub b36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockImage36.Click
        ret_int = 35
        lbl_bloco.Text = marray(35)
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, scale text first and selection last. Each failure exits with
    ''' the form still open, so the user must press Prosseguir again after any correction.
    ''' </summary>
    Private Sub btn_prosseguir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prosseguir.Click
        '
        If IsNumeric(txt_escala.Text) = False Then
            ' A non-numeric entry such as "abc" is replaced by the Double 1.0 converted to text,
            ' which shows as 1, with no message.
            txt_escala.Text = 1.0
            Exit Sub
        End If
        '
        If txt_escala.Text <= 0 Then
            ' Reached when the numeric text is zero or negative, for example "0" or "-2";
            ' IsNumeric has already passed, so the comparison converts the text without failing.
            ' The box resets to 1 and the form stays open.
            txt_escala.Text = 1.0
            Exit Sub
        End If
        '
        If ret_int = -1 Then
            ' ret_int is still -1 only if no picture was clicked since Load reset it.
            MsgBox("Atenção:" + vbCrLf + vbCrLf + vbCrLf + "Selecione o bloco antes de tentar avançar para o próximo passo...", MsgBoxStyle.Critical, "Northwind Tools")
            Exit Sub
        End If
        '
        continuar = True
        ' Closing only after continuar is True means the caller finds continuar True, ret_int
        ' between 0 and 35, and txt_escala holding numeric text above zero.
        Me.Close()
    End Sub

    Private Sub disposando()
        '
        BlockImage1.Dispose()
        BlockImage1.Image = Nothing
        BlockImage1.Dispose()
        BlockImage2.Dispose()
        BlockImage2.Image = Nothing
        BlockImage3.Dispose()
        BlockImage3.Image = Nothing
        BlockImage4.Dispose()
        BlockImage4.Image = Nothing
        BlockImage5.Dispose()
        BlockImage5.Image = Nothing
        BlockImage6.Dispose()
        BlockImage6.Image = Nothing
        BlockImage7.Dispose()
        BlockImage7.Image = Nothing
        BlockImage8.Dispose()
        BlockImage8.Image = Nothing
        BlockImage9.Dispose()
        BlockImage9.Image = Nothing
        BlockImage10.Dispose()
        BlockImage10.Image = Nothing
        BlockImage11.Dispose()
        BlockImage11.Image = Nothing
        BlockImage12.Dispose()
        BlockImage12.Image = Nothing
        BlockImage13.Dispose()
        BlockImage13.Image = Nothing
        BlockImage14.Dispose()
        BlockImage14.Image = Nothing
        BlockImage15.Dispose()
        BlockImage15.Image = Nothing
        BlockImage16.Dispose()
        BlockImage16.Image = Nothing
        BlockImage17.Dispose()
        BlockImage17.Image = Nothing
        BlockImage18.Dispose()
        BlockImage18.Image = Nothing
        BlockImage19.Dispose()
        BlockImage19.Image = Nothing
        BlockImage20.Dispose()
        BlockImage20.Image = Nothing
        BlockImage21.Dispose()
        BlockImage21.Image = Nothing
        BlockImage22.Dispose()
        BlockImage22.Image = Nothing
        BlockImage23.Dispose()
        BlockImage23.Image = Nothing
        BlockImage24.Dispose()
        BlockImage24.Image = Nothing
        BlockImage25.Dispose()
        BlockImage25.Image = Nothing
        BlockImage26.Dispose()
        BlockImage26.Image = Nothing
        BlockImage27.Dispose()
        BlockImage27.Image = Nothing
        BlockImage28.Dispose()
        BlockImage28.Image = Nothing
        BlockImage29.Dispose()
        BlockImage29.Image = Nothing
        BlockImage30.Dispose()
        BlockImage30.Image = Nothing
        BlockImage31.Dispose()
        BlockImage31.Image = Nothing
        BlockImage32.Dispose()
        BlockImage32.Image = Nothing
        BlockImage33.Dispose()
        BlockImage33.Image = Nothing
        BlockImage34.Dispose()
        BlockImage34.Image = Nothing
        BlockImage35.Dispose()
        BlockImage35.Image = Nothing
        BlockImage36.Dispose()
        BlockImage36.Image = Nothing
        '
    End Sub

    ''' <summary>
    ''' SelectedItem is a list entry such as "1:50". Writing it back to plotagem means the next Load
    ''' starts the combo on that entry, since Load copies plotagem into ComboBox1.Text.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        '
        plotagem = ComboBox1.SelectedItem
        '
    End Sub
End Class
