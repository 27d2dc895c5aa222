<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Principal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Principal))
        Me.TP_Informar = New System.Windows.Forms.ToolTip(Me.components)
        Me.Lb_Res_Lar = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Lb_Res_Alt = New System.Windows.Forms.Label
        Me.CK_Auto = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.CB_Tempo = New System.Windows.Forms.ComboBox
        Me.Txt_diretorio = New System.Windows.Forms.TextBox
        Me.CB_Angulo = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Ck_linha_Extra = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CK_Linha_aux = New System.Windows.Forms.CheckBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.btn_cima = New System.Windows.Forms.Button
        Me.btn_baixo = New System.Windows.Forms.Button
        Me.btn_esquerda = New System.Windows.Forms.Button
        Me.btn_direita = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Ck_Angle_Inv = New System.Windows.Forms.CheckBox
        Me.Txt_angulo = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Btn_Fecha2 = New System.Windows.Forms.PictureBox
        Me.btn_minimiza2 = New System.Windows.Forms.PictureBox
        Me.btn_tray2 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Lista_Arquivos = New System.Windows.Forms.ListBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.mouse_X = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Mouse_Y = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LB_Tempo = New System.Windows.Forms.Label
        Me.PB_Atualiza = New System.Windows.Forms.ProgressBar
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txt_quant = New System.Windows.Forms.TextBox
        Me.ProcuraPasta = New System.Windows.Forms.FolderBrowserDialog
        Me.Img_Principal = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lb_Nomeimagem = New System.Windows.Forms.Label
        Me.label123 = New System.Windows.Forms.Label
        Me.Lb_Quant_img = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.T_Atualiza_Auto = New System.Windows.Forms.Timer(Me.components)
        Me.P_1 = New System.Windows.Forms.Button
        Me.P_2 = New System.Windows.Forms.Button
        Me.P_3 = New System.Windows.Forms.Button
        Me.P_4 = New System.Windows.Forms.Button
        Me.Fade_Out_Linha = New System.Windows.Forms.Timer(Me.components)
        Me.VIP = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.lb_mensagem = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Seno = New System.Windows.Forms.Label
        Me.Cosseno = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Timer_tempo = New System.Windows.Forms.Timer(Me.components)
        Me.Minimiza_Tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Menu_Tray = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Maximizar = New System.Windows.Forms.ToolStripMenuItem
        Me.CriarUmLinkParaCalculadoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VincularAoExcel = New System.Windows.Forms.ToolStripMenuItem
        Me.Site_visitar = New System.Windows.Forms.ToolStripMenuItem
        Me.FazerUmaDoação = New System.Windows.Forms.ToolStripMenuItem
        Me.separador = New System.Windows.Forms.ToolStripSeparator
        Me.EncerrarPrograma = New System.Windows.Forms.ToolStripMenuItem
        Me.tempo_restante_final = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Miniatura = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        CType(Me.Btn_Fecha2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_minimiza2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_tray2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Img_Principal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_Tray.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Miniatura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TP_Informar
        '
        Me.TP_Informar.BackColor = System.Drawing.Color.White
        Me.TP_Informar.IsBalloon = True
        '
        'Lb_Res_Lar
        '
        Me.Lb_Res_Lar.AutoSize = True
        Me.Lb_Res_Lar.BackColor = System.Drawing.Color.Transparent
        Me.Lb_Res_Lar.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Lb_Res_Lar.ForeColor = System.Drawing.Color.Black
        Me.Lb_Res_Lar.Location = New System.Drawing.Point(414, 88)
        Me.Lb_Res_Lar.Name = "Lb_Res_Lar"
        Me.Lb_Res_Lar.Size = New System.Drawing.Size(31, 13)
        Me.Lb_Res_Lar.TabIndex = 3
        Me.Lb_Res_Lar.Text = "0000"
        Me.Lb_Res_Lar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TP_Informar.SetToolTip(Me.Lb_Res_Lar, "Resolução Atual")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(440, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "x"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TP_Informar.SetToolTip(Me.Label10, "Resolução Atual")
        '
        'Lb_Res_Alt
        '
        Me.Lb_Res_Alt.BackColor = System.Drawing.Color.Transparent
        Me.Lb_Res_Alt.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Lb_Res_Alt.ForeColor = System.Drawing.Color.Black
        Me.Lb_Res_Alt.Location = New System.Drawing.Point(448, 88)
        Me.Lb_Res_Alt.Name = "Lb_Res_Alt"
        Me.Lb_Res_Alt.Size = New System.Drawing.Size(34, 13)
        Me.Lb_Res_Alt.TabIndex = 3
        Me.Lb_Res_Alt.Text = "0000"
        Me.Lb_Res_Alt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TP_Informar.SetToolTip(Me.Lb_Res_Alt, "Resolução Atual")
        '
        'CK_Auto
        '
        Me.CK_Auto.AutoSize = True
        Me.CK_Auto.BackColor = System.Drawing.Color.Transparent
        Me.CK_Auto.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.CK_Auto.ForeColor = System.Drawing.Color.Black
        Me.CK_Auto.Location = New System.Drawing.Point(87, 19)
        Me.CK_Auto.Name = "CK_Auto"
        Me.CK_Auto.Size = New System.Drawing.Size(52, 17)
        Me.CK_Auto.TabIndex = 7
        Me.CK_Auto.Text = "Auto"
        Me.TP_Informar.SetToolTip(Me.CK_Auto, "Atualiza automaticamente a cada imagem criada")
        Me.CK_Auto.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button5.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Image = My.Resources.Resources.arrow_refresh
        Me.Button5.Location = New System.Drawing.Point(288, 117)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(41, 42)
        Me.Button5.TabIndex = 16
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TP_Informar.SetToolTip(Me.Button5, "Atualiza a lista de imagens")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Image = My.Resources.Resources.folder_database
        Me.Button3.Location = New System.Drawing.Point(288, 254)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 25)
        Me.Button3.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button3, "Limpar Pasta")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightGreen
        Me.Button6.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Image = My.Resources.Resources.table_refresh
        Me.Button6.Location = New System.Drawing.Point(288, 224)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(41, 25)
        Me.Button6.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button6, "Integrar ao Excel")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CB_Tempo
        '
        Me.CB_Tempo.BackColor = System.Drawing.Color.AliceBlue
        Me.CB_Tempo.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "desativa_tempo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_Tempo.DisplayMember = "0"
        Me.CB_Tempo.DropDownHeight = 140
        Me.CB_Tempo.DropDownWidth = 136
        Me.CB_Tempo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Tempo.ForeColor = System.Drawing.Color.Black
        Me.CB_Tempo.IntegralHeight = False
        Me.CB_Tempo.ItemHeight = 13
        Me.CB_Tempo.Items.AddRange(New Object() {"--Desativa--", "15 Seg", "30 Seg", "45 Seg", "60 Seg", "120 Seg", "180 Seg", "240 Seg", "300 Seg"})
        Me.CB_Tempo.Location = New System.Drawing.Point(6, 17)
        Me.CB_Tempo.Name = "CB_Tempo"
        Me.CB_Tempo.Size = New System.Drawing.Size(78, 21)
        Me.CB_Tempo.TabIndex = 6
        Me.CB_Tempo.Text = My.MySettings.Default.desativa_tempo
        Me.TP_Informar.SetToolTip(Me.CB_Tempo, "Atualiza a lista de imagens no intervalo de tempo selecionado")
        '
        'Txt_diretorio
        '
        Me.Txt_diretorio.BackColor = System.Drawing.Color.Gray
        Me.Txt_diretorio.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Diretorio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Txt_diretorio.ForeColor = System.Drawing.Color.White
        Me.Txt_diretorio.Location = New System.Drawing.Point(103, 84)
        Me.Txt_diretorio.MaxLength = 3200
        Me.Txt_diretorio.Name = "Txt_diretorio"
        Me.Txt_diretorio.Size = New System.Drawing.Size(207, 20)
        Me.Txt_diretorio.TabIndex = 1
        Me.Txt_diretorio.TabStop = False
        Me.Txt_diretorio.Text = My.MySettings.Default.Diretorio
        Me.TP_Informar.SetToolTip(Me.Txt_diretorio, "Diretório de imagens")
        '
        'CB_Angulo
        '
        Me.CB_Angulo.BackColor = System.Drawing.Color.AliceBlue
        Me.CB_Angulo.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Angulo_escolhe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_Angulo.DisplayMember = "0"
        Me.CB_Angulo.DropDownHeight = 140
        Me.CB_Angulo.DropDownWidth = 136
        Me.CB_Angulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Angulo.ForeColor = System.Drawing.Color.Black
        Me.CB_Angulo.IntegralHeight = False
        Me.CB_Angulo.ItemHeight = 13
        Me.CB_Angulo.Items.AddRange(New Object() {"0 a 90", "0 a 360"})
        Me.CB_Angulo.Location = New System.Drawing.Point(7, 17)
        Me.CB_Angulo.Name = "CB_Angulo"
        Me.CB_Angulo.Size = New System.Drawing.Size(69, 21)
        Me.CB_Angulo.TabIndex = 6
        Me.CB_Angulo.TabStop = False
        Me.CB_Angulo.Text = My.MySettings.Default.Angulo_escolhe
        Me.TP_Informar.SetToolTip(Me.CB_Angulo, "Tipo de Ângulo")
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "casasdecimais", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox4.DisplayMember = "1"
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"0", "0,0", "0,00"})
        Me.ComboBox4.Location = New System.Drawing.Point(89, 37)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox4.TabIndex = 18
        Me.ComboBox4.Text = My.MySettings.Default.casasdecimais
        Me.TP_Informar.SetToolTip(Me.ComboBox4, "Aumenta casas decimais do Ângulo")
        '
        'Button2
        '
        Me.Button2.BackColor = My.MySettings.Default.Cor_fundo2
        Me.Button2.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Cor_fundo2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button2.Location = New System.Drawing.Point(38, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 24)
        Me.Button2.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button2, "Cor da linha Auxiliar")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Ck_linha_Extra
        '
        Me.Ck_linha_Extra.AutoSize = True
        Me.Ck_linha_Extra.BackColor = System.Drawing.Color.Transparent
        Me.Ck_linha_Extra.Checked = My.MySettings.Default.LinhaExtra
        Me.Ck_linha_Extra.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ck_linha_Extra.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LinhaExtra", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ck_linha_Extra.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Ck_linha_Extra.ForeColor = System.Drawing.Color.Black
        Me.Ck_linha_Extra.Location = New System.Drawing.Point(6, 60)
        Me.Ck_linha_Extra.Name = "Ck_linha_Extra"
        Me.Ck_linha_Extra.Size = New System.Drawing.Size(102, 17)
        Me.Ck_linha_Extra.TabIndex = 7
        Me.Ck_linha_Extra.Text = "Linhas Extras"
        Me.TP_Informar.SetToolTip(Me.Ck_linha_Extra, "Ativa linhas extras que axuliam a visualizar ângulos escondidos")
        Me.Ck_linha_Extra.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = My.MySettings.Default.cor_fundo1
        Me.Button1.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "cor_fundo1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Location = New System.Drawing.Point(4, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 24)
        Me.Button1.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button1, "Cor da linha Principal")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CK_Linha_aux
        '
        Me.CK_Linha_aux.AutoSize = True
        Me.CK_Linha_aux.BackColor = System.Drawing.Color.Transparent
        Me.CK_Linha_aux.Checked = My.MySettings.Default.LinhaAuxiliar
        Me.CK_Linha_aux.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CK_Linha_aux.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LinhaAuxiliar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CK_Linha_aux.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.CK_Linha_aux.ForeColor = System.Drawing.Color.Black
        Me.CK_Linha_aux.Location = New System.Drawing.Point(6, 44)
        Me.CK_Linha_aux.Name = "CK_Linha_aux"
        Me.CK_Linha_aux.Size = New System.Drawing.Size(103, 17)
        Me.CK_Linha_aux.TabIndex = 7
        Me.CK_Linha_aux.Text = "Linha Auxiliar"
        Me.TP_Informar.SetToolTip(Me.CK_Linha_aux, "Ativa linha auxiliar ao clicar na imagem")
        Me.CK_Linha_aux.UseVisualStyleBackColor = False
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Cor_Linha1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox3.DropDownHeight = 150
        Me.ComboBox3.DropDownWidth = 50
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.IntegralHeight = False
        Me.ComboBox3.Items.AddRange(New Object() {"0%", "10%", "20%", "30%", "40%", "50%", "60%", "70%", "80%", "90%", "100%"})
        Me.ComboBox3.Location = New System.Drawing.Point(76, 18)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox3.TabIndex = 15
        Me.ComboBox3.Text = My.MySettings.Default.Cor_Linha1
        Me.TP_Informar.SetToolTip(Me.ComboBox3, "Altera a opacidade da Linha.")
        '
        'btn_cima
        '
        Me.btn_cima.BackColor = System.Drawing.Color.Transparent
        Me.btn_cima.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ajusta_cima", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btn_cima.FlatAppearance.BorderSize = 0
        Me.btn_cima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cima.Image = My.Resources.Resources.bullet_arrow_up
        Me.btn_cima.Location = New System.Drawing.Point(302, 353)
        Me.btn_cima.Name = "btn_cima"
        Me.btn_cima.Size = New System.Drawing.Size(10, 10)
        Me.btn_cima.TabIndex = 21
        Me.btn_cima.Text = My.MySettings.Default.ajusta_cima
        Me.TP_Informar.SetToolTip(Me.btn_cima, "Ajusta imagem para cima")
        Me.btn_cima.UseVisualStyleBackColor = False
        '
        'btn_baixo
        '
        Me.btn_baixo.BackColor = System.Drawing.Color.Transparent
        Me.btn_baixo.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ajusta_Baixo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btn_baixo.FlatAppearance.BorderSize = 0
        Me.btn_baixo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_baixo.Image = My.Resources.Resources.bullet_arrow_down1
        Me.btn_baixo.Location = New System.Drawing.Point(302, 374)
        Me.btn_baixo.Name = "btn_baixo"
        Me.btn_baixo.Size = New System.Drawing.Size(10, 10)
        Me.btn_baixo.TabIndex = 21
        Me.btn_baixo.Text = My.MySettings.Default.Ajusta_Baixo
        Me.TP_Informar.SetToolTip(Me.btn_baixo, "Ajusta imagem para baixo")
        Me.btn_baixo.UseVisualStyleBackColor = False
        '
        'btn_esquerda
        '
        Me.btn_esquerda.BackColor = System.Drawing.Color.Transparent
        Me.btn_esquerda.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ajusta_Esq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btn_esquerda.FlatAppearance.BorderSize = 0
        Me.btn_esquerda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_esquerda.Image = My.Resources.Resources.bullet_arrow_left
        Me.btn_esquerda.Location = New System.Drawing.Point(289, 364)
        Me.btn_esquerda.Name = "btn_esquerda"
        Me.btn_esquerda.Size = New System.Drawing.Size(10, 10)
        Me.btn_esquerda.TabIndex = 21
        Me.btn_esquerda.Text = My.MySettings.Default.Ajusta_Esq
        Me.TP_Informar.SetToolTip(Me.btn_esquerda, "Ajusta imagem para esquerda")
        Me.btn_esquerda.UseVisualStyleBackColor = False
        '
        'btn_direita
        '
        Me.btn_direita.BackColor = System.Drawing.Color.Transparent
        Me.btn_direita.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ajusta_Dir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btn_direita.FlatAppearance.BorderSize = 0
        Me.btn_direita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_direita.Image = My.Resources.Resources.bullet_arrow_rigth
        Me.btn_direita.Location = New System.Drawing.Point(313, 365)
        Me.btn_direita.Name = "btn_direita"
        Me.btn_direita.Size = New System.Drawing.Size(10, 10)
        Me.btn_direita.TabIndex = 21
        Me.btn_direita.Text = My.MySettings.Default.Ajusta_Dir
        Me.TP_Informar.SetToolTip(Me.btn_direita, "Ajusta imagem para direita")
        Me.btn_direita.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Enabled = False
        Me.Button4.Image = My.Resources.Resources.calculator1
        Me.Button4.Location = New System.Drawing.Point(288, 194)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(41, 25)
        Me.Button4.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button4, "Abrir Calculadora")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Image = My.Resources.Resources.user_comment
        Me.Button7.Location = New System.Drawing.Point(288, 314)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(41, 25)
        Me.Button7.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button7, "Abrir o Chat")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DarkCyan
        Me.Button9.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Image = My.Resources.Resources.color_wheel
        Me.Button9.Location = New System.Drawing.Point(288, 284)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(41, 25)
        Me.Button9.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button9, "Alterar Cor da Skin")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Ck_Angle_Inv
        '
        Me.Ck_Angle_Inv.AutoSize = True
        Me.Ck_Angle_Inv.Checked = My.MySettings.Default.InverterAngulo
        Me.Ck_Angle_Inv.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "InverterAngulo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ck_Angle_Inv.Location = New System.Drawing.Point(78, 20)
        Me.Ck_Angle_Inv.Name = "Ck_Angle_Inv"
        Me.Ck_Angle_Inv.Size = New System.Drawing.Size(62, 17)
        Me.Ck_Angle_Inv.TabIndex = 19
        Me.Ck_Angle_Inv.Text = "Inverter"
        Me.TP_Informar.SetToolTip(Me.Ck_Angle_Inv, "Inverte o Tipo de Angulo Mudando o Seno para Cosseno e Vice Versa")
        Me.Ck_Angle_Inv.UseVisualStyleBackColor = True
        '
        'Txt_angulo
        '
        Me.Txt_angulo.AutoSize = True
        Me.Txt_angulo.BackColor = System.Drawing.Color.Transparent
        Me.Txt_angulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_angulo.ForeColor = System.Drawing.Color.White
        Me.Txt_angulo.Location = New System.Drawing.Point(24, 82)
        Me.Txt_angulo.Name = "Txt_angulo"
        Me.Txt_angulo.Size = New System.Drawing.Size(46, 23)
        Me.Txt_angulo.TabIndex = 3
        Me.Txt_angulo.Text = "000"
        Me.Txt_angulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TP_Informar.SetToolTip(Me.Txt_angulo, "Angulo Atual")
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Black
        Me.Button11.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Image = My.Resources.Resources.bin
        Me.Button11.Location = New System.Drawing.Point(288, 164)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(41, 25)
        Me.Button11.TabIndex = 16
        Me.TP_Informar.SetToolTip(Me.Button11, "Zerar a posição das linhas")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Btn_Fecha2
        '
        Me.Btn_Fecha2.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Fecha2.Image = My.Resources.Resources.barra_fecha
        Me.Btn_Fecha2.Location = New System.Drawing.Point(455, 0)
        Me.Btn_Fecha2.Name = "Btn_Fecha2"
        Me.Btn_Fecha2.Size = New System.Drawing.Size(31, 23)
        Me.Btn_Fecha2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Btn_Fecha2.TabIndex = 0
        Me.Btn_Fecha2.TabStop = False
        Me.TP_Informar.SetToolTip(Me.Btn_Fecha2, "Fechar")
        '
        'btn_minimiza2
        '
        Me.btn_minimiza2.BackColor = System.Drawing.Color.Transparent
        Me.btn_minimiza2.Image = My.Resources.Resources.barra_minimiza
        Me.btn_minimiza2.Location = New System.Drawing.Point(428, 0)
        Me.btn_minimiza2.Name = "btn_minimiza2"
        Me.btn_minimiza2.Size = New System.Drawing.Size(27, 23)
        Me.btn_minimiza2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btn_minimiza2.TabIndex = 0
        Me.btn_minimiza2.TabStop = False
        Me.TP_Informar.SetToolTip(Me.btn_minimiza2, "Minimizar")
        '
        'btn_tray2
        '
        Me.btn_tray2.BackColor = System.Drawing.Color.Transparent
        Me.btn_tray2.Image = My.Resources.Resources.barra_compac
        Me.btn_tray2.Location = New System.Drawing.Point(396, 0)
        Me.btn_tray2.Name = "btn_tray2"
        Me.btn_tray2.Size = New System.Drawing.Size(32, 23)
        Me.btn_tray2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btn_tray2.TabIndex = 0
        Me.btn_tray2.TabStop = False
        Me.TP_Informar.SetToolTip(Me.btn_tray2, "Minimizar para o tray")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.time
        Me.PictureBox2.Location = New System.Drawing.Point(4, 473)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(61, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Angle View PrO - Versão: 1.00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(347, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Resolução"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(78, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "      www.lanvatia.com      "
        '
        'Lista_Arquivos
        '
        Me.Lista_Arquivos.BackColor = System.Drawing.Color.AliceBlue
        Me.Lista_Arquivos.FormattingEnabled = True
        Me.Lista_Arquivos.Location = New System.Drawing.Point(8, 417)
        Me.Lista_Arquivos.Name = "Lista_Arquivos"
        Me.Lista_Arquivos.Size = New System.Drawing.Size(324, 43)
        Me.Lista_Arquivos.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(356, 439)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Mouse:"
        '
        'mouse_X
        '
        Me.mouse_X.AutoSize = True
        Me.mouse_X.BackColor = System.Drawing.Color.Transparent
        Me.mouse_X.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouse_X.ForeColor = System.Drawing.Color.White
        Me.mouse_X.Location = New System.Drawing.Point(405, 439)
        Me.mouse_X.Name = "mouse_X"
        Me.mouse_X.Size = New System.Drawing.Size(28, 13)
        Me.mouse_X.TabIndex = 3
        Me.mouse_X.Text = "000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(431, 439)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "x"
        '
        'Mouse_Y
        '
        Me.Mouse_Y.AutoSize = True
        Me.Mouse_Y.BackColor = System.Drawing.Color.Transparent
        Me.Mouse_Y.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_Y.ForeColor = System.Drawing.Color.White
        Me.Mouse_Y.Location = New System.Drawing.Point(443, 439)
        Me.Mouse_Y.Name = "Mouse_Y"
        Me.Mouse_Y.Size = New System.Drawing.Size(28, 13)
        Me.Mouse_Y.TabIndex = 3
        Me.Mouse_Y.Text = "000"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(27, 476)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Atualizar em:"
        '
        'LB_Tempo
        '
        Me.LB_Tempo.AutoSize = True
        Me.LB_Tempo.BackColor = System.Drawing.Color.Transparent
        Me.LB_Tempo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Tempo.Location = New System.Drawing.Point(112, 476)
        Me.LB_Tempo.Name = "LB_Tempo"
        Me.LB_Tempo.Size = New System.Drawing.Size(28, 13)
        Me.LB_Tempo.TabIndex = 3
        Me.LB_Tempo.Text = "000"
        '
        'PB_Atualiza
        '
        Me.PB_Atualiza.BackColor = System.Drawing.Color.AliceBlue
        Me.PB_Atualiza.Location = New System.Drawing.Point(345, 476)
        Me.PB_Atualiza.Name = "PB_Atualiza"
        Me.PB_Atualiza.Size = New System.Drawing.Size(141, 13)
        Me.PB_Atualiza.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(4, 43)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Casas Decimais"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(139, 476)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Seg"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CB_Tempo)
        Me.GroupBox1.Controls.Add(Me.CK_Auto)
        Me.GroupBox1.Location = New System.Drawing.Point(345, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 45)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Atualizar a cada: "
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Ck_Angle_Inv)
        Me.GroupBox2.Controls.Add(Me.CB_Angulo)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Location = New System.Drawing.Point(345, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 62)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ângulo"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Ck_linha_Extra)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.CK_Linha_aux)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(345, 225)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(136, 80)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Opções de Linha"
        '
        'txt_quant
        '
        Me.txt_quant.Location = New System.Drawing.Point(420, 27)
        Me.txt_quant.Name = "txt_quant"
        Me.txt_quant.Size = New System.Drawing.Size(25, 20)
        Me.txt_quant.TabIndex = 0
        Me.txt_quant.Visible = False
        '
        'ProcuraPasta
        '
        Me.ProcuraPasta.Description = "Escolha o diretório onde se encontra as imagens"
        Me.ProcuraPasta.SelectedPath = "C:\Ntreev USA\Pangya\capture"
        '
        'Img_Principal
        '
        Me.Img_Principal.BackColor = System.Drawing.Color.Transparent
        Me.Img_Principal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Img_Principal.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Img_Principal.Location = New System.Drawing.Point(6, 4)
        Me.Img_Principal.Name = "Img_Principal"
        Me.Img_Principal.Size = New System.Drawing.Size(270, 270)
        Me.Img_Principal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img_Principal.TabIndex = 20
        Me.Img_Principal.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(5, 403)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Ultima Imagem:  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb_Nomeimagem
        '
        Me.Lb_Nomeimagem.AutoSize = True
        Me.Lb_Nomeimagem.BackColor = System.Drawing.Color.Transparent
        Me.Lb_Nomeimagem.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Lb_Nomeimagem.Location = New System.Drawing.Point(89, 403)
        Me.Lb_Nomeimagem.Name = "Lb_Nomeimagem"
        Me.Lb_Nomeimagem.Size = New System.Drawing.Size(10, 13)
        Me.Lb_Nomeimagem.TabIndex = 3
        Me.Lb_Nomeimagem.Text = " "
        Me.Lb_Nomeimagem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label123
        '
        Me.label123.AutoSize = True
        Me.label123.BackColor = System.Drawing.Color.Transparent
        Me.label123.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.label123.ForeColor = System.Drawing.Color.Gainsboro
        Me.label123.Location = New System.Drawing.Point(231, 403)
        Me.label123.Name = "label123"
        Me.label123.Size = New System.Drawing.Size(39, 13)
        Me.label123.TabIndex = 3
        Me.label123.Text = "Quant:"
        Me.label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb_Quant_img
        '
        Me.Lb_Quant_img.AutoSize = True
        Me.Lb_Quant_img.BackColor = System.Drawing.Color.Transparent
        Me.Lb_Quant_img.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Lb_Quant_img.Location = New System.Drawing.Point(271, 403)
        Me.Lb_Quant_img.Name = "Lb_Quant_img"
        Me.Lb_Quant_img.Size = New System.Drawing.Size(10, 13)
        Me.Lb_Quant_img.TabIndex = 3
        Me.Lb_Quant_img.Text = " "
        Me.Lb_Quant_img.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(139, 137)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(5, 5)
        Me.Button12.TabIndex = 21
        Me.Button12.Text = "Button7"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        '
        'T_Atualiza_Auto
        '
        Me.T_Atualiza_Auto.Enabled = True
        Me.T_Atualiza_Auto.Interval = 1000
        '
        'P_1
        '
        Me.P_1.Location = New System.Drawing.Point(8, 15)
        Me.P_1.Name = "P_1"
        Me.P_1.Size = New System.Drawing.Size(1, 1)
        Me.P_1.TabIndex = 22
        Me.P_1.UseVisualStyleBackColor = True
        Me.P_1.Visible = False
        '
        'P_2
        '
        Me.P_2.Location = New System.Drawing.Point(15, -2)
        Me.P_2.Name = "P_2"
        Me.P_2.Size = New System.Drawing.Size(1, 1)
        Me.P_2.TabIndex = 22
        Me.P_2.UseVisualStyleBackColor = True
        Me.P_2.Visible = False
        '
        'P_3
        '
        Me.P_3.Location = New System.Drawing.Point(15, 30)
        Me.P_3.Name = "P_3"
        Me.P_3.Size = New System.Drawing.Size(1, 1)
        Me.P_3.TabIndex = 22
        Me.P_3.UseVisualStyleBackColor = True
        Me.P_3.Visible = False
        '
        'P_4
        '
        Me.P_4.Location = New System.Drawing.Point(32, 15)
        Me.P_4.Name = "P_4"
        Me.P_4.Size = New System.Drawing.Size(1, 1)
        Me.P_4.TabIndex = 22
        Me.P_4.UseVisualStyleBackColor = True
        Me.P_4.Visible = False
        '
        'VIP
        '
        Me.VIP.AutoCheck = False
        Me.VIP.AutoSize = True
        Me.VIP.BackColor = System.Drawing.Color.Transparent
        Me.VIP.Checked = True
        Me.VIP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VIP.Location = New System.Drawing.Point(446, 30)
        Me.VIP.Name = "VIP"
        Me.VIP.Size = New System.Drawing.Size(43, 17)
        Me.VIP.TabIndex = 23
        Me.VIP.Text = "VIP"
        Me.VIP.UseVisualStyleBackColor = False
        Me.VIP.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.logo_lanvatia
        Me.PictureBox1.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(295, 76)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.arrow_out
        Me.PictureBox4.Location = New System.Drawing.Point(2, 83)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 30000
        '
        'lb_mensagem
        '
        Me.lb_mensagem.AutoSize = True
        Me.lb_mensagem.BackColor = System.Drawing.Color.Transparent
        Me.lb_mensagem.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_mensagem.Location = New System.Drawing.Point(29, 477)
        Me.lb_mensagem.Name = "lb_mensagem"
        Me.lb_mensagem.Size = New System.Drawing.Size(23, 13)
        Me.lb_mensagem.TabIndex = 3
        Me.lb_mensagem.Text = "    "
        Me.lb_mensagem.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.BackgroundImage = My.Resources.Resources.bg_button
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Image = My.Resources.Resources.folder1
        Me.Button10.Location = New System.Drawing.Point(313, 81)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 25)
        Me.Button10.TabIndex = 16
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(344, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 14)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Sen:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(344, 329)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 14)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Cos:"
        '
        'Seno
        '
        Me.Seno.AutoSize = True
        Me.Seno.BackColor = System.Drawing.Color.Transparent
        Me.Seno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seno.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Seno.Location = New System.Drawing.Point(381, 310)
        Me.Seno.Name = "Seno"
        Me.Seno.Size = New System.Drawing.Size(20, 16)
        Me.Seno.TabIndex = 17
        Me.Seno.Text = "   "
        '
        'Cosseno
        '
        Me.Cosseno.AutoSize = True
        Me.Cosseno.BackColor = System.Drawing.Color.Transparent
        Me.Cosseno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cosseno.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Cosseno.Location = New System.Drawing.Point(381, 329)
        Me.Cosseno.Name = "Cosseno"
        Me.Cosseno.Size = New System.Drawing.Size(20, 16)
        Me.Cosseno.TabIndex = 17
        Me.Cosseno.Text = "   "
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.canto_be
        Me.PictureBox3.Location = New System.Drawing.Point(0, 491)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(9, 9)
        Me.PictureBox3.TabIndex = 25
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.UseWaitCursor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.canto_bd
        Me.PictureBox5.Location = New System.Drawing.Point(486, 491)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(9, 9)
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.UseWaitCursor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.canto_se
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(9, 9)
        Me.PictureBox6.TabIndex = 25
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.UseWaitCursor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources.canto_sd
        Me.PictureBox7.Location = New System.Drawing.Point(486, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(9, 9)
        Me.PictureBox7.TabIndex = 25
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.UseWaitCursor = True
        '
        'Timer_tempo
        '
        Me.Timer_tempo.Interval = 60000
        '
        'Minimiza_Tray
        '
        Me.Minimiza_Tray.ContextMenuStrip = Me.Menu_Tray
        Me.Minimiza_Tray.Icon = CType(resources.GetObject("Minimiza_Tray.Icon"), System.Drawing.Icon)
        Me.Minimiza_Tray.Text = "Lanvatia.com"
        Me.Minimiza_Tray.Visible = True
        '
        'Menu_Tray
        '
        Me.Menu_Tray.BackColor = System.Drawing.Color.White
        Me.Menu_Tray.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Maximizar, Me.CriarUmLinkParaCalculadoraToolStripMenuItem, Me.VincularAoExcel, Me.Site_visitar, Me.FazerUmaDoação, Me.separador, Me.EncerrarPrograma})
        Me.Menu_Tray.Name = "Menu_Tray"
        Me.Menu_Tray.ShowImageMargin = False
        Me.Menu_Tray.Size = New System.Drawing.Size(206, 142)
        '
        'Maximizar
        '
        Me.Maximizar.AutoToolTip = True
        Me.Maximizar.Name = "Maximizar"
        Me.Maximizar.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.Maximizar.Size = New System.Drawing.Size(205, 22)
        Me.Maximizar.Text = "&Maximizar"
        Me.Maximizar.ToolTipText = "Maximizar"
        '
        'CriarUmLinkParaCalculadoraToolStripMenuItem
        '
        Me.CriarUmLinkParaCalculadoraToolStripMenuItem.Enabled = False
        Me.CriarUmLinkParaCalculadoraToolStripMenuItem.Name = "CriarUmLinkParaCalculadoraToolStripMenuItem"
        Me.CriarUmLinkParaCalculadoraToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.CriarUmLinkParaCalculadoraToolStripMenuItem.Text = "Criar um Link para Calculadora"
        '
        'VincularAoExcel
        '
        Me.VincularAoExcel.Enabled = False
        Me.VincularAoExcel.Name = "VincularAoExcel"
        Me.VincularAoExcel.Size = New System.Drawing.Size(205, 22)
        Me.VincularAoExcel.Text = "Vincular ao Excel"
        '
        'Site_visitar
        '
        Me.Site_visitar.Name = "Site_visitar"
        Me.Site_visitar.Size = New System.Drawing.Size(205, 22)
        Me.Site_visitar.Text = "Ir para o Site"
        '
        'FazerUmaDoação
        '
        Me.FazerUmaDoação.Name = "FazerUmaDoação"
        Me.FazerUmaDoação.Size = New System.Drawing.Size(205, 22)
        Me.FazerUmaDoação.Text = "Fazer uma doação"
        '
        'separador
        '
        Me.separador.Name = "separador"
        Me.separador.Size = New System.Drawing.Size(202, 6)
        '
        'EncerrarPrograma
        '
        Me.EncerrarPrograma.Name = "EncerrarPrograma"
        Me.EncerrarPrograma.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.EncerrarPrograma.Size = New System.Drawing.Size(205, 22)
        Me.EncerrarPrograma.Text = "&Encerrar Programa"
        '
        'tempo_restante_final
        '
        Me.tempo_restante_final.Location = New System.Drawing.Point(421, 53)
        Me.tempo_restante_final.Name = "tempo_restante_final"
        Me.tempo_restante_final.Size = New System.Drawing.Size(47, 20)
        Me.tempo_restante_final.TabIndex = 31
        Me.tempo_restante_final.Text = "300"
        Me.tempo_restante_final.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Miniatura)
        Me.Panel1.Location = New System.Drawing.Point(350, 346)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(127, 85)
        Me.Panel1.TabIndex = 32
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ajusta_cima", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Image = My.Resources.Resources.bullet_arrow_up
        Me.Button8.Location = New System.Drawing.Point(58, -3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(10, 10)
        Me.Button8.TabIndex = 21
        Me.Button8.Text = My.MySettings.Default.ajusta_cima
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ajusta_Baixo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Image = My.Resources.Resources.bullet_arrow_down1
        Me.Button13.Location = New System.Drawing.Point(58, 72)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(10, 10)
        Me.Button13.TabIndex = 21
        Me.Button13.Text = My.MySettings.Default.Ajusta_Baixo
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ajusta_Dir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Image = My.Resources.Resources.bullet_arrow_rigth
        Me.Button14.Location = New System.Drawing.Point(115, 37)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(10, 10)
        Me.Button14.TabIndex = 21
        Me.Button14.Text = My.MySettings.Default.Ajusta_Dir
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ajusta_Esq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Image = My.Resources.Resources.bullet_arrow_left
        Me.Button15.Location = New System.Drawing.Point(-4, 35)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(10, 10)
        Me.Button15.TabIndex = 21
        Me.Button15.Text = My.MySettings.Default.Ajusta_Esq
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Miniatura
        '
        Me.Miniatura.BackColor = System.Drawing.Color.Transparent
        Me.Miniatura.Location = New System.Drawing.Point(-71, -52)
        Me.Miniatura.Name = "Miniatura"
        Me.Miniatura.Size = New System.Drawing.Size(269, 187)
        Me.Miniatura.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Miniatura.TabIndex = 22
        Me.Miniatura.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Img_Principal)
        Me.Panel2.Location = New System.Drawing.Point(8, 117)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(281, 277)
        Me.Panel2.TabIndex = 33
        '
        'F_Principal
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = My.MySettings.Default.Cor_Fundo_SKIN
        Me.BackgroundImage = My.Resources.Resources.Layout_final
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(495, 500)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.tempo_restante_final)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.VIP)
        Me.Controls.Add(Me.P_4)
        Me.Controls.Add(Me.Cosseno)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Seno)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.P_3)
        Me.Controls.Add(Me.P_2)
        Me.Controls.Add(Me.P_1)
        Me.Controls.Add(Me.txt_quant)
        Me.Controls.Add(Me.btn_baixo)
        Me.Controls.Add(Me.btn_direita)
        Me.Controls.Add(Me.btn_esquerda)
        Me.Controls.Add(Me.btn_cima)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PB_Atualiza)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Lista_Arquivos)
        Me.Controls.Add(Me.Lb_Res_Alt)
        Me.Controls.Add(Me.Lb_Quant_img)
        Me.Controls.Add(Me.Lb_Nomeimagem)
        Me.Controls.Add(Me.label123)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Lb_Res_Lar)
        Me.Controls.Add(Me.Mouse_Y)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.mouse_X)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Txt_angulo)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LB_Tempo)
        Me.Controls.Add(Me.lb_mensagem)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Txt_diretorio)
        Me.Controls.Add(Me.btn_tray2)
        Me.Controls.Add(Me.btn_minimiza2)
        Me.Controls.Add(Me.Btn_Fecha2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Cor_Fundo_SKIN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "posição", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.posição
        Me.Name = "F_Principal"
        Me.Text = "Angle View Pro 1.00"
        Me.TransparencyKey = System.Drawing.Color.Lime
        CType(Me.Btn_Fecha2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_minimiza2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_tray2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Img_Principal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_Tray.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Miniatura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TP_Informar As System.Windows.Forms.ToolTip
    Friend WithEvents Txt_diretorio As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lb_Res_Lar As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_angulo As System.Windows.Forms.Label
    Friend WithEvents Lista_Arquivos As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents mouse_X As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Mouse_Y As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Lb_Res_Alt As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LB_Tempo As System.Windows.Forms.Label
    Friend WithEvents PB_Atualiza As System.Windows.Forms.ProgressBar
    Friend WithEvents CB_Tempo As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Angulo As System.Windows.Forms.ComboBox
    Friend WithEvents Ck_linha_Extra As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CK_Auto As System.Windows.Forms.CheckBox
    Friend WithEvents CK_Linha_aux As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ProcuraPasta As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lb_Nomeimagem As System.Windows.Forms.Label
    Friend WithEvents label123 As System.Windows.Forms.Label
    Friend WithEvents Lb_Quant_img As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btn_cima As System.Windows.Forms.Button
    Friend WithEvents btn_baixo As System.Windows.Forms.Button
    Friend WithEvents btn_esquerda As System.Windows.Forms.Button
    Friend WithEvents btn_direita As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents T_Atualiza_Auto As System.Windows.Forms.Timer
    Friend WithEvents txt_quant As System.Windows.Forms.TextBox
    Friend WithEvents P_1 As System.Windows.Forms.Button
    Friend WithEvents P_2 As System.Windows.Forms.Button
    Friend WithEvents P_3 As System.Windows.Forms.Button
    Friend WithEvents P_4 As System.Windows.Forms.Button
    Friend WithEvents Fade_Out_Linha As System.Windows.Forms.Timer
    Friend WithEvents VIP As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents lb_mensagem As System.Windows.Forms.Label
    Friend WithEvents Ck_Angle_Inv As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Seno As System.Windows.Forms.Label
    Friend WithEvents Cosseno As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_Fecha2 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_minimiza2 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_tray2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer_tempo As System.Windows.Forms.Timer
    Friend WithEvents Minimiza_Tray As System.Windows.Forms.NotifyIcon
    Friend WithEvents Menu_Tray As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Maximizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Site_visitar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FazerUmaDoação As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents separador As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EncerrarPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tempo_restante_final As System.Windows.Forms.TextBox
    Friend WithEvents CriarUmLinkParaCalculadoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VincularAoExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Miniatura As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Public WithEvents Img_Principal As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
