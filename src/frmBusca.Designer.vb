<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBusca
    Inherits System.Windows.Forms.Form

    'Form esbarra a substituição de Dispose para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBusca))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PicPesquisa = New System.Windows.Forms.PictureBox()
        Me.ListResultados = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAspas = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtAbreChave = New System.Windows.Forms.TextBox()
        Me.txtFechaChave = New System.Windows.Forms.TextBox()
        Me.txtVirgula = New System.Windows.Forms.TextBox()
        Me.txtResposta = New System.Windows.Forms.TextBox()
        Me.txtMusica = New System.Windows.Forms.TextBox()
        Me.txtTitulo = New System.Windows.Forms.TextBox()
        Me.txtArtistaMusica = New System.Windows.Forms.ListBox()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.string0001 = New System.Windows.Forms.TextBox()
        Me.TXTPesquisa = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.listMUSICAS = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(25, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(441, 22)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Escreva aqui o nome e/ou cantor do hino desejado"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.ImageLocation = "https://api.vagalume.com.br/images/fundo-escuro/103-fundo-escuro-transparente.png" & _
    ""
        Me.PictureBox2.Location = New System.Drawing.Point(23, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox2.TabIndex = 76
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Letras de Músicas")
        '
        'PicPesquisa
        '
        Me.PicPesquisa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PicPesquisa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicPesquisa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPesquisa.Image = CType(resources.GetObject("PicPesquisa.Image"), System.Drawing.Image)
        Me.PicPesquisa.Location = New System.Drawing.Point(472, 47)
        Me.PicPesquisa.Name = "PicPesquisa"
        Me.PicPesquisa.Size = New System.Drawing.Size(39, 30)
        Me.PicPesquisa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPesquisa.TabIndex = 75
        Me.PicPesquisa.TabStop = False
        '
        'ListResultados
        '
        Me.ListResultados.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ListResultados.FormattingEnabled = True
        Me.ListResultados.Location = New System.Drawing.Point(332, 91)
        Me.ListResultados.Name = "ListResultados"
        Me.ListResultados.Size = New System.Drawing.Size(102, 69)
        Me.ListResultados.TabIndex = 62
        Me.ListResultados.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(427, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(23, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(479, 26)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Escreva o nome, cantor, ou um trecho do hino que deseja pesquisar e, logo em segu" & _
    "ida tecle 'Enter'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escolha o hino desejado e clique em 'OK'"
        '
        'txtAspas
        '
        Me.txtAspas.BackColor = System.Drawing.Color.Red
        Me.txtAspas.Location = New System.Drawing.Point(220, 242)
        Me.txtAspas.Name = "txtAspas"
        Me.txtAspas.Size = New System.Drawing.Size(22, 20)
        Me.txtAspas.TabIndex = 59
        Me.txtAspas.Text = """"
        Me.txtAspas.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Vagalume"
        '
        'txtAbreChave
        '
        Me.txtAbreChave.BackColor = System.Drawing.Color.Blue
        Me.txtAbreChave.Location = New System.Drawing.Point(177, 242)
        Me.txtAbreChave.Name = "txtAbreChave"
        Me.txtAbreChave.Size = New System.Drawing.Size(32, 20)
        Me.txtAbreChave.TabIndex = 63
        Me.txtAbreChave.Text = "{"
        Me.txtAbreChave.Visible = False
        '
        'txtFechaChave
        '
        Me.txtFechaChave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFechaChave.Location = New System.Drawing.Point(215, 216)
        Me.txtFechaChave.Name = "txtFechaChave"
        Me.txtFechaChave.Size = New System.Drawing.Size(17, 20)
        Me.txtFechaChave.TabIndex = 64
        Me.txtFechaChave.Text = "}"
        Me.txtFechaChave.Visible = False
        '
        'txtVirgula
        '
        Me.txtVirgula.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtVirgula.Location = New System.Drawing.Point(179, 216)
        Me.txtVirgula.Name = "txtVirgula"
        Me.txtVirgula.Size = New System.Drawing.Size(30, 20)
        Me.txtVirgula.TabIndex = 65
        Me.txtVirgula.Text = ","
        Me.txtVirgula.Visible = False
        '
        'txtResposta
        '
        Me.txtResposta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtResposta.Location = New System.Drawing.Point(253, 91)
        Me.txtResposta.Multiline = True
        Me.txtResposta.Name = "txtResposta"
        Me.txtResposta.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtResposta.Size = New System.Drawing.Size(73, 67)
        Me.txtResposta.TabIndex = 61
        Me.txtResposta.Visible = False
        '
        'txtMusica
        '
        Me.txtMusica.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMusica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMusica.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMusica.ForeColor = System.Drawing.Color.Black
        Me.txtMusica.Location = New System.Drawing.Point(23, 288)
        Me.txtMusica.Multiline = True
        Me.txtMusica.Name = "txtMusica"
        Me.txtMusica.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMusica.Size = New System.Drawing.Size(488, 247)
        Me.txtMusica.TabIndex = 71
        Me.txtMusica.WordWrap = False
        '
        'txtTitulo
        '
        Me.txtTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTitulo.Location = New System.Drawing.Point(179, 164)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(73, 20)
        Me.txtTitulo.TabIndex = 70
        Me.txtTitulo.Visible = False
        '
        'txtArtistaMusica
        '
        Me.txtArtistaMusica.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtArtistaMusica.FormattingEnabled = True
        Me.txtArtistaMusica.Location = New System.Drawing.Point(370, 167)
        Me.txtArtistaMusica.Name = "txtArtistaMusica"
        Me.txtArtistaMusica.Size = New System.Drawing.Size(73, 56)
        Me.txtArtistaMusica.TabIndex = 69
        Me.txtArtistaMusica.Visible = False
        '
        'txtURL
        '
        Me.txtURL.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtURL.Location = New System.Drawing.Point(177, 190)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(75, 20)
        Me.txtURL.TabIndex = 68
        Me.txtURL.Visible = False
        '
        'string0001
        '
        Me.string0001.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.string0001.Location = New System.Drawing.Point(291, 164)
        Me.string0001.Multiline = True
        Me.string0001.Name = "string0001"
        Me.string0001.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.string0001.Size = New System.Drawing.Size(73, 59)
        Me.string0001.TabIndex = 67
        Me.string0001.Visible = False
        '
        'TXTPesquisa
        '
        Me.TXTPesquisa.BackColor = System.Drawing.Color.White
        Me.TXTPesquisa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTPesquisa.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPesquisa.ForeColor = System.Drawing.Color.Black
        Me.TXTPesquisa.Location = New System.Drawing.Point(23, 51)
        Me.TXTPesquisa.Name = "TXTPesquisa"
        Me.TXTPesquisa.Size = New System.Drawing.Size(443, 24)
        Me.TXTPesquisa.TabIndex = 60
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(24, 83)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 197)
        Me.PictureBox1.TabIndex = 72
        Me.PictureBox1.TabStop = False
        '
        'listMUSICAS
        '
        Me.listMUSICAS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.listMUSICAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listMUSICAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listMUSICAS.ForeColor = System.Drawing.Color.Black
        Me.listMUSICAS.FormattingEnabled = True
        Me.listMUSICAS.ItemHeight = 18
        Me.listMUSICAS.Location = New System.Drawing.Point(23, 82)
        Me.listMUSICAS.Name = "listMUSICAS"
        Me.listMUSICAS.Size = New System.Drawing.Size(488, 200)
        Me.listMUSICAS.TabIndex = 66
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 541)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 71)
        Me.Panel1.TabIndex = 78
        '
        'frmBusca
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(534, 612)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PicPesquisa)
        Me.Controls.Add(Me.ListResultados)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAspas)
        Me.Controls.Add(Me.txtAbreChave)
        Me.Controls.Add(Me.txtFechaChave)
        Me.Controls.Add(Me.txtVirgula)
        Me.Controls.Add(Me.txtResposta)
        Me.Controls.Add(Me.txtMusica)
        Me.Controls.Add(Me.txtTitulo)
        Me.Controls.Add(Me.txtArtistaMusica)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.string0001)
        Me.Controls.Add(Me.TXTPesquisa)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.listMUSICAS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBusca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Procurar Musics na Internet"
        Me.TopMost = True
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PicPesquisa As System.Windows.Forms.PictureBox
    Friend WithEvents ListResultados As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtAspas As System.Windows.Forms.TextBox
    Friend WithEvents txtAbreChave As System.Windows.Forms.TextBox
    Friend WithEvents txtFechaChave As System.Windows.Forms.TextBox
    Friend WithEvents txtVirgula As System.Windows.Forms.TextBox
    Friend WithEvents txtResposta As System.Windows.Forms.TextBox
    Friend WithEvents txtMusica As System.Windows.Forms.TextBox
    Friend WithEvents txtTitulo As System.Windows.Forms.TextBox
    Friend WithEvents txtArtistaMusica As System.Windows.Forms.ListBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents string0001 As System.Windows.Forms.TextBox
    Friend WithEvents TXTPesquisa As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents listMUSICAS As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
