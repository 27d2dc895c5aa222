''' <summary>Tests of the program as a whole: start, settings, window chrome, tray, chat, free session.</summary>
Public Class ProgramTests
    Inherits Ui

    <Fact>
    Public Sub Start_makes_the_main_form_with_settings_bound_and_the_saved_folder_listed()
        Jpeg("a.jpg", 40, 30)
        MySettings.Default.Diretorio = Folder
        Dim app As New MyApplication()
        ' The program's start builds its form through the protected OnCreateMainForm. The test
        ' calls it by reflection and reads the protected MainForm back, which must be the same
        ' My.Forms instance that Main returns.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm As Object = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)

        Assert.Same(Main, mainForm)
        ' Start is still needed to show the form and so run its load.
        Start()

        ' The folder box is bound to the settings object itself, so a change of its text changes
        ' Diretorio.
        Assert.Same(MySettings.Default, Main.Txt_diretorio.DataBindings("Text").DataSource)
        Assert.Equal(0, Main.CB_Tempo.SelectedIndex)
        Assert.Equal(0, Main.CB_Angulo.SelectedIndex)
        ' With VIP left as the form sets it, the VIP thanks is the only box at start, and the
        ' saved folder's one image is selected.
        Assert.Equal("Obrigado por ser VIP, Todos recursos estão ativos", Assert.Single(Boxes))
        Assert.Equal("Ajude nossa Comunidade a Crescer Faça uma Doação", Main.Minimiza_Tray.BalloonTipText)
        Assert.Equal(IO.Path.Combine(Folder, "a.jpg"), Main.Lista_Arquivos.Text)
    End Sub

    <Fact>
    Public Sub A_setting_changed_in_the_window_comes_back_in_a_new_one_and_so_do_the_defaults()
        Start()
        ' Both values are changed through the controls rather than the settings, so the test
        ' checks that the controls write back.
        Main.CB_Angulo.SelectedIndex = 1
        Main.Ck_Angle_Inv.Checked = True
        MySettings.Default.Save()
        ' Dropping the default instance makes the next use of Main build a new form that reads the
        ' reloaded settings.
        MyProject.Forms.F_Principal = Nothing
        MySettings.Default.Reload()

        Try
            Start()

            Assert.Equal(1, Main.CB_Angulo.SelectedIndex)
            Assert.True(Main.Ck_Angle_Inv.Checked)
            ' CB_Tempo and Button1 were not touched, so they come back at their defaults.
            Assert.Equal("--Desativa--", Main.CB_Tempo.Text)
            Assert.Equal(0, Main.CB_Tempo.SelectedIndex)
            Assert.Equal(Color.Red.ToArgb(), Main.Button1.BackColor.ToArgb())
        Finally
            ' Ui's constructor only reloads the settings, so the two changed values are put back
            ' and saved here for the tests that follow.
            MySettings.Default.Angulo_escolhe = "0 a 90"
            MySettings.Default.InverterAngulo = False
            MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub The_borderless_window_drags_with_its_overlay_and_closes()
        Dim window As F_Principal = Start()
        Dim left As Integer = Main.Left
        Dim top As Integer = Main.Top

        ' The cursor and the event both move by (30, 20), and the form moves by the same amount.
        Cursor.Position = New Point(left + 200, top + 495)
        Raise(Main, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 200, 495, 0))
        Cursor.Position = New Point(left + 230, top + 515)
        Raise(Main, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 230, 515, 0))

        Assert.Equal(New Point(left + 30, top + 20), Main.Location)
        ' The overlay follows the form and stays at the picture's (14, 121).
        Assert.Equal(New Point(Main.Left + 14, Main.Top + 121), Overlay.Location)
        Dim closeImage As Image = Main.Btn_Fecha2.Image
        ' Hovering the close button swaps its image. Clicking it hides the window and its tray
        ' icon.
        Raise(Main.Btn_Fecha2, "OnMouseEnter")
        Assert.NotSame(closeImage, Main.Btn_Fecha2.Image)
        Raise(Main.Btn_Fecha2, "OnClick")
        Assert.False(window.Visible)
        Assert.False(window.Minimiza_Tray.Visible)
    End Sub

    <Fact>
    Public Sub The_tray_hides_and_shows_the_window_and_asks_before_it_ends_the_program()
        Dim window As F_Principal = Start()

        ' btn_tray2 hides the window to the tray with its own balloon text. The Maximizar item and
        ' a double click on the icon each bring the window back.
        Raise(Main.btn_tray2, "OnClick")
        Assert.False(Main.Visible)
        Assert.Equal("Programa está rodando em segundo Plano", Main.Minimiza_Tray.BalloonTipText)
        Main.Maximizar.PerformClick()
        Assert.True(Main.Visible)
        Main.Visible = False
        Raise(Main.Minimiza_Tray, "OnDoubleClick")
        Assert.True(Main.Visible)

        ' EncerrarPrograma asks first. No keeps the window; Yes hides it and its tray icon.
        Answer = DialogResult.No
        Main.EncerrarPrograma.PerformClick()
        Assert.Equal("Deseja Realmente sair do Programa", Boxes.Last())
        Assert.True(Main.Visible)
        Answer = DialogResult.Yes
        Main.EncerrarPrograma.PerformClick()
        Assert.False(window.Visible)
        Assert.False(window.Minimiza_Tray.Visible)
    End Sub

    <Fact>
    Public Sub Button7_opens_the_chat_which_drags_and_hides()
        Start()
        Main.Button7.PerformClick()
        ' Chat is a My.Forms default instance, read back after Button7 has opened it.
        Dim window As Chat = MyProject.Forms.Chat
        Assert.True(window.Visible)
        Dim left As Integer = window.Left

        ' Pressing at (300, 10) and moving to (340, 10) takes the chat 40 pixels right.
        Cursor.Position = New Point(left + 300, window.Top + 10)
        Raise(window, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 300, 10, 0))
        Cursor.Position = New Point(left + 340, window.Top + 10)
        Raise(window, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 340, 10, 0))
        Assert.Equal(left + 40, window.Left)

        ' The close button only hides the chat, so the same instance stays undisposed and can open
        ' again.
        Raise(window.Btn_Fecha2, "OnClick")
        Assert.False(window.Visible)
        Assert.False(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub Button6_says_the_feature_is_not_in_this_version()
        Start()
        ' Button6 only shows the message, and Button4 stays disabled.
        Main.Button6.PerformClick()
        Assert.Equal("Recurso ainda indisponível nesta versão", Boxes.Last())
        Assert.False(Main.Button4.Enabled)
    End Sub

    <Fact>
    Public Sub Without_VIP_the_free_session_warns_turns_extra_lines_off_and_ends()
        ' Reading Main creates the form, so VIP is cleared before the form's load runs on Start.
        Main.VIP.Checked = False
        Dim window As F_Principal = Start()
        Assert.Equal("Alguns recursos foram desativados, São exclusividade de úsuarios VIP", Boxes(0))
        Assert.True(Main.Timer_tempo.Enabled)
        Assert.False(Main.CK_Auto.Enabled)

        ' The first tick counts tempo_restante_final down by one, to 299, and sets the tray
        ' warning.
        Raise(Main.Timer_tempo, "OnTick")
        Assert.Equal("Falta 5 Horas para o Tempo de Utilização Diário Expirar", Main.Minimiza_Tray.BalloonTipText)
        Assert.Equal("299", Main.tempo_restante_final.Text)

        ' The test writes the counter to jump ahead. At 240 the extra lines are switched off and
        ' locked while the timer keeps running; at 0 the program ends and hides the window and its
        ' tray icon.
        Main.tempo_restante_final.Text = "240"
        Raise(Main.Timer_tempo, "OnTick")
        Assert.StartsWith("Os Recursos de Linhas Extras foi desativado", Boxes.Last())
        Assert.False(Main.Ck_linha_Extra.Checked)
        Assert.False(Main.Ck_linha_Extra.Enabled)
        Assert.True(Main.Timer_tempo.Enabled)

        Main.tempo_restante_final.Text = "0"
        Raise(Main.Timer_tempo, "OnTick")
        Assert.StartsWith("O Programa será encerrado", Boxes.Last())
        Assert.False(window.Visible)
        Assert.False(window.Minimiza_Tray.Visible)
    End Sub

End Class
