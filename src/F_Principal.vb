''' <summary>
''' Runs a borderless main window that lists the JPEG files of a chosen folder, shows a 270 x 270
''' crop of the selected one beside a movable thumbnail, and turns clicks on the crop into an angle
''' around its centre, with its sine and cosine. Markers and lines are drawn on Linha, a separate
''' overlay form that is kept at this form's position plus (14, 121), the same offset subtracted
''' from screen coordinates to get picture pixels. Right-clicks place up to four markers joined in
''' pairs by two lines, while other clicks measure. Several timers share the work: one watches the
''' folder or counts down a timed reload, one fades the overlay, and one counts down a usage limit
''' when VIP is unchecked, first locking the extra-line features and finally exiting. Much of the
''' shared state lives in control properties, such as numbers kept in Text and colours kept in
''' button BackColor.
''' </summary>
Public Class F_Principal

    ''' <summary>
    ''' Holds the form position minus the cursor's screen position, captured on a left press. Adding
    ''' it to the cursor during the drag keeps the grabbed point under the cursor: form at (300,
    ''' 200) and a press at (350, 230) give (-50, -30), and a cursor at (400, 260) then puts the
    ''' form at (350, 230).
    ''' </summary>
    Private mv As MoveForm ' Instance of our structure

    Public Structure MoveForm
        Public X As Integer
        Public Y As Integer
    End Structure
    Dim tempo_r As DateTime = "00:00:00"

    ' Event -> Mouse Down (When the mouse is pressed on the form)
    Private Sub F_Principal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' Only the left button starts a drag. Other buttons leave mv as it was, and MouseMove
        ' ignores them as well.
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        ' Compute x and y offset
        mv.X = Me.Left - MousePosition.X
        mv.Y = Me.Top - MousePosition.Y

        ' Change the cursor to the "Go Ahead" cursor
        Me.Cursor = Cursors.NoMove2D
    End Sub

    ' Event -> Mouse Move (Dragging the form with the left button)
    Private Sub F_Principal_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        ' A move with no left button held does nothing, so hovering never moves the window.
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        ' Move the form (We need both X and Y coordinates)
        Me.Left = mv.X + MousePosition.X
        Me.Top = mv.Y + MousePosition.Y


        ' TESTES PARA MOVER A LINHA AUXILIAR JUNTO COM P PRINCIPAL
        Linha.Left = Me.Left + 14
        Linha.Top = Me.Top + 121

    End Sub

    ''' <summary>
    ''' MouseEnter and MouseHover both swap in the highlighted image and MouseLeave restores the
    ''' plain one. The minimise and tray buttons follow the same pattern.
    ''' </summary>
    Private Sub btn_fecha_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Fecha2.MouseEnter, Btn_Fecha2.MouseHover

        Btn_Fecha2.Image = My.Resources.barra_fecha2

    End Sub
    Private Sub btn_fecha_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Fecha2.MouseLeave

        Btn_Fecha2.Image = My.Resources.barra_fecha

    End Sub
    Private Sub btn_fecha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Fecha2.Click

        ' The tray icon is hidden before exiting so that it does not linger in the notification
        ' area after the process ends.
        Minimiza_Tray.Visible = False
        ' ExitThread ends this thread's message loop and closes all of its forms, Linha included.
        Application.ExitThread()

    End Sub
    Private Sub btn_minimiza_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_minimiza2.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub
    Private Sub btn_minimiza_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_minimiza2.MouseEnter, btn_minimiza2.MouseHover

        btn_minimiza2.Image = My.Resources.barra_minimiza2

    End Sub
    Private Sub btn_minimiza_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_minimiza2.MouseLeave

        btn_minimiza2.Image = My.Resources.barra_minimiza

    End Sub
    Private Sub PictureBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btn_tray_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_tray2.MouseHover, btn_tray2.MouseEnter

        btn_tray2.Image = My.Resources.barra_compac2

    End Sub
    Private Sub btn_tray_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_tray2.MouseLeave

        btn_tray2.Image = My.Resources.barra_compac

    End Sub
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btn_procurapasta_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Rebuilds the list from the folder and shows the selected picture again.
        Carregalista()
        carregaIMG()
    End Sub
    Private Sub Lista_Arquivos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lista_Arquivos.SelectedIndexChanged

        ' This runs before the placeholder check, so the picture panes are refreshed even for the
        ' placeholder entry, which carregaIMG clears because it is not an existing file.
        carregaIMG()
        ' The placeholder text is not a path, and Image.FromFile would throw on it, so no size is
        ' read for it.
        If Lista_Arquivos.Text = "Nenhum Arquivo foi encontrado" Then
        Else
            ' The file is opened a second time only to read its size. Using releases it straight
            ' away.
            Using imagem As Image = System.Drawing.Image.FromFile(Lista_Arquivos.Text)
                Lb_Res_Lar.Text = imagem.Width
                Lb_Res_Alt.Text = imagem.Height
            End Using
        End If


    End Sub
    ''' <summary>
    ''' Lists the full paths of the *.jpg files in Txt_diretorio's folder, in name order, with their
    ''' count and the last file's name, and selects the last entry so that it is shown. A folder
    ''' with none, or no folder, gives the single entry "Nenhum Arquivo foi encontrado".
    ''' </summary>
    Private Sub Carregalista()
        ' Starts as an empty array so that the length checks below also work when the folder does
        ' not exist.
        Dim arquivos() As String = {}
        If System.IO.Directory.Exists(Txt_diretorio.Text) Then
            arquivos = System.IO.Directory.GetFiles(Txt_diretorio.Text, "*.jpg")
            Array.Sort(arquivos)
        End If

        Lista_Arquivos.Items.Clear()
        If arquivos.Length = 0 Then
            Lista_Arquivos.Items.Add("Nenhum Arquivo foi encontrado")
            Lb_Nomeimagem.Text = " "
        Else
            Lista_Arquivos.Items.AddRange(arquivos)
            Lb_Nomeimagem.Text = System.IO.Path.GetFileName(arquivos(arquivos.Length - 1))
        End If
        ' txt_quant keeps this count as text. T_Atualiza_Auto_Tick compares the folder's current
        ' count with it to detect new files.
        Lb_Quant_img.Text = arquivos.Length
        txt_quant.Text = arquivos.Length
        ' After Clear there is at least one item, so the index is 0 or more. Selecting the last
        ' entry changes the selection from none and raises Lista_Arquivos_SelectedIndexChanged,
        ' which loads that picture and its size.
        Lista_Arquivos.SelectedIndex = Lista_Arquivos.Items.Count - 1

    End Sub
    ''' <summary>
    ''' Shows the selected file: the whole picture in Miniatura, and in Img_Principal a 270 x 270
    ''' block at the picture's own scale, centred on its middle moved by the fractions of its width
    ''' (btn_esquerda.Text) and height (btn_cima.Text). The picture is copied and the file closed,
    ''' so it is not held open; the copy is 32 bpp, which Mono's PictureBox draws (it draws no 24 bpp
    ''' JPEG). With no file selected both are cleared.
    ''' </summary>
    Private Sub carregaIMG()
        Img_Principal.Image = Nothing
        Miniatura.Image = Nothing
        ' Both the placeholder entry and a path that has since disappeared fail this check,
        ' leaving both panes empty.
        If Not System.IO.File.Exists(Lista_Arquivos.Text) Then Exit Sub

        Dim imagem As Bitmap
        Using arquivo As Image = Image.FromFile(Lista_Arquivos.Text)
            imagem = New Bitmap(arquivo)
        End Using
        ' Example: a 1000 x 800 picture with fractions 0 across and 0.01 down gives a centre of
        ' (500, 408), so the source block is the 270 x 270 square starting at (365, 273).
        Dim centro_x As Double = imagem.Width / 2 + btn_esquerda.Text * imagem.Width
        Dim centro_y As Double = imagem.Height / 2 + btn_cima.Text * imagem.Height
        Dim bloco As New Bitmap(270, 270)
        Using g As Graphics = Graphics.FromImage(bloco)
            ' Rectangle takes integers, so VB rounds the Double corner values. Any part of the
            ' source square outside the picture draws nothing, leaving that part of the new bitmap
            ' empty.
            g.DrawImage(imagem, New Rectangle(0, 0, 270, 270), New Rectangle(centro_x - 135, centro_y - 135, 270, 270), GraphicsUnit.Pixel)
        End Using
        Img_Principal.Image = bloco
        ' The full copy stays alive as Miniatura's image, and its position inside the panel is
        ' changed by Button8, Button13, Button14 and Button15.
        Miniatura.Image = imagem

    End Sub
    ''' <summary>
    ''' Deletes every *.jpg file of Txt_diretorio's folder (Button3 has already asked), then
    ''' reloads the list.
    ''' </summary>
    Private Sub apaga_todos()
        If System.IO.Directory.Exists(Txt_diretorio.Text) Then
            For Each arquivo As String In System.IO.Directory.GetFiles(Txt_diretorio.Text, "*.jpg")
                System.IO.File.Delete(arquivo)
            Next
        End If
        ' Reloading after the deletions resets the list to the placeholder and the stored count to
        ' zero.
        Carregalista()

    End Sub
    Private Sub F_Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without VIP, the folder watch, Button3, Button6, Button9 and GroupBox1 are turned off
        ' and the usage countdown in Timer_tempo_Tick is started.
        If VIP.Checked = False Then
            CK_Auto.Enabled = False
            CK_Auto.Checked = False
            Button3.BackColor = Color.Transparent
            Button6.BackColor = Color.Transparent
            Button9.BackColor = Color.Transparent
            Button3.Enabled = False
            Button6.Enabled = False
            Button9.Enabled = False
            GroupBox1.Enabled = False
            Timer_tempo.Enabled = True
            Timer_tempo.Enabled = True
            MsgBox("Alguns recursos foram desativados, São exclusividade de úsuarios VIP", MsgBoxStyle.Information, "Aviso")


        Else
            MsgBox("Obrigado por ser VIP, Todos recursos estão ativos", MsgBoxStyle.Information, "Aviso")
            ' With VIP, the usage countdown never runs.
            Timer_tempo.Enabled = False
        End If

        Carregalista()
        carregaIMG()
        ' Without colour-key transparency (Mono's X11) the overlay Linha takes the picture's mouse.
        AddHandler Linha.ShapeContainer1.MouseDown, AddressOf Img_Principal_MouseDown
        ' These handlers read MousePosition in screen coordinates rather than the event's
        ' location, so they compute the same picture pixel whichever control raised the event.
        AddHandler Linha.ShapeContainer1.MouseMove, AddressOf Img_Principal_MouseMove
        AddHandler Linha.ShapeContainer1.Click, AddressOf Img_Principal_Click
        Minimiza_Tray.Visible = True
        Minimiza_Tray.BalloonTipText = "Ajude nossa Comunidade a Crescer Faça uma Doação"
        Minimiza_Tray.ShowBalloonTip(500)

    End Sub
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim escolha As Integer
        ' ******************  A Janela de confirmação   ****************************
        escolha = MsgBox("Tem certeza que deseja apagar todas imagens?", MsgBoxStyle.YesNo, "Aviso")
        ' ******************  A Janela de confirmação   ****************************
        If escolha = MsgBoxResult.Yes Then
            apaga_todos()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Img_Principal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Img_Principal.Click
        Linha.Linha_IMG.Visible = True
        ' Each ComboBox3 index step is a tenth of opacity: index 7 gives 0.7, and index 0 makes
        ' the overlay fully transparent.
        Linha.Opacity = ComboBox3.SelectedIndex / 10

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The button's BackColor keeps the chosen colour as well as showing it.
            Button1.BackColor = ColorDialog1.Color
            Linha.Linha_IMG.BorderColor = Button1.BackColor
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then


            ' Button2.BackColor is read again on every press in Img_Principal_MouseDown, so it is
            ' the stored colour for both marker lines.
            Button2.BackColor = ColorDialog1.Color
            Linha.Line1.BorderColor = Button2.BackColor
            Linha.Line2.BorderColor = Button2.BackColor

        End If
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Linha.Opacity = ComboBox3.SelectedIndex / 10
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Linha.Opacity = ComboBox3.SelectedIndex / 10
    End Sub
    Private Sub T_Atualiza_Auto_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Atualiza_Auto.Tick


        ' Folder watch and timed reload are kept apart. While the watch is on, CB_Tempo is forced
        ' to index 0 (timed reload off) and locked, and its countdown labels are hidden.
        If CK_Auto.Checked = True Then
            CB_Tempo.SelectedIndex = 0
            CB_Tempo.Enabled = False
            Label12.Visible = False
            LB_Tempo.Visible = False
            lb_mensagem.Text = "A Pasta esta sendo monitorada automaticamente"
            lb_mensagem.Visible = True
        Else
            Label12.Visible = True
            CB_Tempo.Enabled = True
            LB_Tempo.Visible = True
            lb_mensagem.Visible = False
        End If

        If CB_Tempo.SelectedIndex = 0 Then
            Label12.Text = "Atualização por tempo está desativada"
            LB_Tempo.Visible = False
        Else
            Label12.Text = "Atualizar em:"
            LB_Tempo.Visible = True
        End If

        ' While watching, the folder's JPEG files are counted on every tick and the list is
        ' reloaded only when the count rises above the stored one. Example: txt_quant "12" and 13
        ' files trigger a reload, which stores 13. A drop in the count, or a file replaced under
        ' the same count, causes no reload.
        If CK_Auto.Checked = True Then
            PB_Atualiza.Style = ProgressBarStyle.Marquee
            PB_Atualiza.Visible = True
            Label18.Visible = False
            Dim arquivo As String
            Dim cont As Integer = 0
            For Each arquivo In System.IO.Directory.GetFiles(Txt_diretorio.Text, "*.jpg")
                If arquivo = "" Or arquivo = Nothing Then

                Else
                    cont = cont + 1
                End If
            Next
            ' The stored count is text, and VB converts it to a number for this comparison.
            If cont > txt_quant.Text Then
                Carregalista()
                carregaIMG()

            End If
        Else
            PB_Atualiza.Style = ProgressBarStyle.Blocks

        End If

        If CB_Tempo.SelectedIndex = 0 Then
            If CK_Auto.Checked = True Then
                PB_Atualiza.Visible = True
            Else
                PB_Atualiza.Visible = False
                Label18.Visible = False
            End If

        Else
            Label18.Visible = True
            PB_Atualiza.Visible = True
            ' LB_Tempo counts the seconds left, one per tick, while the bar counts up to
            ' Timer2.Interval in seconds. Timer2 only supplies the period, since its own Tick
            ' handler is empty, so each tick of this timer counts as one step.
            LB_Tempo.Text = LB_Tempo.Text - 1

            PB_Atualiza.Maximum = Timer2.Interval / 1000
            PB_Atualiza.Increment(1)
        End If

        ' Example: CB_Tempo index 2 sets Timer2.Interval to 30000, so the bar maximum is 30. After
        ' 30 steps Value is 30, which equals 30.0, so the list reloads, LB_Tempo goes back to 30
        ' and the bar to 0.
        If PB_Atualiza.Value = Timer2.Interval / 1000 Then
            Carregalista()
            carregaIMG()
            LB_Tempo.Text = Timer2.Interval / 1000
            PB_Atualiza.Value = 0
        End If

    End Sub
    Private Sub Img_Principal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Img_Principal.MouseDown
        ' Each press restores the ComboBox3 opacity and restarts the fade, so the overlay is fully
        ' visible again when a measurement is made.
        Linha.Opacity = ComboBox3.SelectedIndex / 10
        Fade_Out_Linha.Enabled = True

        ' The stored line colour is reapplied on every press.
        Linha.Line1.BorderColor = Button2.BackColor
        Linha.Line2.BorderColor = Button2.BackColor

        ' A right-click with extra lines enabled places markers. Every other press, including a
        ' right-click with extra lines off, measures an angle.
        If e.Button = Windows.Forms.MouseButtons.Right And Ck_linha_Extra.Checked = True Then

            If Ck_linha_Extra.Checked = True Then
                Linha.Left = Me.Left + 14
                Linha.Top = Me.Top + 121
            End If

            ' The markers run in a five-step cycle: the first right-click places P_1, the second
            ' P_2 and fixes Line1, the third P_3, the fourth P_4 and fixes Line2, and the fifth
            ' hides all of them. Markers use form-relative coordinates, while the lines use
            ' Linha's coordinates, hence the extra (14, 121).
            If P_1.Visible = True And P_2.Visible = True And P_3.Visible = True And _
              P_4.Visible = True Then
                P_1.Visible = False
                P_2.Visible = False
                P_3.Visible = False
                P_4.Visible = False
                Linha.Line1.Visible = False
                Linha.Line2.Visible = False
            Else

                If P_1.Visible = False Then

                    P_1.Visible = True
                    ' Placing P_1 hides the other three, so a new set always starts from the first
                    ' pair.
                    P_2.Visible = False
                    P_3.Visible = False
                    P_4.Visible = False
                    P_1.Left = MousePosition.X - Me.Left
                    P_1.Top = MousePosition.Y - Me.Top

                Else
                    If P_2.Visible = False Then
                        P_2.Visible = True
                        P_2.Left = MousePosition.X - Me.Left
                        P_2.Top = MousePosition.Y - Me.Top

                        Linha.Line1.Visible = True
                        ' Example: a marker at form position (114, 221) becomes the line point
                        ' (100, 100) inside Linha.
                        Linha.Line1.X1 = P_1.Left - 14
                        Linha.Line1.X2 = P_2.Left - 14
                        Linha.Line1.Y1 = P_1.Top - 121
                        Linha.Line1.Y2 = P_2.Top - 121


                    Else
                        If P_3.Visible = False Then
                            P_3.Visible = True
                            P_3.Left = MousePosition.X - Me.Left
                            P_3.Top = MousePosition.Y - Me.Top
                        Else
                            If P_4.Visible = False Then
                                P_4.Visible = True
                                P_4.Left = MousePosition.X - Me.Left
                                P_4.Top = MousePosition.Y - Me.Top

                                Linha.Line1.Visible = True
                                Linha.Line2.Visible = True

                                Linha.Line2.X1 = P_3.Left - 14
                                Linha.Line2.X2 = P_4.Left - 14
                                Linha.Line2.Y1 = P_3.Top - 121
                                Linha.Line2.Y2 = P_4.Top - 121

                            End If

                        End If
                    End If
                End If
            End If
        Else
            ' The start of Linha_IMG is anchored at the press point in Linha's coordinates.
            If CK_Linha_aux.Checked = True Then
                Linha.Left = Me.Left + 14
                Linha.Top = Me.Top + 121
                Linha.Linha_IMG.X1 = MousePosition.X - Me.Left - 14
                Linha.Linha_IMG.Y1 = MousePosition.Y - Me.Top - 121

            End If

            ' ComboBox4 picks the rounding: "0" gives N0, "0,0" gives N1 and "0,00" gives N2. Any
            ' other text keeps N0.
            Dim casas_decimais As String = "N0"

            If ComboBox4.Text = "0" Then
                casas_decimais = "N0"

            End If

            If ComboBox4.Text = "0,0" Then
                casas_decimais = "N1"

            End If
            If ComboBox4.Text = "0,00" Then
                casas_decimais = "N2"

            End If

            ' The cursor's screen position minus the form position minus (14, 121) gives a pixel
            ' inside Img_Principal. Panel2 sits at (8, 117) and the image sits at (6, 4) inside
            ' it, and the form has no border.
            Dim x As Double = (MousePosition.X) - Me.Left - 14
            Dim y As Double = (MousePosition.Y) - Me.Top - 121

            ' In "0 a 90" both offsets are folded into distances from the centre (135 is half of
            ' the 270-pixel image), so Atan2 gives 0 to 90 measured from the vertical. Example: a
            ' click at (200, 50) gives x = 65 and y = 85, and Atan2(65, 85) ≈ 37.41.
            If CB_Angulo.SelectedIndex = 0 Then

                If y > 135.0F Then
                    y -= 135.0F
                ElseIf y <= 135.0F Then
                    y = 135.0F - y
                End If

                If CB_Angulo.Text = "0 a 90" Then


                    If x > 135.0F Then
                        x -= 135.0F
                    ElseIf x <= 135.0F Then
                        x = 135.0F - x
                    End If
                End If

            End If

            If Ck_Angle_Inv.Checked = False Then
                Txt_angulo.Text = (Math.Atan2(x, y) * (180 / Math.PI)).ToString(casas_decimais)
            End If
            ' The inverted reading swaps the arguments and measures from the horizontal instead.
            ' The folded click at (200, 50) gives Atan2(85, 65) ≈ 52.59, the complement of 37.41.
            If Ck_Angle_Inv.Checked = True Then
                Txt_angulo.Text = (Math.Atan2(y, x) * (180 / Math.PI)).ToString(casas_decimais)
            End If
            ' The raw coordinates are read again because the folding above changed x and y. In "0
            ' a 360" the quadrant branches below overwrite the angle just written.
            x = (MousePosition.X) - Me.Left - 14
            y = (MousePosition.Y) - Me.Top - 121

            ' Without inversion, each quadrant branch gives a clockwise angle from straight up:
            ' clicks at (200, 50), (200, 220), (70, 220) and (70, 50) give about 37.41, 142.59,
            ' 217.41 and 322.59. A point on a centre line goes to the first branch that matches,
            ' so (135, 100) lands in the last branch.
            If CB_Angulo.Text = "0 a 360" Then
                ' Upper right. (200, 50) gives x = -65 and y = 85, and Atan2(85, -65) ≈ 127.41, so
                ' the result is 37.41, or (127.41 - 180) * -1 = 52.59 when inverted.
                If x > 135.0F And y <= 135.0F Then
                    x = 135.0F - x
                    y = 135.0F - y
                    If Ck_Angle_Inv.Checked = False Then
                        ' VB turns the formatted text back into a number for the subtraction.
                        ' Rounding to casas_decimais therefore happens before the offset, and the
                        ' stored text uses default number formatting.
                        Txt_angulo.Text = (Math.Atan2(y, x) * (180 / Math.PI)).ToString(casas_decimais) - 90
                    End If
                    If Ck_Angle_Inv.Checked = True Then
                        Txt_angulo.Text = ((Math.Atan2(y, x) * (180 / Math.PI)).ToString(casas_decimais) - 180) * -1
                    End If
                Else
                    ' Lower right. (200, 220) gives x = 65 and y = 85, and Atan2(85, 65) ≈ 52.59
                    ' plus 90 is 142.59. Inverted, Atan2(65, 85) ≈ 37.41 plus 270 is 307.41.
                    If x >= 135.0F And y >= 135.0F Then
                        x = x - 135.0F
                        y = y - 135.0F
                        If Ck_Angle_Inv.Checked = False Then
                            Txt_angulo.Text = (Math.Atan2(y, x) * (180 / Math.PI)).ToString(casas_decimais) + 90
                        End If
                        If Ck_Angle_Inv.Checked = True Then
                            Txt_angulo.Text = (Math.Atan2(x, y) * (180 / Math.PI)).ToString(casas_decimais) + 270

                        End If
                    Else
                        ' Lower left. (70, 220) gives x = -65 and y = 85, and Atan2(85, -65) ≈
                        ' 127.41 plus 90 is 217.41. Inverted, (127.41 - 270) * -1 + 90 gives
                        ' 232.59.
                        If x < 135.0F And y >= 135.0F Then
                            x = x - 135.0F
                            y = y - 135.0F
                            If Ck_Angle_Inv.Checked = False Then
                                Txt_angulo.Text = (Math.Atan2(y, x) * (180 / Math.PI)).ToString(casas_decimais) + 90
                            End If
                            If Ck_Angle_Inv.Checked = True Then
                                Txt_angulo.Text = ((Math.Atan2(y, x) * (180 / Math.PI)).ToString(casas_decimais) - 270) * -1 + 90
                            End If
                        Else
                            ' Upper left, where both offsets are negative. (70, 50) gives
                            ' Atan2(-65, -85) ≈ -142.59, and (-142.59 - 180) * -1 is 322.59.
                            ' Inverted, -142.59 + 270 is 127.41.
                            If x <= 135.0F And y <= 135.0F Then
                                x = x - 135.0F
                                y = y - 135.0F

                                If Ck_Angle_Inv.Checked = False Then
                                    Txt_angulo.Text = ((Math.Atan2(x, y) * (180 / Math.PI)).ToString(casas_decimais) - 180) * -1

                                End If
                                If Ck_Angle_Inv.Checked = True Then
                                    Txt_angulo.Text = (Math.Atan2(x, y) * (180 / Math.PI)).ToString(casas_decimais) + 270
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' The window title repeats the measured angle.
            Me.Text = "Ângulo: " + Txt_angulo.Text + " - www.lanvatia.com"
        End If

        ' These run on every press, including marker placement, and read the angle text back as a
        ' number, so rounding matters. With N0, 37.41 is stored as "37", which gives a sine of
        ' 0.60182 and a cosine of 0.79864.
        Seno.Text = Math.Sin(Txt_angulo.Text * (Math.PI / 180)).ToString("N5")
        Cosseno.Text = Math.Cos(Txt_angulo.Text * (Math.PI / 180)).ToString("N5")
    End Sub
    Private Sub F_Principal_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub Fade_Out_Linha_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fade_Out_Linha.Tick

        ' The timer stops itself once opacity reads 0. ComboBox3 index 0 makes this happen on the
        ' first tick.
        If Linha.Opacity = 0 Then
            Fade_Out_Linha.Enabled = False
            Exit Sub
        End If
        ' Each tick removes a twentieth of the current opacity: 0.7 becomes 0.665 and then
        ' 0.63175.
        Linha.Opacity = Linha.Opacity - (Linha.Opacity / 20)

    End Sub
    Private Sub Img_Principal_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Img_Principal.MouseMove
        ' These show the cursor as a pixel inside the 270 x 270 crop, using the same offset as the
        ' angle math.
        mouse_X.Text = MousePosition.X - Me.Left - 14
        Mouse_Y.Text = MousePosition.Y - Me.Top - 121

        Linha.Visible = True

        ' Every move restores the full opacity, so the overlay fades only while the mouse rests or
        ' after it leaves the picture.
        Linha.Opacity = ComboBox3.SelectedIndex / 10

        ' The cross cursor is shown only until the first marker of a set is placed.
        If P_1.Visible = True Then
            Img_Principal.Cursor = Cursors.Default
        Else
            Img_Principal.Cursor = Cursors.Cross

        End If

        ' Until its second marker is placed, Line1 follows the cursor, with its free end one pixel
        ' up and left of where a marker would be placed (15 and 122 instead of 14 and 121). Line2
        ' does the same between P_3 and P_4.
        If P_1.Visible = True And P_2.Visible = False Then
            Linha.Line1.Visible = True
            Linha.Line1.X1 = P_1.Left - 14
            Linha.Line1.X2 = MousePosition.X - Me.Left - 15
            Linha.Line1.Y1 = P_1.Top - 121
            Linha.Line1.Y2 = MousePosition.Y - Me.Top - 122
        End If
        If P_3.Visible = True And P_4.Visible = False Then
            Linha.Line2.Visible = True

            Linha.Line2.X1 = P_3.Left - 14
            Linha.Line2.X2 = MousePosition.X - Me.Left - 15
            Linha.Line2.Y1 = P_3.Top - 121
            Linha.Line2.Y2 = MousePosition.Y - Me.Top - 122
        End If


    End Sub
    Private Sub btn_cima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cima.Click
        ' btn_cima.Text holds the vertical shift as a fraction of the picture height, and each
        ' click moves the centre up by 0.002 of it, 1.6 pixels on an 800-pixel-high picture. The
        ' text is converted to a number and back.
        btn_cima.Text = btn_cima.Text - 0.002
        carregaIMG()
    End Sub
    Private Sub btn_baixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_baixo.Click
        btn_cima.Text = btn_cima.Text + 0.002
        carregaIMG()
    End Sub
    Private Sub btn_direita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_direita.Click
        ' btn_esquerda.Text holds the horizontal fraction in the same way, and this button moves
        ' the centre right.
        btn_esquerda.Text = btn_esquerda.Text + 0.002
        carregaIMG()
    End Sub
    Private Sub btn_esquerda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_esquerda.Click
        btn_esquerda.Text = btn_esquerda.Text - 0.002
        carregaIMG()
    End Sub
    Private Sub CB_Tempo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Tempo.SelectedIndexChanged

        ' Indexes 1 to 8 set reload periods of 15, 30, 45, 60, 120, 180, 240 and 300 seconds.
        ' Index 0 leaves Timer2.Interval as it was, and T_Atualiza_Auto_Tick treats it as reload
        ' off.
        If CB_Tempo.SelectedIndex = 1 Then
            Timer2.Interval = 15000

        End If
        If CB_Tempo.SelectedIndex = 2 Then
            Timer2.Interval = 30000

        End If
        If CB_Tempo.SelectedIndex = 3 Then
            Timer2.Interval = 45000

        End If
        If CB_Tempo.SelectedIndex = 4 Then
            Timer2.Interval = 60000

        End If
        If CB_Tempo.SelectedIndex = 5 Then
            Timer2.Interval = 120000
        End If

        If CB_Tempo.SelectedIndex = 6 Then
            Timer2.Interval = 180000
        End If

        If CB_Tempo.SelectedIndex = 7 Then
            Timer2.Interval = 240000
        End If

        If CB_Tempo.SelectedIndex = 8 Then
            Timer2.Interval = 300000
        End If
        ' Any change restarts the countdown: the label shows the full period in seconds and the
        ' bar starts again from 0.
        LB_Tempo.Text = Timer2.Interval / 1000
        PB_Atualiza.Value = 0
        Label18.Visible = True


    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.BackColor = ColorDialog1.Color

        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Chat.Show()
    End Sub
    Private Sub Ck_Angle_Inv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ProcuraPasta.ShowNewFolderButton = False
        ' The dialog runs first, so the path it returns is the one checked. Cancelling the dialog
        ' shows the error box.
        If ProcuraPasta.ShowDialog() = Windows.Forms.DialogResult.OK And ProcuraPasta.SelectedPath <> "" Then

            ' The new folder's list is loaded at once, and its last picture is selected and shown.
            Txt_diretorio.Text = ProcuraPasta.SelectedPath
            Carregalista()
            Img_Principal.Refresh()
        Else
            MsgBox("Ocorreu um erro ao carregar o diretório!")

        End If
    End Sub
    Private Sub Txt_diretorio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_diretorio.KeyPress
        ' Any key typed in the box opens the folder picker, so paths are chosen there rather than
        ' typed.
        ProcuraPasta.ShowNewFolderButton = False
        If ProcuraPasta.ShowDialog() = Windows.Forms.DialogResult.OK And ProcuraPasta.SelectedPath <> "" Then

            Txt_diretorio.Text = ProcuraPasta.SelectedPath
            Carregalista()
            Img_Principal.Refresh()
        Else
            MsgBox("Ocorreu um erro ao carregar o diretório!")

        End If
    End Sub
    Private Sub Txt_diretorio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_diretorio.MouseClick
        ' Clicking the box opens the same folder picker.
        ProcuraPasta.ShowNewFolderButton = False
        If ProcuraPasta.ShowDialog() = Windows.Forms.DialogResult.OK And ProcuraPasta.SelectedPath <> "" Then

            Txt_diretorio.Text = ProcuraPasta.SelectedPath
            Carregalista()
            Img_Principal.Refresh()
        Else
            MsgBox("Ocorreu um erro ao carregar o diretório!")

        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Config.ShowDialog()

    End Sub
    Private Sub btn_tray2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tray2.Click

        Minimiza_Tray.Visible = True
        ' The window is only hidden. Double-clicking the tray icon or the Maximizar item shows it
        ' again.
        Me.Visible = False
        Minimiza_Tray.BalloonTipText = "Programa está rodando em segundo Plano"
        Minimiza_Tray.ShowBalloonTip(500)

    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Clears every marker and line, so the next right-click starts again at P_1.
        P_1.Visible = False
        P_2.Visible = False
        P_3.Visible = False
        P_4.Visible = False
        Linha.Line1.Visible = False
        Linha.Line2.Visible = False
        Linha.Linha_IMG.Visible = False
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("Recurso ainda indisponível nesta versão", MsgBoxStyle.OkOnly, "Versão Beta")
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("Recurso ainda indisponível nesta versão", MsgBoxStyle.OkOnly, "Versão Beta")
    End Sub
    Private Sub Timer_tempo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_tempo.Tick


        If VIP.Checked = False Then

            ' The remaining count is kept as text and compared as a number. Each listed value
            ' raises its own tray message once, as the count passes it.
            If tempo_restante_final.Text = 300 Then
                Minimiza_Tray.BalloonTipText = "Falta 5 Horas para o Tempo de Utilização Diário Expirar"
                Minimiza_Tray.ShowBalloonTip(1000)
            Else
                ' At 240 the extra-line features are locked for the rest of the run, and all
                ' markers and lines are cleared.
                If tempo_restante_final.Text = 240 Then
                    Minimiza_Tray.BalloonTipText = "Falta 4 Horas para o Tempo de Utilização Diário Expirar"
                    Minimiza_Tray.ShowBalloonTip(1000)
                    ' A Windows Forms timer keeps ticking while a modal box pumps messages, so the
                    ' timer is stopped while the box is open and restarted after it closes, which
                    ' keeps the count from running on behind it.
                    Timer_tempo.Enabled = False

                    MsgBox("Os Recursos de Linhas Extras foi desativado, para poder usar sem limites Faça uma doação e seja VIP", MsgBoxStyle.Information, "Recurso Desativado")

                    Timer_tempo.Enabled = True
                    Button11.BackColor = Color.Transparent
                    Button2.Enabled = False
                    Button11.Enabled = False
                    Ck_linha_Extra.Checked = False
                    Ck_linha_Extra.Enabled = False
                    Button2.BackColor = Color.Transparent
                    P_1.Visible = False
                    P_2.Visible = False
                    P_3.Visible = False
                    P_4.Visible = False
                    Linha.Line1.Visible = False
                    Linha.Line2.Visible = False
                    Linha.Linha_IMG.Visible = False

                Else
                    If tempo_restante_final.Text = 180 Then
                        Minimiza_Tray.BalloonTipText = "Falta 3 Horas para o Tempo de Utilização Diário Expirar"
                        Minimiza_Tray.ShowBalloonTip(1000)
                    Else
                        If tempo_restante_final.Text = 120 Then
                            Minimiza_Tray.BalloonTipText = "Falta 2 Horas para o Tempo de Utilização Diário Expirar"
                            Minimiza_Tray.ShowBalloonTip(1000)
                        Else
                            If tempo_restante_final.Text = 60 Then
                                Minimiza_Tray.BalloonTipText = "Falta 1 Hora para o Tempo de Utilização Diário Expirar"
                                Minimiza_Tray.ShowBalloonTip(1000)
                            Else
                                If tempo_restante_final.Text = 5 Then
                                    Minimiza_Tray.BalloonTipText = "Falta 5 Minutos para o Tempo de Utilização Diário Expirar"
                                    Minimiza_Tray.ShowBalloonTip(1000)
                                Else
                                    If tempo_restante_final.Text = 1 Then
                                        Minimiza_Tray.BalloonTipText = "Falta 1 Minuto para o Tempo de Utilização Diário Expirar, o Programa será encerrado"
                                        Minimiza_Tray.ShowBalloonTip(1000)
                                    Else
                                        ' At 0 the timer stops, the user is told, and the program
                                        ' exits the same way as the close button.
                                        If tempo_restante_final.Text = 0 Then

                                            Timer_tempo.Enabled = False
                                            MsgBox("O Programa será encerrado, para poder usar sem limites faça uma doação e Seja VIP", MsgBoxStyle.Exclamation, "Tempo Expirado")
                                            Minimiza_Tray.Visible = False
                                            Application.ExitThread()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If


            ' The decrement comes after the checks, so a value such as 241 shows nothing, becomes
            ' 240, and triggers the lock on the next tick.
            If tempo_restante_final.Text >= 0 Then
                tempo_restante_final.Text -= 1
            Else

                Exit Sub
            End If

        End If
    End Sub
    Private Sub Minimiza_Tray_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Minimiza_Tray.DoubleClick
        Me.Visible = True
    End Sub
    Private Sub EncerrarPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncerrarPrograma.Click

        ' Only Yes exits. Closing the box or choosing No leaves the program running.
        Select Case MsgBox("Deseja Realmente sair do Programa", MsgBoxStyle.YesNo, "Confirmação")
            Case MsgBoxResult.Yes
                Minimiza_Tray.Visible = False
                Application.ExitThread()
        End Select

    End Sub
    Private Sub Maximizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Maximizar.Click
        Me.Visible = True
    End Sub
    Private Sub Site_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Site_visitar.Click
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.lanvatia.com")
    End Sub
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        My.Settings.Reset()

    End Sub
    Private Sub FazerUmaDoação_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FazerUmaDoação.Click
        System.Diagnostics.Process.Start("http://www.lanvatia.com/forum/points.php?mode=donate")
    End Sub
    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        ' Update repaints any area of Miniatura that is waiting to be drawn straight away, instead
        ' of waiting for the next paint message.
        Miniatura.Update()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

    End Sub
    Private Sub Button8_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Moves the thumbnail up 5 pixels per handler. Click and MouseDown are both handled, so a
        ' mouse click moves it 10 pixels, while Space or Enter raises only Click. Starting from 0,
        ' the lowest Top reached is -105, because -100 still passes the check.
        If Miniatura.Top > -101 Then
            Miniatura.Top -= 5
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Moves the thumbnail down toward 0. From multiples of 5 it stops at exactly 0.
        If Miniatura.Top < 0 Then
            Miniatura.Top += 5
        End If
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Moves the thumbnail right until Left reaches 0.
        If Miniatura.Left < 0 Then
            Miniatura.Left += 5
        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Moves the thumbnail left. Starting from 0, the lowest Left reached is -145, because -140
        ' still passes the check.
        If Miniatura.Left > -141 Then
            Miniatura.Left -= 5
        End If

    End Sub
    Private Sub Button15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button15.MouseDown
        ' This runs together with Button15_Click on a mouse click, so each click moves the
        ' thumbnail two steps. Button14, Button8 and Button13 pair their handlers the same way.
        If Miniatura.Left > -141 Then
            Miniatura.Left -= 5
        End If

    End Sub

    Private Sub Button14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseDown
        If Miniatura.Left < 0 Then
            Miniatura.Left += 5
        End If

    End Sub

    Private Sub Button8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseDown
        If Miniatura.Top > -101 Then
            Miniatura.Top -= 5
        End If

    End Sub

    Private Sub Button13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseDown
        If Miniatura.Top < 0 Then
            Miniatura.Top += 5
        End If
    End Sub

    Private Sub Miniatura_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Miniatura.Move

    End Sub

    Private Sub F_Principal_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Runs each time this window stops being the active one. Linha is a separate form, and
        ' Show makes it visible if it was hidden.
        Linha.Show()
    End Sub
End Class
