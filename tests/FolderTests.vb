''' <summary>Tests of the image folder: choose, list, show, adjust, pan, refresh, watch, clear.</summary>
Public Class FolderTests
    Inherits Ui

    ''' <summary>
    ''' The list box's items as plain strings, so a whole listing, placeholder included, can be
    ''' compared with one array.
    ''' </summary>
    Private Function Listed() As String()
        Return Main.Lista_Arquivos.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' The program lists full paths, not bare names, so expected entries are built the same way.
    ''' </summary>
    Private Function InFolder(ByVal name As String) As String
        Return IO.Path.Combine(Folder, name)
    End Function

    ''' <summary>
    ''' Each of the three triggers must open the folder dialog. The answerer timer puts Chosen into
    ''' the dialog as it answers OK, so the path reaches the text box, the saved Diretorio setting
    ''' and the listing.
    ''' </summary>
    <Fact>
    Public Sub Button10_a_key_or_a_click_in_the_box_chooses_the_folder_saves_and_lists_it_and_a_cancel_says_so()
        Jpeg("a.jpg", 40, 30)
        Start()
        Chosen = Folder
        For Each choose As Action In {Sub() Main.Button10.PerformClick(),
                                      Sub() Raise(Main.Txt_diretorio, "OnKeyPress", New KeyPressEventArgs("c"c)),
                                      Sub() Raise(Main.Txt_diretorio, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))}
            ' The dialog starts with no folder; Chosen is picked in it.
            Main.ProcuraPasta.SelectedPath = ""
            ' Clearing the box before each pass makes every trigger prove that it filled the box
            ' itself, not the pass before it.
            Main.Txt_diretorio.Text = ""
            choose()

            Assert.Equal(Folder, Main.Txt_diretorio.Text)
            Assert.Equal(Folder, MySettings.Default.Diretorio)
            Assert.Equal({InFolder("a.jpg")}, Listed())
        Next

        ' With Cancel the dialog gives back no folder, and the program reports this as a loading
        ' error box.
        Answer = DialogResult.Cancel
        Main.Button10.PerformClick()
        Assert.Equal("Ocorreu um erro ao carregar o diretório!", Boxes.Last())
    End Sub

    <Fact>
    Public Sub The_list_holds_the_jpegs_in_name_order_and_shows_the_last_or_a_chosen_one()
        ' b.jpg is written before a.jpg, and notes.txt sits beside them. So the listed order comes
        ' from the names, and only the .jpg files are listed.
        Jpeg("b.jpg", 300, 200)
        Jpeg("a.jpg", 120, 80)
        IO.File.WriteAllText(InFolder("notes.txt"), "")
        MySettings.Default.Diretorio = Folder
        Start()

        Assert.Equal({InFolder("a.jpg"), InFolder("b.jpg")}, Listed())
        ' The last entry, b.jpg, starts selected. The main picture is scaled to 270 by 270, while
        ' the thumbnail keeps the file's own 300 by 200.
        Assert.Equal(1, Main.Lista_Arquivos.SelectedIndex)
        Assert.Equal("2", Main.Lb_Quant_img.Text)
        Assert.Equal("2", Main.txt_quant.Text)
        Assert.Equal("b.jpg", Main.Lb_Nomeimagem.Text)
        Assert.Equal("300 x 200", Main.Lb_Res_Lar.Text & " x " & Main.Lb_Res_Alt.Text)
        Assert.Equal(New Size(270, 270), Main.Img_Principal.Image.Size)
        Assert.Equal(New Size(300, 200), Main.Miniatura.Image.Size)

        ' Setting the index alone reloads the labels and the thumbnail for a.jpg.
        Main.Lista_Arquivos.SelectedIndex = 0
        Assert.Equal("120 x 80", Main.Lb_Res_Lar.Text & " x " & Main.Lb_Res_Alt.Text)
        Assert.Equal(New Size(120, 80), Main.Miniatura.Image.Size)
    End Sub

    <Fact>
    Public Sub An_empty_or_missing_folder_lists_the_placeholder_and_shows_nothing()
        ' Folder is still empty here, so the first start already lists only the placeholder and
        ' counts 0.
        MySettings.Default.Diretorio = Folder
        Start()
        Assert.Equal({"Nenhum Arquivo foi encontrado"}, Listed())
        Assert.Equal("0", Main.txt_quant.Text)

        ' A path that does not exist, loaded with Button5, ends the same way: the placeholder is
        ' selected, both pictures are cleared and the width label goes back to "0000".
        Main.Txt_diretorio.Text = InFolder("missing")
        Main.Button5.PerformClick()

        Assert.Equal({"Nenhum Arquivo foi encontrado"}, Listed())
        Assert.Equal(0, Main.Lista_Arquivos.SelectedIndex)
        Assert.Null(Main.Img_Principal.Image)
        Assert.Null(Main.Miniatura.Image)
        Assert.Equal("0000", Main.Lb_Res_Lar.Text)
    End Sub

    <Fact>
    Public Sub The_adjust_arrows_shift_the_block_shown_by_fractions_of_the_picture_and_save_them()
        ' Only the top left quarter is black; the block's centre starts on its corner (200, 200).
        Jpeg("q.jpg", 400, 400, Sub(g) g.FillRectangle(Brushes.Black, 0, 0, 200, 200))
        MySettings.Default.Diretorio = Folder
        Start()
        Dim before As Bitmap = Main.Img_Principal.Image
        Assert.True(before.GetPixel(130, 70).GetBrightness() < 0.5)
        Assert.True(before.GetPixel(70, 130).GetBrightness() < 0.5)

        ' Ten clicks of each arrow carry both offsets to 0.02, so each click adds 0.002. The
        ' offsets live in the texts of btn_cima and btn_esquerda, and those texts are saved as the
        ' settings.
        For i As Integer = 1 To 10
            Main.btn_baixo.PerformClick()
            Main.btn_direita.PerformClick()
        Next

        Assert.Equal(0.02, CDbl(Main.btn_cima.Text), 9)
        Assert.Equal(0.02, CDbl(Main.btn_esquerda.Text), 9)
        Assert.Equal(Main.btn_cima.Text, MySettings.Default.ajusta_cima)
        Assert.Equal(Main.btn_esquerda.Text, MySettings.Default.Ajusta_Esq)
        ' 0.02 of 400 is 8 pixels: the block now starts 8 pixels further right and down.
        Dim after As Bitmap = Main.Img_Principal.Image
        Assert.True(after.GetPixel(130, 70).GetBrightness() > 0.5)
        Assert.True(after.GetPixel(70, 130).GetBrightness() > 0.5)
    End Sub

    <Fact>
    Public Sub The_thumbnail_pans_five_pixels_a_step_within_its_bounds()
        Start()
        ' Button8 and Button13 move the thumbnail's Top, and Button15 and Button14 its Left. Each
        ' click moves it five pixels, as in -76 to -71.
        Main.Button8.PerformClick()
        Assert.Equal(-57, Main.Miniatura.Top)
        Main.Button15.PerformClick()
        Assert.Equal(-76, Main.Miniatura.Left)
        Main.Button14.PerformClick()
        Assert.Equal(-71, Main.Miniatura.Left)

        ' From -57, twelve steps of 5 reach 3, and twenty would pass it. Ending at 3 shows the pan
        ' stops at that bound.
        For i As Integer = 1 To 20
            Main.Button13.PerformClick()
        Next
        Assert.Equal(3, Main.Miniatura.Top)
    End Sub

    <Fact>
    Public Sub The_timed_refresh_counts_down_reloads_when_full_and_turns_off()
        Jpeg("a.jpg", 40, 30)
        MySettings.Default.Diretorio = Folder
        Start()
        ' Index 1 sets a 15000 ms period. Each T_Atualiza_Auto tick counts the label down from 15
        ' and fills the progress bar by one.
        Main.CB_Tempo.SelectedIndex = 1
        Assert.Equal(15000, Main.Timer2.Interval)

        Raise(Main.T_Atualiza_Auto, "OnTick")
        Assert.Equal("14", Main.LB_Tempo.Text)
        Assert.Equal(1, Main.PB_Atualiza.Value)
        ' b.jpg appears after the first tick but is only listed on the fifteenth. That is when the
        ' countdown runs out, the folder reloads, and the label resets to "15" with an empty bar.
        Jpeg("b.jpg", 40, 30)
        For i As Integer = 2 To 14
            Raise(Main.T_Atualiza_Auto, "OnTick")
        Next
        Assert.Equal(1, Listed().Length)
        Raise(Main.T_Atualiza_Auto, "OnTick")

        Assert.Equal(2, Listed().Length)
        Assert.Equal("15", Main.LB_Tempo.Text)
        Assert.Equal(0, Main.PB_Atualiza.Value)
        ' Index 0 turns the timed refresh off, and the next tick reports this in Label12.
        Main.CB_Tempo.SelectedIndex = 0
        Raise(Main.T_Atualiza_Auto, "OnTick")
        Assert.Equal("Atualização por tempo está desativada", Main.Label12.Text)
    End Sub

    <Fact>
    Public Sub Watching_the_folder_reloads_on_a_new_jpeg_and_locks_the_timed_refresh()
        Jpeg("a.jpg", 40, 30)
        MySettings.Default.Diretorio = Folder
        Start()
        ' Turning on CK_Auto resets the timed choice to index 0 and disables it. One tick then
        ' sees the new file, relists the folder and shows b.jpg, the last entry, which its width
        ' of 50 identifies.
        Main.CB_Tempo.SelectedIndex = 2
        Main.CK_Auto.Checked = True

        Jpeg("b.jpg", 50, 30)
        Raise(Main.T_Atualiza_Auto, "OnTick")

        Assert.Equal({InFolder("a.jpg"), InFolder("b.jpg")}, Listed())
        Assert.Equal("50", Main.Lb_Res_Lar.Text)
        Assert.Equal(0, Main.CB_Tempo.SelectedIndex)
        Assert.False(Main.CB_Tempo.Enabled)
    End Sub

    <Fact>
    Public Sub Button3_deletes_every_jpeg_only_when_the_answer_is_yes()
        Jpeg("a.jpg", 40, 30)
        Jpeg("b.jpg", 40, 30)
        IO.File.WriteAllText(InFolder("notes.txt"), "")
        MySettings.Default.Diretorio = Folder
        Start()

        ' No leaves both images in place. Yes deletes only the *.jpg files, keeps notes.txt, and
        ' relists the folder as the placeholder with a count of "0".
        Answer = DialogResult.No
        Main.Button3.PerformClick()
        Assert.Equal("Tem certeza que deseja apagar todas imagens?", Boxes.Last())
        Assert.Equal(2, IO.Directory.GetFiles(Folder, "*.jpg").Length)

        Answer = DialogResult.Yes
        Main.Button3.PerformClick()
        Assert.Empty(IO.Directory.GetFiles(Folder, "*.jpg"))
        Assert.True(IO.File.Exists(InFolder("notes.txt")))
        Assert.Equal({"Nenhum Arquivo foi encontrado"}, Listed())
        Assert.Equal("0", Main.Lb_Quant_img.Text)
    End Sub

End Class
