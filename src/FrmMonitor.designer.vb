Partial Class FrmMonitor
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Balão = New System.Windows.Forms.ToolTip(Me.components)
        Me.OfdTema = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFundo = New System.Windows.Forms.OpenFileDialog()
        Me.HISTORICOBIBLIADataSet = New WLShow.HISTORICOBIBLIADataSet()
        Me.HistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoricoTableAdapter = New WLShow.HISTORICOBIBLIADataSetTableAdapters.historicoTableAdapter()
        Me.TableAdapterManager = New WLShow.HISTORICOBIBLIADataSetTableAdapters.TableAdapterManager()
        Me.ToolStripWLShow = New System.Windows.Forms.ToolStrip()
        Me.CheckTema = New System.Windows.Forms.ToolStripButton()
        Me.CheckHinos = New System.Windows.Forms.ToolStripButton()
        Me.CheckBiblia = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AVISOROTATIVO = New System.Windows.Forms.ToolStripButton()
        Me.TSBVid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnAjuda = New System.Windows.Forms.ToolStripButton()
        Me.BtnSobre = New System.Windows.Forms.ToolStripButton()
        Me.BOTAOUPDATE = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TsbCurtir = New System.Windows.Forms.ToolStripButton()
        Me.TdbYouTube = New System.Windows.Forms.ToolStripButton()
        Me.BTNDOAR = New System.Windows.Forms.ToolStripButton()
        Me.PanelLouvores = New System.Windows.Forms.Panel()
        Me.LBLHINOSROTULOS = New System.Windows.Forms.Label()
        Me.txtProcHino = New System.Windows.Forms.TextBox()
        Me.listbusca = New System.Windows.Forms.ListBox()
        Me.ListaMusica = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXTHCHinos = New System.Windows.Forms.TextBox()
        Me.TxtMusica = New System.Windows.Forms.TextBox()
        Me.TxtTema = New System.Windows.Forms.TextBox()
        Me.txtVT = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btnTransição = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PanelEstrofes = New System.Windows.Forms.Panel()
        Me.listestrofes = New NishBox.MultiLineListBox()
        Me.LBLESTROFES = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxFONTE = New System.Windows.Forms.ComboBox()
        Me.AplicarFonte_WL = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LBLDEUSFIEL = New gLabel.gLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Branco = New System.Windows.Forms.PictureBox()
        Me.Amarelo = New System.Windows.Forms.PictureBox()
        Me.Vermelho = New System.Windows.Forms.PictureBox()
        Me.Laranja = New System.Windows.Forms.PictureBox()
        Me.Verde = New System.Windows.Forms.PictureBox()
        Me.AzulFraco = New System.Windows.Forms.PictureBox()
        Me.Azul = New System.Windows.Forms.PictureBox()
        Me.Violeta = New System.Windows.Forms.PictureBox()
        Me.preto = New System.Windows.Forms.PictureBox()
        Me.cinza = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AlinharE = New System.Windows.Forms.PictureBox()
        Me.AlinharC = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GLabel1 = New gLabel.gLabel()
        Me.GLabel2 = New gLabel.gLabel()
        Me.GLabel3 = New gLabel.gLabel()
        Me.GLabel4 = New gLabel.gLabel()
        Me.GLabel5 = New gLabel.gLabel()
        Me.GLabel6 = New gLabel.gLabel()
        Me.GLabel7 = New gLabel.gLabel()
        Me.GLabel8 = New gLabel.gLabel()
        Me.PanelHinosBiblia = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.historicoMusicas = New System.Windows.Forms.ListBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnlimp = New System.Windows.Forms.Button()
        Me.ButtonSalvar = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonNVI = New System.Windows.Forms.Button()
        Me.ButtonARC = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DGVBiblia = New System.Windows.Forms.DataGridView()
        Me.CTrad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLivro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivroBiblia = New System.Windows.Forms.TextBox()
        Me.TextBoxoCapitulo = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.numLivroNVI = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PicTemaCulto1 = New System.Windows.Forms.PictureBox()
        Me.Tema1Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema1 = New System.Windows.Forms.Label()
        Me.Tm1 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto2 = New System.Windows.Forms.PictureBox()
        Me.Tema2Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema2 = New System.Windows.Forms.Label()
        Me.Tm2 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto3 = New System.Windows.Forms.PictureBox()
        Me.Tema3Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema3 = New System.Windows.Forms.Label()
        Me.tm3 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto4 = New System.Windows.Forms.PictureBox()
        Me.Tema4Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema4 = New System.Windows.Forms.Label()
        Me.tm4 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto5 = New System.Windows.Forms.PictureBox()
        Me.Tema5Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema5 = New System.Windows.Forms.Label()
        Me.Tm5 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto6 = New System.Windows.Forms.PictureBox()
        Me.Tema6Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema6 = New System.Windows.Forms.Label()
        Me.Tm6 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto7 = New System.Windows.Forms.PictureBox()
        Me.Tema7Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema7 = New System.Windows.Forms.Label()
        Me.tm7 = New System.Windows.Forms.TextBox()
        Me.PicTemaCulto8 = New System.Windows.Forms.PictureBox()
        Me.Tema8Selecionado = New System.Windows.Forms.PictureBox()
        Me.TrocaTema8 = New System.Windows.Forms.Label()
        Me.tm8 = New System.Windows.Forms.TextBox()
        Me.CheckVideoTema = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ListTEma = New System.Windows.Forms.ListBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListVideos = New System.Windows.Forms.ListBox()
        Me.FlashVisualiza = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.CbExibirEmHinosTema = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ButtonADDVideo = New System.Windows.Forms.Button()
        Me.LabelVIDFUNDO = New System.Windows.Forms.Label()
        Me.lblVID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EfeitoTransição = New System.Windows.Forms.CheckBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.ToolStripWLShow.SuspendLayout()
        Me.PanelLouvores.SuspendLayout()
        Me.PanelEstrofes.SuspendLayout()
        Me.PanelHinosBiblia.SuspendLayout()
        CType(Me.HISTORICOBIBLIADataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Branco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amarelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vermelho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Laranja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Verde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AzulFraco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Azul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Violeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cinza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlinharE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlinharC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVBiblia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema1Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema2Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema3Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema4Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema5Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema6Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema7Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTemaCulto8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tema8Selecionado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 40
        '
        'Timer2
        '
        Me.Timer2.Interval = 40
        '
        'ToolTip1
        '
        '
        'Balão
        '
        '
        'OfdTema
        '
        Me.OfdTema.Filter = "Imagens|*.jpg;*.jpeg;*.png;*.bmp;*.gif|Todos os arquivos|*.*"
        Me.OfdTema.Title = "Escolha a imagem do tema"
        '
        'OpenFundo
        '
        Me.OpenFundo.Title = "Escolha o vídeo de fundo"
        '
        'HISTORICOBIBLIADataSet
        '
        Me.HISTORICOBIBLIADataSet.DataSetName = "HISTORICOBIBLIADataSet"
        Me.HISTORICOBIBLIADataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HistoricoBindingSource
        '
        Me.HistoricoBindingSource.DataMember = "historico"
        Me.HistoricoBindingSource.DataSource = Me.HISTORICOBIBLIADataSet
        '
        'HistoricoTableAdapter
        '
        Me.HistoricoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = WLShow.HISTORICOBIBLIADataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.historicoTableAdapter = Me.HistoricoTableAdapter
        '
        'ToolStripWLShow
        '
        Me.ToolStripWLShow.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckTema, Me.CheckHinos, Me.CheckBiblia, Me.ToolStripSeparator1, Me.AVISOROTATIVO, Me.TSBVid, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.BtnAjuda, Me.BtnSobre, Me.BOTAOUPDATE, Me.ToolStripSeparator3, Me.TsbCurtir, Me.TdbYouTube, Me.BTNDOAR})
        Me.ToolStripWLShow.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripWLShow.Name = "ToolStripWLShow"
        Me.ToolStripWLShow.Size = New System.Drawing.Size(1366, 25)
        Me.ToolStripWLShow.TabIndex = 0
        '
        'CheckTema
        '
        Me.CheckTema.CheckOnClick = False
        Me.CheckTema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CheckTema.Name = "CheckTema"
        Me.CheckTema.Text = "Tema"
        Me.CheckTema.ToolTipText = "Mostra só o tema, sem texto"
        '
        'CheckHinos
        '
        Me.CheckHinos.CheckOnClick = False
        Me.CheckHinos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CheckHinos.Name = "CheckHinos"
        Me.CheckHinos.Text = "Hinos"
        Me.CheckHinos.ToolTipText = "Projeta a estrofe selecionada"
        '
        'CheckBiblia
        '
        Me.CheckBiblia.CheckOnClick = False
        Me.CheckBiblia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CheckBiblia.Name = "CheckBiblia"
        Me.CheckBiblia.Text = "Bíblia"
        Me.CheckBiblia.ToolTipText = "Modo Bíblia"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'AVISOROTATIVO
        '
        Me.AVISOROTATIVO.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AVISOROTATIVO.Name = "AVISOROTATIVO"
        Me.AVISOROTATIVO.Text = "Aviso rotativo"
        '
        'TSBVid
        '
        Me.TSBVid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSBVid.Name = "TSBVid"
        Me.TSBVid.Text = "Vídeos"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Repositório bíblico"
        Me.ToolStripButton2.ToolTipText = "Abre o repositório de leituras bíblicas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BtnAjuda
        '
        Me.BtnAjuda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnAjuda.Name = "BtnAjuda"
        Me.BtnAjuda.Text = "Ajuda"
        '
        'BtnSobre
        '
        Me.BtnSobre.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnSobre.Name = "BtnSobre"
        Me.BtnSobre.Text = "Sobre"
        '
        'BOTAOUPDATE
        '
        Me.BOTAOUPDATE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BOTAOUPDATE.Name = "BOTAOUPDATE"
        Me.BOTAOUPDATE.Text = "Atualizar"
        Me.BOTAOUPDATE.ToolTipText = "Procurar atualização"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'TsbCurtir
        '
        Me.TsbCurtir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TsbCurtir.Name = "TsbCurtir"
        Me.TsbCurtir.Text = "Curtir"
        '
        'TdbYouTube
        '
        Me.TdbYouTube.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TdbYouTube.Name = "TdbYouTube"
        Me.TdbYouTube.Text = "YouTube"
        '
        'BTNDOAR
        '
        Me.BTNDOAR.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BTNDOAR.Name = "BTNDOAR"
        Me.BTNDOAR.Text = "Doar"
        '
        'PanelLouvores
        '
        Me.PanelLouvores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLouvores.Controls.Add(Me.LBLHINOSROTULOS)
        Me.PanelLouvores.Controls.Add(Me.txtProcHino)
        Me.PanelLouvores.Controls.Add(Me.listbusca)
        Me.PanelLouvores.Controls.Add(Me.ListaMusica)
        Me.PanelLouvores.Controls.Add(Me.Button1)
        Me.PanelLouvores.Controls.Add(Me.Button2)
        Me.PanelLouvores.Controls.Add(Me.Button3)
        Me.PanelLouvores.Controls.Add(Me.Button6)
        Me.PanelLouvores.Controls.Add(Me.Button5)
        Me.PanelLouvores.Controls.Add(Me.Label4)
        Me.PanelLouvores.Controls.Add(Me.TXTHCHinos)
        Me.PanelLouvores.Controls.Add(Me.TxtMusica)
        Me.PanelLouvores.Controls.Add(Me.TxtTema)
        Me.PanelLouvores.Controls.Add(Me.txtVT)
        Me.PanelLouvores.Controls.Add(Me.CheckBox1)
        Me.PanelLouvores.Controls.Add(Me.btnTransição)
        Me.PanelLouvores.Controls.Add(Me.btn1)
        Me.PanelLouvores.Controls.Add(Me.Button4)
        Me.PanelLouvores.Location = New System.Drawing.Point(6, 32)
        Me.PanelLouvores.Name = "PanelLouvores"
        Me.PanelLouvores.Size = New System.Drawing.Size(300, 680)
        Me.PanelLouvores.TabIndex = 0
        '
        'LBLHINOSROTULOS
        '
        Me.LBLHINOSROTULOS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLHINOSROTULOS.Location = New System.Drawing.Point(4, 4)
        Me.LBLHINOSROTULOS.Name = "LBLHINOSROTULOS"
        Me.LBLHINOSROTULOS.Size = New System.Drawing.Size(290, 16)
        Me.LBLHINOSROTULOS.Text = "Louvores"
        '
        'txtProcHino
        '
        Me.txtProcHino.Location = New System.Drawing.Point(4, 24)
        Me.txtProcHino.Name = "txtProcHino"
        Me.txtProcHino.Size = New System.Drawing.Size(290, 20)
        Me.txtProcHino.TabIndex = 1
        '
        'listbusca
        '
        Me.listbusca.FormattingEnabled = True
        Me.listbusca.Location = New System.Drawing.Point(4, 48)
        Me.listbusca.Name = "listbusca"
        Me.listbusca.Size = New System.Drawing.Size(290, 329)
        Me.listbusca.TabIndex = 2
        Me.listbusca.Visible = False
        '
        'ListaMusica
        '
        Me.ListaMusica.FormattingEnabled = True
        Me.ListaMusica.Location = New System.Drawing.Point(4, 48)
        Me.ListaMusica.Name = "ListaMusica"
        Me.ListaMusica.Size = New System.Drawing.Size(290, 329)
        Me.ListaMusica.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(4, 382)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Exibir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(78, 382)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Editar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(152, 382)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 26)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Excluir"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(226, 382)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(68, 26)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Novo"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(4, 412)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(144, 26)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Mostrar todos"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 16)
        Me.Label4.Text = "Harpa Cristã (número):"
        '
        'TXTHCHinos
        '
        Me.TXTHCHinos.Location = New System.Drawing.Point(150, 443)
        Me.TXTHCHinos.Name = "TXTHCHinos"
        Me.TXTHCHinos.Size = New System.Drawing.Size(144, 20)
        Me.TXTHCHinos.TabIndex = 10
        '
        'TxtMusica
        '
        Me.TxtMusica.Location = New System.Drawing.Point(4, 470)
        Me.TxtMusica.Multiline = True
        Me.TxtMusica.Name = "TxtMusica"
        Me.TxtMusica.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtMusica.Size = New System.Drawing.Size(290, 200)
        Me.TxtMusica.TabIndex = 11
        '
        'TxtTema
        '
        Me.TxtTema.Location = New System.Drawing.Point(0, 0)
        Me.TxtTema.Name = "TxtTema"
        Me.TxtTema.Size = New System.Drawing.Size(10, 10)
        Me.TxtTema.TabIndex = 12
        Me.TxtTema.Visible = False
        '
        'txtVT
        '
        Me.txtVT.Location = New System.Drawing.Point(0, 0)
        Me.txtVT.Name = "txtVT"
        Me.txtVT.Size = New System.Drawing.Size(10, 10)
        Me.txtVT.TabIndex = 13
        Me.txtVT.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox1.TabIndex = 14
        Me.CheckBox1.Visible = False
        '
        'btnTransição
        '
        Me.btnTransição.Location = New System.Drawing.Point(0, 0)
        Me.btnTransição.Name = "btnTransição"
        Me.btnTransição.Size = New System.Drawing.Size(10, 10)
        Me.btnTransição.TabIndex = 15
        Me.btnTransição.Visible = False
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(0, 0)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(10, 10)
        Me.btn1.TabIndex = 16
        Me.btn1.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(10, 10)
        Me.Button4.TabIndex = 17
        Me.Button4.Visible = False
        '
        'PanelEstrofes
        '
        Me.PanelEstrofes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEstrofes.Controls.Add(Me.listestrofes)
        Me.PanelEstrofes.Controls.Add(Me.LBLESTROFES)
        Me.PanelEstrofes.Location = New System.Drawing.Point(312, 32)
        Me.PanelEstrofes.Name = "PanelEstrofes"
        Me.PanelEstrofes.Size = New System.Drawing.Size(380, 420)
        Me.PanelEstrofes.TabIndex = 1
        '
        'listestrofes
        '
        Me.listestrofes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listestrofes.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listestrofes.FormattingEnabled = True
        Me.listestrofes.Name = "listestrofes"
        Me.listestrofes.TabIndex = 0
        '
        'LBLESTROFES
        '
        Me.LBLESTROFES.Dock = System.Windows.Forms.DockStyle.Top
        Me.LBLESTROFES.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLESTROFES.Name = "LBLESTROFES"
        Me.LBLESTROFES.Size = New System.Drawing.Size(378, 20)
        Me.LBLESTROFES.Text = "Estrofes (clique para projetar)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(312, 461)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.Text = "Fonte:"
        '
        'ComboBoxFONTE
        '
        Me.ComboBoxFONTE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFONTE.FormattingEnabled = True
        Me.ComboBoxFONTE.Location = New System.Drawing.Point(356, 458)
        Me.ComboBoxFONTE.Name = "ComboBoxFONTE"
        Me.ComboBoxFONTE.Size = New System.Drawing.Size(198, 21)
        Me.ComboBoxFONTE.TabIndex = 3
        '
        'AplicarFonte_WL
        '
        Me.AplicarFonte_WL.Location = New System.Drawing.Point(558, 456)
        Me.AplicarFonte_WL.Name = "AplicarFonte_WL"
        Me.AplicarFonte_WL.Size = New System.Drawing.Size(70, 26)
        Me.AplicarFonte_WL.TabIndex = 4
        Me.AplicarFonte_WL.Text = "Aplicar"
        Me.AplicarFonte_WL.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"10", "15", "20", "25", "30"})
        Me.ComboBox2.Location = New System.Drawing.Point(634, 458)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(58, 21)
        Me.ComboBox2.TabIndex = 5
        '
        'LBLDEUSFIEL
        '
        Me.LBLDEUSFIEL.BackColor = System.Drawing.Color.DimGray
        Me.LBLDEUSFIEL.Font = New System.Drawing.Font("Arial Black", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLDEUSFIEL.ForeColor = System.Drawing.Color.White
        Me.LBLDEUSFIEL.Glow = 3
        Me.LBLDEUSFIEL.GlowColor = System.Drawing.Color.Black
        Me.LBLDEUSFIEL.Location = New System.Drawing.Point(312, 484)
        Me.LBLDEUSFIEL.Name = "LBLDEUSFIEL"
        Me.LBLDEUSFIEL.Size = New System.Drawing.Size(380, 40)
        Me.LBLDEUSFIEL.Text = "Deus é fiel"
        Me.LBLDEUSFIEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(312, 531)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 16)
        Me.Label13.Text = "Cor do texto:"
        '
        'Branco
        '
        Me.Branco.BackColor = System.Drawing.Color.White
        Me.Branco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Branco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Branco.Location = New System.Drawing.Point(400, 528)
        Me.Branco.Name = "Branco"
        Me.Branco.Size = New System.Drawing.Size(22, 22)
        '
        'Amarelo
        '
        Me.Amarelo.BackColor = System.Drawing.Color.Yellow
        Me.Amarelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Amarelo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Amarelo.Location = New System.Drawing.Point(426, 528)
        Me.Amarelo.Name = "Amarelo"
        Me.Amarelo.Size = New System.Drawing.Size(22, 22)
        '
        'Vermelho
        '
        Me.Vermelho.BackColor = System.Drawing.Color.Red
        Me.Vermelho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Vermelho.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Vermelho.Location = New System.Drawing.Point(452, 528)
        Me.Vermelho.Name = "Vermelho"
        Me.Vermelho.Size = New System.Drawing.Size(22, 22)
        '
        'Laranja
        '
        Me.Laranja.BackColor = System.Drawing.Color.Orange
        Me.Laranja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Laranja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Laranja.Location = New System.Drawing.Point(478, 528)
        Me.Laranja.Name = "Laranja"
        Me.Laranja.Size = New System.Drawing.Size(22, 22)
        '
        'Verde
        '
        Me.Verde.BackColor = System.Drawing.Color.PaleGreen
        Me.Verde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Verde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Verde.Location = New System.Drawing.Point(504, 528)
        Me.Verde.Name = "Verde"
        Me.Verde.Size = New System.Drawing.Size(22, 22)
        '
        'AzulFraco
        '
        Me.AzulFraco.BackColor = System.Drawing.Color.LightBlue
        Me.AzulFraco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AzulFraco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AzulFraco.Location = New System.Drawing.Point(530, 528)
        Me.AzulFraco.Name = "AzulFraco"
        Me.AzulFraco.Size = New System.Drawing.Size(22, 22)
        '
        'Azul
        '
        Me.Azul.BackColor = System.Drawing.Color.Blue
        Me.Azul.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Azul.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Azul.Location = New System.Drawing.Point(556, 528)
        Me.Azul.Name = "Azul"
        Me.Azul.Size = New System.Drawing.Size(22, 22)
        '
        'Violeta
        '
        Me.Violeta.BackColor = System.Drawing.Color.Violet
        Me.Violeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Violeta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Violeta.Location = New System.Drawing.Point(582, 528)
        Me.Violeta.Name = "Violeta"
        Me.Violeta.Size = New System.Drawing.Size(22, 22)
        '
        'preto
        '
        Me.preto.BackColor = System.Drawing.Color.Black
        Me.preto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.preto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.preto.Location = New System.Drawing.Point(608, 528)
        Me.preto.Name = "preto"
        Me.preto.Size = New System.Drawing.Size(22, 22)
        '
        'cinza
        '
        Me.cinza.BackColor = System.Drawing.Color.Gray
        Me.cinza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cinza.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cinza.Location = New System.Drawing.Point(634, 528)
        Me.cinza.Name = "cinza"
        Me.cinza.Size = New System.Drawing.Size(22, 22)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(312, 559)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 16)
        Me.Label14.Text = "Contorno:"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Location = New System.Drawing.Point(400, 556)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Location = New System.Drawing.Point(426, 556)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Red
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Location = New System.Drawing.Point(452, 556)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Orange
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Location = New System.Drawing.Point(478, 556)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.PaleGreen
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(504, 556)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.LightBlue
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Location = New System.Drawing.Point(530, 556)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Blue
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Location = New System.Drawing.Point(556, 556)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Violet
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Location = New System.Drawing.Point(582, 556)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Black
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Location = New System.Drawing.Point(608, 556)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(22, 22)
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Gray
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(634, 556)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(22, 22)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(312, 587)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 16)
        Me.Label10.Text = "Alinhar:"
        '
        'AlinharE
        '
        Me.AlinharE.BackColor = System.Drawing.Color.DimGray
        Me.AlinharE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AlinharE.Location = New System.Drawing.Point(400, 584)
        Me.AlinharE.Name = "AlinharE"
        Me.AlinharE.Size = New System.Drawing.Size(22, 22)
        '
        'AlinharC
        '
        Me.AlinharC.BackColor = System.Drawing.Color.Silver
        Me.AlinharC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AlinharC.Location = New System.Drawing.Point(426, 584)
        Me.AlinharC.Name = "AlinharC"
        Me.AlinharC.Size = New System.Drawing.Size(22, 22)
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(462, 586)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox2.TabIndex = 32
        Me.CheckBox2.Text = "Texto na parte de baixo"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(312, 612)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 16)
        Me.Label11.Text = "Estilos prontos:"
        '
        'GLabel1
        '
        Me.GLabel1.BackColor = System.Drawing.Color.Gray
        Me.GLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel1.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel1.ForeColor = System.Drawing.Color.White
        Me.GLabel1.Glow = 3
        Me.GLabel1.GlowColor = System.Drawing.Color.Black
        Me.GLabel1.Location = New System.Drawing.Point(312, 630)
        Me.GLabel1.Name = "GLabel1"
        Me.GLabel1.Size = New System.Drawing.Size(44, 40)
        Me.GLabel1.Text = "Aa"
        Me.GLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel2
        '
        Me.GLabel2.BackColor = System.Drawing.Color.Gray
        Me.GLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel2.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel2.ForeColor = System.Drawing.Color.Black
        Me.GLabel2.Glow = 3
        Me.GLabel2.GlowColor = System.Drawing.Color.White
        Me.GLabel2.Location = New System.Drawing.Point(359, 630)
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.Size = New System.Drawing.Size(44, 40)
        Me.GLabel2.Text = "Aa"
        Me.GLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel3
        '
        Me.GLabel3.BackColor = System.Drawing.Color.Gray
        Me.GLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel3.ForeColor = System.Drawing.Color.White
        Me.GLabel3.Glow = 3
        Me.GLabel3.GlowColor = System.Drawing.Color.Chocolate
        Me.GLabel3.Location = New System.Drawing.Point(406, 630)
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.Size = New System.Drawing.Size(44, 40)
        Me.GLabel3.Text = "Aa"
        Me.GLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel4
        '
        Me.GLabel4.BackColor = System.Drawing.Color.Gray
        Me.GLabel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel4.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel4.ForeColor = System.Drawing.Color.White
        Me.GLabel4.Glow = 3
        Me.GLabel4.GlowColor = System.Drawing.Color.MidnightBlue
        Me.GLabel4.Location = New System.Drawing.Point(453, 630)
        Me.GLabel4.Name = "GLabel4"
        Me.GLabel4.Size = New System.Drawing.Size(44, 40)
        Me.GLabel4.Text = "Aa"
        Me.GLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel5
        '
        Me.GLabel5.BackColor = System.Drawing.Color.Gray
        Me.GLabel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel5.ForeColor = System.Drawing.Color.Black
        Me.GLabel5.Glow = 3
        Me.GLabel5.GlowColor = System.Drawing.Color.White
        Me.GLabel5.Location = New System.Drawing.Point(500, 630)
        Me.GLabel5.Name = "GLabel5"
        Me.GLabel5.Size = New System.Drawing.Size(44, 40)
        Me.GLabel5.Text = "Aa"
        Me.GLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel6
        '
        Me.GLabel6.BackColor = System.Drawing.Color.Gray
        Me.GLabel6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel6.ForeColor = System.Drawing.Color.White
        Me.GLabel6.Glow = 3
        Me.GLabel6.GlowColor = System.Drawing.Color.Black
        Me.GLabel6.Location = New System.Drawing.Point(547, 630)
        Me.GLabel6.Name = "GLabel6"
        Me.GLabel6.Size = New System.Drawing.Size(44, 40)
        Me.GLabel6.Text = "Aa"
        Me.GLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel7
        '
        Me.GLabel7.BackColor = System.Drawing.Color.Gray
        Me.GLabel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel7.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel7.ForeColor = System.Drawing.Color.Black
        Me.GLabel7.Glow = 0
        Me.GLabel7.GlowColor = System.Drawing.Color.White
        Me.GLabel7.Location = New System.Drawing.Point(594, 630)
        Me.GLabel7.Name = "GLabel7"
        Me.GLabel7.Size = New System.Drawing.Size(44, 40)
        Me.GLabel7.Text = "Aa"
        Me.GLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GLabel8
        '
        Me.GLabel8.BackColor = System.Drawing.Color.Gray
        Me.GLabel8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GLabel8.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel8.ForeColor = System.Drawing.Color.White
        Me.GLabel8.Glow = 0
        Me.GLabel8.GlowColor = System.Drawing.Color.Black
        Me.GLabel8.Location = New System.Drawing.Point(641, 630)
        Me.GLabel8.Name = "GLabel8"
        Me.GLabel8.Size = New System.Drawing.Size(44, 40)
        Me.GLabel8.Text = "Aa"
        Me.GLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelHinosBiblia
        '
        Me.PanelHinosBiblia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHinosBiblia.Controls.Add(Me.Label2)
        Me.PanelHinosBiblia.Controls.Add(Me.historicoMusicas)
        Me.PanelHinosBiblia.Controls.Add(Me.Button10)
        Me.PanelHinosBiblia.Controls.Add(Me.btnlimp)
        Me.PanelHinosBiblia.Controls.Add(Me.ButtonSalvar)
        Me.PanelHinosBiblia.Controls.Add(Me.Button11)
        Me.PanelHinosBiblia.Controls.Add(Me.Label6)
        Me.PanelHinosBiblia.Controls.Add(Me.ButtonNVI)
        Me.PanelHinosBiblia.Controls.Add(Me.ButtonARC)
        Me.PanelHinosBiblia.Controls.Add(Me.Button9)
        Me.PanelHinosBiblia.Controls.Add(Me.Button13)
        Me.PanelHinosBiblia.Controls.Add(Me.Label7)
        Me.PanelHinosBiblia.Controls.Add(Me.DGVBiblia)
        Me.PanelHinosBiblia.Controls.Add(Me.Label5)
        Me.PanelHinosBiblia.Controls.Add(Me.TextBox1)
        Me.PanelHinosBiblia.Controls.Add(Me.TextBoxLivroBiblia)
        Me.PanelHinosBiblia.Controls.Add(Me.TextBoxoCapitulo)
        Me.PanelHinosBiblia.Controls.Add(Me.PictureBox5)
        Me.PanelHinosBiblia.Controls.Add(Me.numLivroNVI)
        Me.PanelHinosBiblia.Controls.Add(Me.PictureBox1)
        Me.PanelHinosBiblia.Controls.Add(Me.PictureBox2)
        Me.PanelHinosBiblia.Controls.Add(Me.PictureBox3)
        Me.PanelHinosBiblia.Controls.Add(Me.PictureBox4)
        Me.PanelHinosBiblia.Location = New System.Drawing.Point(698, 32)
        Me.PanelHinosBiblia.Name = "PanelHinosBiblia"
        Me.PanelHinosBiblia.Size = New System.Drawing.Size(300, 680)
        Me.PanelHinosBiblia.TabIndex = 42
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(290, 16)
        Me.Label2.Text = "Agenda do culto"
        '
        'historicoMusicas
        '
        Me.historicoMusicas.FormattingEnabled = True
        Me.historicoMusicas.Location = New System.Drawing.Point(4, 24)
        Me.historicoMusicas.Name = "historicoMusicas"
        Me.historicoMusicas.Size = New System.Drawing.Size(290, 199)
        Me.historicoMusicas.TabIndex = 1
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(4, 228)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(70, 26)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "Remover"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'btnlimp
        '
        Me.btnlimp.Location = New System.Drawing.Point(78, 228)
        Me.btnlimp.Name = "btnlimp"
        Me.btnlimp.Size = New System.Drawing.Size(70, 26)
        Me.btnlimp.TabIndex = 3
        Me.btnlimp.Text = "Limpar"
        Me.btnlimp.UseVisualStyleBackColor = True
        '
        'ButtonSalvar
        '
        Me.ButtonSalvar.Location = New System.Drawing.Point(152, 228)
        Me.ButtonSalvar.Name = "ButtonSalvar"
        Me.ButtonSalvar.Size = New System.Drawing.Size(70, 26)
        Me.ButtonSalvar.TabIndex = 4
        Me.ButtonSalvar.Text = "Salvar"
        Me.ButtonSalvar.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(226, 228)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(68, 26)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "Abrir"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(290, 16)
        Me.Label6.Text = "Bíblia"
        '
        'ButtonNVI
        '
        Me.ButtonNVI.Location = New System.Drawing.Point(4, 284)
        Me.ButtonNVI.Name = "ButtonNVI"
        Me.ButtonNVI.Size = New System.Drawing.Size(70, 26)
        Me.ButtonNVI.TabIndex = 7
        Me.ButtonNVI.Text = "NVI"
        Me.ButtonNVI.UseVisualStyleBackColor = True
        '
        'ButtonARC
        '
        Me.ButtonARC.Location = New System.Drawing.Point(78, 284)
        Me.ButtonARC.Name = "ButtonARC"
        Me.ButtonARC.Size = New System.Drawing.Size(70, 26)
        Me.ButtonARC.TabIndex = 8
        Me.ButtonARC.Text = "ARC"
        Me.ButtonARC.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(152, 284)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(70, 26)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "NTLH"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(226, 284)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 26)
        Me.Button13.TabIndex = 10
        Me.Button13.Text = "ARA"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(4, 318)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(290, 16)
        Me.Label7.Text = "Leituras na fila (clique para abrir):"
        '
        'DGVBiblia
        '
        Me.DGVBiblia.AllowUserToAddRows = False
        Me.DGVBiblia.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBiblia.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CTrad, Me.CLivro, Me.CCap})
        Me.DGVBiblia.Location = New System.Drawing.Point(4, 338)
        Me.DGVBiblia.Name = "DGVBiblia"
        Me.DGVBiblia.ReadOnly = True
        Me.DGVBiblia.RowHeadersVisible = False
        Me.DGVBiblia.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGVBiblia.Size = New System.Drawing.Size(290, 250)
        Me.DGVBiblia.TabIndex = 12
        '
        'CTrad
        '
        Me.CTrad.HeaderText = "Tradução"
        Me.CTrad.Name = "CTrad"
        Me.CTrad.ReadOnly = True
        Me.CTrad.Width = 70
        '
        'CLivro
        '
        Me.CLivro.HeaderText = "Livro"
        Me.CLivro.Name = "CLivro"
        Me.CLivro.ReadOnly = True
        Me.CLivro.Width = 140
        '
        'CCap
        '
        Me.CCap.HeaderText = "Capítulo"
        Me.CCap.Name = "CCap"
        Me.CCap.ReadOnly = True
        Me.CCap.Width = 60
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 596)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(290, 16)
        Me.Label5.Text = "Última leitura aberta:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 614)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 14
        '
        'TextBoxLivroBiblia
        '
        Me.TextBoxLivroBiblia.Location = New System.Drawing.Point(68, 614)
        Me.TextBoxLivroBiblia.Name = "TextBoxLivroBiblia"
        Me.TextBoxLivroBiblia.ReadOnly = True
        Me.TextBoxLivroBiblia.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxLivroBiblia.TabIndex = 15
        '
        'TextBoxoCapitulo
        '
        Me.TextBoxoCapitulo.Location = New System.Drawing.Point(232, 614)
        Me.TextBoxoCapitulo.Name = "TextBoxoCapitulo"
        Me.TextBoxoCapitulo.ReadOnly = True
        Me.TextBoxoCapitulo.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxoCapitulo.TabIndex = 16
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(4, 640)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(290, 34)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'numLivroNVI
        '
        Me.numLivroNVI.Location = New System.Drawing.Point(0, 0)
        Me.numLivroNVI.Name = "numLivroNVI"
        Me.numLivroNVI.Size = New System.Drawing.Size(10, 10)
        Me.numLivroNVI.TabIndex = 18
        Me.numLivroNVI.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 22
        Me.PictureBox4.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1004, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(350, 16)
        Me.Label8.Text = "Temas (clique na imagem para projetar)"
        '
        'PicTemaCulto1
        '
        Me.PicTemaCulto1.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto1.Location = New System.Drawing.Point(1004, 52)
        Me.PicTemaCulto1.Name = "PicTemaCulto1"
        Me.PicTemaCulto1.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema1Selecionado
        '
        Me.Tema1Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema1Selecionado.Location = New System.Drawing.Point(1004, 102)
        Me.Tema1Selecionado.Name = "Tema1Selecionado"
        Me.Tema1Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema1Selecionado.Visible = False
        '
        'TrocaTema1
        '
        Me.TrocaTema1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema1.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema1.Location = New System.Drawing.Point(1004, 108)
        Me.TrocaTema1.Name = "TrocaTema1"
        Me.TrocaTema1.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema1.Text = "Trocar imagem..."
        '
        'Tm1
        '
        Me.Tm1.Location = New System.Drawing.Point(1004, 124)
        Me.Tm1.Name = "Tm1"
        Me.Tm1.ReadOnly = True
        Me.Tm1.Size = New System.Drawing.Size(84, 20)
        Me.Tm1.TabIndex = 47
        '
        'PicTemaCulto2
        '
        Me.PicTemaCulto2.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto2.Location = New System.Drawing.Point(1092, 52)
        Me.PicTemaCulto2.Name = "PicTemaCulto2"
        Me.PicTemaCulto2.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema2Selecionado
        '
        Me.Tema2Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema2Selecionado.Location = New System.Drawing.Point(1092, 102)
        Me.Tema2Selecionado.Name = "Tema2Selecionado"
        Me.Tema2Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema2Selecionado.Visible = False
        '
        'TrocaTema2
        '
        Me.TrocaTema2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema2.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema2.Location = New System.Drawing.Point(1092, 108)
        Me.TrocaTema2.Name = "TrocaTema2"
        Me.TrocaTema2.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema2.Text = "Trocar imagem..."
        '
        'Tm2
        '
        Me.Tm2.Location = New System.Drawing.Point(1092, 124)
        Me.Tm2.Name = "Tm2"
        Me.Tm2.ReadOnly = True
        Me.Tm2.Size = New System.Drawing.Size(84, 20)
        Me.Tm2.TabIndex = 51
        '
        'PicTemaCulto3
        '
        Me.PicTemaCulto3.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto3.Location = New System.Drawing.Point(1180, 52)
        Me.PicTemaCulto3.Name = "PicTemaCulto3"
        Me.PicTemaCulto3.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema3Selecionado
        '
        Me.Tema3Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema3Selecionado.Location = New System.Drawing.Point(1180, 102)
        Me.Tema3Selecionado.Name = "Tema3Selecionado"
        Me.Tema3Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema3Selecionado.Visible = False
        '
        'TrocaTema3
        '
        Me.TrocaTema3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema3.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema3.Location = New System.Drawing.Point(1180, 108)
        Me.TrocaTema3.Name = "TrocaTema3"
        Me.TrocaTema3.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema3.Text = "Trocar imagem..."
        '
        'tm3
        '
        Me.tm3.Location = New System.Drawing.Point(1180, 124)
        Me.tm3.Name = "tm3"
        Me.tm3.ReadOnly = True
        Me.tm3.Size = New System.Drawing.Size(84, 20)
        Me.tm3.TabIndex = 55
        '
        'PicTemaCulto4
        '
        Me.PicTemaCulto4.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto4.Location = New System.Drawing.Point(1268, 52)
        Me.PicTemaCulto4.Name = "PicTemaCulto4"
        Me.PicTemaCulto4.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema4Selecionado
        '
        Me.Tema4Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema4Selecionado.Location = New System.Drawing.Point(1268, 102)
        Me.Tema4Selecionado.Name = "Tema4Selecionado"
        Me.Tema4Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema4Selecionado.Visible = False
        '
        'TrocaTema4
        '
        Me.TrocaTema4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema4.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema4.Location = New System.Drawing.Point(1268, 108)
        Me.TrocaTema4.Name = "TrocaTema4"
        Me.TrocaTema4.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema4.Text = "Trocar imagem..."
        '
        'tm4
        '
        Me.tm4.Location = New System.Drawing.Point(1268, 124)
        Me.tm4.Name = "tm4"
        Me.tm4.ReadOnly = True
        Me.tm4.Size = New System.Drawing.Size(84, 20)
        Me.tm4.TabIndex = 59
        '
        'PicTemaCulto5
        '
        Me.PicTemaCulto5.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto5.Location = New System.Drawing.Point(1004, 150)
        Me.PicTemaCulto5.Name = "PicTemaCulto5"
        Me.PicTemaCulto5.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema5Selecionado
        '
        Me.Tema5Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema5Selecionado.Location = New System.Drawing.Point(1004, 200)
        Me.Tema5Selecionado.Name = "Tema5Selecionado"
        Me.Tema5Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema5Selecionado.Visible = False
        '
        'TrocaTema5
        '
        Me.TrocaTema5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema5.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema5.Location = New System.Drawing.Point(1004, 206)
        Me.TrocaTema5.Name = "TrocaTema5"
        Me.TrocaTema5.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema5.Text = "Trocar imagem..."
        '
        'Tm5
        '
        Me.Tm5.Location = New System.Drawing.Point(1004, 222)
        Me.Tm5.Name = "Tm5"
        Me.Tm5.ReadOnly = True
        Me.Tm5.Size = New System.Drawing.Size(84, 20)
        Me.Tm5.TabIndex = 63
        '
        'PicTemaCulto6
        '
        Me.PicTemaCulto6.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto6.Location = New System.Drawing.Point(1092, 150)
        Me.PicTemaCulto6.Name = "PicTemaCulto6"
        Me.PicTemaCulto6.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema6Selecionado
        '
        Me.Tema6Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema6Selecionado.Location = New System.Drawing.Point(1092, 200)
        Me.Tema6Selecionado.Name = "Tema6Selecionado"
        Me.Tema6Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema6Selecionado.Visible = False
        '
        'TrocaTema6
        '
        Me.TrocaTema6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema6.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema6.Location = New System.Drawing.Point(1092, 206)
        Me.TrocaTema6.Name = "TrocaTema6"
        Me.TrocaTema6.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema6.Text = "Trocar imagem..."
        '
        'Tm6
        '
        Me.Tm6.Location = New System.Drawing.Point(1092, 222)
        Me.Tm6.Name = "Tm6"
        Me.Tm6.ReadOnly = True
        Me.Tm6.Size = New System.Drawing.Size(84, 20)
        Me.Tm6.TabIndex = 67
        '
        'PicTemaCulto7
        '
        Me.PicTemaCulto7.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto7.Location = New System.Drawing.Point(1180, 150)
        Me.PicTemaCulto7.Name = "PicTemaCulto7"
        Me.PicTemaCulto7.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema7Selecionado
        '
        Me.Tema7Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema7Selecionado.Location = New System.Drawing.Point(1180, 200)
        Me.Tema7Selecionado.Name = "Tema7Selecionado"
        Me.Tema7Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema7Selecionado.Visible = False
        '
        'TrocaTema7
        '
        Me.TrocaTema7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema7.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema7.Location = New System.Drawing.Point(1180, 206)
        Me.TrocaTema7.Name = "TrocaTema7"
        Me.TrocaTema7.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema7.Text = "Trocar imagem..."
        '
        'tm7
        '
        Me.tm7.Location = New System.Drawing.Point(1180, 222)
        Me.tm7.Name = "tm7"
        Me.tm7.ReadOnly = True
        Me.tm7.Size = New System.Drawing.Size(84, 20)
        Me.tm7.TabIndex = 71
        '
        'PicTemaCulto8
        '
        Me.PicTemaCulto8.BackColor = System.Drawing.Color.Black
        Me.PicTemaCulto8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTemaCulto8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTemaCulto8.Location = New System.Drawing.Point(1268, 150)
        Me.PicTemaCulto8.Name = "PicTemaCulto8"
        Me.PicTemaCulto8.Size = New System.Drawing.Size(84, 50)
        Me.PicTemaCulto8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Tema8Selecionado
        '
        Me.Tema8Selecionado.BackColor = System.Drawing.Color.Lime
        Me.Tema8Selecionado.Location = New System.Drawing.Point(1268, 200)
        Me.Tema8Selecionado.Name = "Tema8Selecionado"
        Me.Tema8Selecionado.Size = New System.Drawing.Size(84, 4)
        Me.Tema8Selecionado.Visible = False
        '
        'TrocaTema8
        '
        Me.TrocaTema8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrocaTema8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrocaTema8.ForeColor = System.Drawing.Color.Blue
        Me.TrocaTema8.Location = New System.Drawing.Point(1268, 206)
        Me.TrocaTema8.Name = "TrocaTema8"
        Me.TrocaTema8.Size = New System.Drawing.Size(84, 14)
        Me.TrocaTema8.Text = "Trocar imagem..."
        '
        'tm8
        '
        Me.tm8.Location = New System.Drawing.Point(1268, 222)
        Me.tm8.Name = "tm8"
        Me.tm8.ReadOnly = True
        Me.tm8.Size = New System.Drawing.Size(84, 20)
        Me.tm8.TabIndex = 75
        '
        'CheckVideoTema
        '
        Me.CheckVideoTema.AutoSize = True
        Me.CheckVideoTema.Location = New System.Drawing.Point(1004, 250)
        Me.CheckVideoTema.Name = "CheckVideoTema"
        Me.CheckVideoTema.Size = New System.Drawing.Size(160, 17)
        Me.CheckVideoTema.TabIndex = 76
        Me.CheckVideoTema.Text = "Usar tema em vídeo"
        Me.CheckVideoTema.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1224, 246)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(130, 26)
        Me.Button8.TabIndex = 77
        Me.Button8.Text = "Atualizar temas"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ListTEma
        '
        Me.ListTEma.FormattingEnabled = True
        Me.ListTEma.Location = New System.Drawing.Point(1004, 274)
        Me.ListTEma.Name = "ListTEma"
        Me.ListTEma.Size = New System.Drawing.Size(350, 56)
        Me.ListTEma.TabIndex = 78
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(1004, 336)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(170, 16)
        Me.Label39.Text = "Vídeos de fundo"
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(1180, 336)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 16)
        Me.Label3.Text = "Como adicionar vídeos?"
        '
        'ListVideos
        '
        Me.ListVideos.FormattingEnabled = True
        Me.ListVideos.Location = New System.Drawing.Point(1004, 356)
        Me.ListVideos.Name = "ListVideos"
        Me.ListVideos.Size = New System.Drawing.Size(170, 108)
        Me.ListVideos.TabIndex = 81
        '
        'FlashVisualiza
        '
        Me.FlashVisualiza.Location = New System.Drawing.Point(1180, 356)
        Me.FlashVisualiza.Name = "FlashVisualiza"
        Me.FlashVisualiza.Size = New System.Drawing.Size(174, 108)
        Me.FlashVisualiza.TabIndex = 82
        '
        'CbExibirEmHinosTema
        '
        Me.CbExibirEmHinosTema.AutoSize = True
        Me.CbExibirEmHinosTema.Location = New System.Drawing.Point(1004, 468)
        Me.CbExibirEmHinosTema.Name = "CbExibirEmHinosTema"
        Me.CbExibirEmHinosTema.Size = New System.Drawing.Size(300, 17)
        Me.CbExibirEmHinosTema.TabIndex = 83
        Me.CbExibirEmHinosTema.Text = "Mostrar o tema sobre o vídeo de fundo"
        Me.CbExibirEmHinosTema.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1004, 490)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 26)
        Me.Button7.TabIndex = 84
        Me.Button7.Text = "Usar fundo"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(1092, 490)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(84, 26)
        Me.Button12.TabIndex = 85
        Me.Button12.Text = "Reproduzir"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(1180, 490)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(84, 26)
        Me.Button14.TabIndex = 86
        Me.Button14.Text = "Prévia"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'ButtonADDVideo
        '
        Me.ButtonADDVideo.Location = New System.Drawing.Point(1268, 490)
        Me.ButtonADDVideo.Name = "ButtonADDVideo"
        Me.ButtonADDVideo.Size = New System.Drawing.Size(86, 26)
        Me.ButtonADDVideo.TabIndex = 87
        Me.ButtonADDVideo.Text = "Atualizar"
        Me.ButtonADDVideo.UseVisualStyleBackColor = True
        '
        'LabelVIDFUNDO
        '
        Me.LabelVIDFUNDO.Location = New System.Drawing.Point(0, 0)
        Me.LabelVIDFUNDO.Name = "LabelVIDFUNDO"
        Me.LabelVIDFUNDO.Size = New System.Drawing.Size(10, 10)
        Me.LabelVIDFUNDO.TabIndex = 88
        Me.LabelVIDFUNDO.Visible = False
        '
        'lblVID
        '
        Me.lblVID.Location = New System.Drawing.Point(0, 0)
        Me.lblVID.Name = "lblVID"
        Me.lblVID.Size = New System.Drawing.Size(10, 10)
        Me.lblVID.TabIndex = 89
        Me.lblVID.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 10)
        Me.Label12.TabIndex = 90
        Me.Label12.Visible = False
        '
        'EfeitoTransição
        '
        Me.EfeitoTransição.AutoSize = True
        Me.EfeitoTransição.Location = New System.Drawing.Point(1004, 528)
        Me.EfeitoTransição.Name = "EfeitoTransição"
        Me.EfeitoTransição.Size = New System.Drawing.Size(150, 17)
        Me.EfeitoTransição.TabIndex = 91
        Me.EfeitoTransição.Text = "Efeito de transição"
        Me.EfeitoTransição.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(1160, 529)
        Me.ProgressBar1.Maximum = 25
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(194, 14)
        Me.ProgressBar1.TabIndex = 92
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(1004, 552)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(130, 26)
        Me.Button15.TabIndex = 93
        Me.Button15.Text = "Ocultar texto"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(1138, 552)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(110, 26)
        Me.Button17.TabIndex = 94
        Me.Button17.Text = "Testar efeito"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(0, 0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(10, 10)
        Me.Button16.TabIndex = 95
        Me.Button16.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(1004, 588)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(350, 16)
        Me.Label9.Text = "Opacidade do fundo:"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(1004, 606)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(350, 45)
        Me.TrackBar1.TabIndex = 97
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = 100
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(1004, 656)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(172, 26)
        Me.Button18.TabIndex = 98
        Me.Button18.Text = "Mostrar texto de teste"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(1182, 656)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(172, 26)
        Me.Button19.TabIndex = 99
        Me.Button19.Text = "Ocultar texto de teste"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'FrmMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 718)
        Me.Controls.Add(Me.PanelLouvores)
        Me.Controls.Add(Me.PanelEstrofes)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxFONTE)
        Me.Controls.Add(Me.AplicarFonte_WL)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.LBLDEUSFIEL)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Branco)
        Me.Controls.Add(Me.Amarelo)
        Me.Controls.Add(Me.Vermelho)
        Me.Controls.Add(Me.Laranja)
        Me.Controls.Add(Me.Verde)
        Me.Controls.Add(Me.AzulFraco)
        Me.Controls.Add(Me.Azul)
        Me.Controls.Add(Me.Violeta)
        Me.Controls.Add(Me.preto)
        Me.Controls.Add(Me.cinza)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AlinharE)
        Me.Controls.Add(Me.AlinharC)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GLabel1)
        Me.Controls.Add(Me.GLabel2)
        Me.Controls.Add(Me.GLabel3)
        Me.Controls.Add(Me.GLabel4)
        Me.Controls.Add(Me.GLabel5)
        Me.Controls.Add(Me.GLabel6)
        Me.Controls.Add(Me.GLabel7)
        Me.Controls.Add(Me.GLabel8)
        Me.Controls.Add(Me.PanelHinosBiblia)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PicTemaCulto1)
        Me.Controls.Add(Me.Tema1Selecionado)
        Me.Controls.Add(Me.TrocaTema1)
        Me.Controls.Add(Me.Tm1)
        Me.Controls.Add(Me.PicTemaCulto2)
        Me.Controls.Add(Me.Tema2Selecionado)
        Me.Controls.Add(Me.TrocaTema2)
        Me.Controls.Add(Me.Tm2)
        Me.Controls.Add(Me.PicTemaCulto3)
        Me.Controls.Add(Me.Tema3Selecionado)
        Me.Controls.Add(Me.TrocaTema3)
        Me.Controls.Add(Me.tm3)
        Me.Controls.Add(Me.PicTemaCulto4)
        Me.Controls.Add(Me.Tema4Selecionado)
        Me.Controls.Add(Me.TrocaTema4)
        Me.Controls.Add(Me.tm4)
        Me.Controls.Add(Me.PicTemaCulto5)
        Me.Controls.Add(Me.Tema5Selecionado)
        Me.Controls.Add(Me.TrocaTema5)
        Me.Controls.Add(Me.Tm5)
        Me.Controls.Add(Me.PicTemaCulto6)
        Me.Controls.Add(Me.Tema6Selecionado)
        Me.Controls.Add(Me.TrocaTema6)
        Me.Controls.Add(Me.Tm6)
        Me.Controls.Add(Me.PicTemaCulto7)
        Me.Controls.Add(Me.Tema7Selecionado)
        Me.Controls.Add(Me.TrocaTema7)
        Me.Controls.Add(Me.tm7)
        Me.Controls.Add(Me.PicTemaCulto8)
        Me.Controls.Add(Me.Tema8Selecionado)
        Me.Controls.Add(Me.TrocaTema8)
        Me.Controls.Add(Me.tm8)
        Me.Controls.Add(Me.CheckVideoTema)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ListTEma)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListVideos)
        Me.Controls.Add(Me.FlashVisualiza)
        Me.Controls.Add(Me.CbExibirEmHinosTema)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.ButtonADDVideo)
        Me.Controls.Add(Me.LabelVIDFUNDO)
        Me.Controls.Add(Me.lblVID)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.EfeitoTransição)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.ToolStripWLShow)
        Me.Name = "FrmMonitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Monitor"
        Me.ToolTip1.SetToolTip(Me.txtProcHino, "Digite parte do nome e tecle Enter")
        Me.ToolTip1.SetToolTip(Me.TXTHCHinos, "Digite o número do hino e tecle Enter")
        Me.Balão.SetToolTip(Me.Button15, "Esconde o texto projetado")
        Me.Balão.SetToolTip(Me.GLabel8, "Texto branco sem contorno")
        Me.Balão.SetToolTip(Me.Button18, "Mostra a janela de teste de texto")
        Me.Balão.SetToolTip(Me.Button19, "Esconde a janela de teste de texto")
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema8Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema7Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema6Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema5Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema4Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema3Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema2Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tema1Selecionado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTemaCulto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVBiblia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlinharC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlinharE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cinza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Violeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Azul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AzulFraco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Verde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Laranja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vermelho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amarelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Branco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HISTORICOBIBLIADataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripWLShow.ResumeLayout(False)
        Me.ToolStripWLShow.PerformLayout()
        Me.PanelLouvores.ResumeLayout(False)
        Me.PanelLouvores.PerformLayout()
        Me.PanelEstrofes.ResumeLayout(False)
        Me.PanelEstrofes.PerformLayout()
        Me.PanelHinosBiblia.ResumeLayout(False)
        Me.PanelHinosBiblia.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripWLShow As System.Windows.Forms.ToolStrip
    Friend WithEvents CheckTema As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckHinos As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBiblia As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AVISOROTATIVO As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBVid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnAjuda As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnSobre As System.Windows.Forms.ToolStripButton
    Friend WithEvents BOTAOUPDATE As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelEstrofes As System.Windows.Forms.Panel
    Friend WithEvents LBLESTROFES As System.Windows.Forms.Label
    Friend WithEvents PanelLouvores As System.Windows.Forms.Panel
    Friend WithEvents TxtMusica As System.Windows.Forms.TextBox
    Friend WithEvents TxtTema As System.Windows.Forms.TextBox
    Friend WithEvents txtVT As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Tm1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LBLHINOSROTULOS As System.Windows.Forms.Label
    Friend WithEvents btnTransição As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TXTHCHinos As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtProcHino As System.Windows.Forms.TextBox
    Friend WithEvents listbusca As System.Windows.Forms.ListBox
    Friend WithEvents ListaMusica As System.Windows.Forms.ListBox
    Friend WithEvents PanelHinosBiblia As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ButtonSalvar As System.Windows.Forms.Button
    Friend WithEvents btnlimp As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents historicoMusicas As System.Windows.Forms.ListBox
    Friend WithEvents cinza As System.Windows.Forms.PictureBox
    Friend WithEvents preto As System.Windows.Forms.PictureBox
    Friend WithEvents Violeta As System.Windows.Forms.PictureBox
    Friend WithEvents Azul As System.Windows.Forms.PictureBox
    Friend WithEvents AzulFraco As System.Windows.Forms.PictureBox
    Friend WithEvents Verde As System.Windows.Forms.PictureBox
    Friend WithEvents Laranja As System.Windows.Forms.PictureBox
    Friend WithEvents Vermelho As System.Windows.Forms.PictureBox
    Friend WithEvents Amarelo As System.Windows.Forms.PictureBox
    Friend WithEvents Branco As System.Windows.Forms.PictureBox
    Friend WithEvents AlinharE As System.Windows.Forms.PictureBox
    Friend WithEvents AlinharC As System.Windows.Forms.PictureBox
    Friend WithEvents CheckVideoTema As System.Windows.Forms.CheckBox
    Friend WithEvents AplicarFonte_WL As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFONTE As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ListTEma As System.Windows.Forms.ListBox
    Friend WithEvents ButtonADDVideo As System.Windows.Forms.Button
    Friend WithEvents LabelVIDFUNDO As System.Windows.Forms.Label
    Friend WithEvents lblVID As System.Windows.Forms.Label
    Friend WithEvents ListVideos As System.Windows.Forms.ListBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CbExibirEmHinosTema As System.Windows.Forms.CheckBox
    Friend WithEvents TrocaTema8 As System.Windows.Forms.Label
End Class
