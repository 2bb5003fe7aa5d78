<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdicionarHino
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAdicionarHino))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.btnProcNaNet = New System.Windows.Forms.Button()
        Me.Lc = New System.Windows.Forms.Label()
        Me.cantor = New System.Windows.Forms.TextBox()
        Me.lblNomeDaMus = New System.Windows.Forms.Label()
        Me.txtNomeDaMusica = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TxtMusica = New System.Windows.Forms.TextBox()
        Me.TxtMusica1 = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.btnSalvar)
        Me.Panel1.Controls.Add(Me.btnProcNaNet)
        Me.Panel1.Controls.Add(Me.Lc)
        Me.Panel1.Controls.Add(Me.cantor)
        Me.Panel1.Controls.Add(Me.lblNomeDaMus)
        Me.Panel1.Controls.Add(Me.txtNomeDaMusica)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 61)
        Me.Panel1.TabIndex = 16
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(500, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = "" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox1.Visible = False
        '
        'btnSalvar
        '
        Me.btnSalvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSalvar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalvar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvar.ForeColor = System.Drawing.Color.Black
        Me.btnSalvar.Location = New System.Drawing.Point(500, 16)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(100, 28)
        Me.btnSalvar.TabIndex = 5
        Me.btnSalvar.Text = "S&alvar"
        Me.btnSalvar.UseVisualStyleBackColor = False
        '
        'btnProcNaNet
        '
        Me.btnProcNaNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnProcNaNet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnProcNaNet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProcNaNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcNaNet.ForeColor = System.Drawing.Color.Black
        Me.btnProcNaNet.Location = New System.Drawing.Point(299, 16)
        Me.btnProcNaNet.Name = "btnProcNaNet"
        Me.btnProcNaNet.Size = New System.Drawing.Size(195, 28)
        Me.btnProcNaNet.TabIndex = 4
        Me.btnProcNaNet.Text = "Procurar Músicas na Internet"
        Me.btnProcNaNet.UseVisualStyleBackColor = False
        '
        'Lc
        '
        Me.Lc.AutoSize = True
        Me.Lc.BackColor = System.Drawing.Color.Transparent
        Me.Lc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lc.ForeColor = System.Drawing.Color.Black
        Me.Lc.Location = New System.Drawing.Point(3, 35)
        Me.Lc.Name = "Lc"
        Me.Lc.Size = New System.Drawing.Size(47, 16)
        Me.Lc.TabIndex = 1
        Me.Lc.Text = "Cantor"
        '
        'cantor
        '
        Me.cantor.AutoCompleteCustomSource.AddRange(New String() {"Voz da Verdade", "Daniel e Samuel", "Lázaro", "Canção e Louvor", "Samuel Mariano", "Anderson Freire", "Bruna Karla", "Aline Barros", "Cassiane", "Damares", "Elaine de Jesus", "Eliane Fernandes", "Fernandinho", "Diante do Trono", "Kemilly Santos", "Gerson Rufino", "Léa Mendonça", "Jamily", "Elias Silva", "Juninho Black", "Delino Marçal", "Henrique Miiller", "Cristina Mel", "Alan e Alex", "Andrea Fontes", "Isadora Pompeo", "Suellen Lima", "Quatro por Um", "Soraya Moraes", "Shirley Carvalhaes", "Régis Danese", "Adhemar de Campos", "Nani Azevedo", "Rose Nascimento", "Mattos Nascimento", "Eyshila", "Fernanda Brum", "David Quinlan", "Armando Filho", "Mara Lima", "Jair Pires", "Marquinhos Gomes", "Preto no Branco", "Paulo César Baruk", "Jotta A", "Lydia Moyses", "Brothers Music", "Leandro Borges", "Alisson e Neide", "Andressa Voz", "Grupo Êxtase", "Gabriela Rocha", "Heloisa Rosa", "Livres Para Adorar", "Juliano Son", "Thalles Roberto", "Nívea Soares", "Hillsong United", "Eli Soares", "Renascer Praise", "Priscilla Alcântara", "Ministério Zoe", "Davi Sacer", "Oficina G3", "Daniela Araújo", "Marcela Tais", "Thayná", "Pregador Luo", "Toque no Altar", "Trazendo a Arca", "Ludmila Ferber", "Novo Som", "Raquel Malafaia", "Kleber Lucas", "Os Arrais"})
        Me.cantor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cantor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cantor.BackColor = System.Drawing.Color.White
        Me.cantor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cantor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cantor.ForeColor = System.Drawing.Color.Black
        Me.cantor.Location = New System.Drawing.Point(119, 33)
        Me.cantor.Name = "cantor"
        Me.cantor.Size = New System.Drawing.Size(174, 22)
        Me.cantor.TabIndex = 0
        '
        'lblNomeDaMus
        '
        Me.lblNomeDaMus.AutoSize = True
        Me.lblNomeDaMus.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeDaMus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeDaMus.ForeColor = System.Drawing.Color.Black
        Me.lblNomeDaMus.Location = New System.Drawing.Point(3, 8)
        Me.lblNomeDaMus.Name = "lblNomeDaMus"
        Me.lblNomeDaMus.Size = New System.Drawing.Size(110, 16)
        Me.lblNomeDaMus.TabIndex = 1
        Me.lblNomeDaMus.Text = "Nome da Música"
        '
        'txtNomeDaMusica
        '
        Me.txtNomeDaMusica.BackColor = System.Drawing.Color.White
        Me.txtNomeDaMusica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNomeDaMusica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeDaMusica.ForeColor = System.Drawing.Color.Black
        Me.txtNomeDaMusica.Location = New System.Drawing.Point(119, 6)
        Me.txtNomeDaMusica.Name = "txtNomeDaMusica"
        Me.txtNomeDaMusica.Size = New System.Drawing.Size(174, 22)
        Me.txtNomeDaMusica.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TxtMusica)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(399, 417)
        Me.Panel2.TabIndex = 2
        '
        'TxtMusica
        '
        Me.TxtMusica.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMusica.Location = New System.Drawing.Point(47, 14)
        Me.TxtMusica.Multiline = True
        Me.TxtMusica.Name = "TxtMusica"
        Me.TxtMusica.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtMusica.Size = New System.Drawing.Size(358, 409)
        Me.TxtMusica.TabIndex = 4
        Me.TxtMusica.Text = "TXT"
        Me.TxtMusica.Visible = False
        '
        'TxtMusica1
        '
        Me.TxtMusica1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtMusica1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtMusica1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMusica1.ForeColor = System.Drawing.Color.Black
        Me.TxtMusica1.Location = New System.Drawing.Point(0, 0)
        Me.TxtMusica1.Multiline = True
        Me.TxtMusica1.Name = "TxtMusica1"
        Me.TxtMusica1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtMusica1.Size = New System.Drawing.Size(399, 417)
        Me.TxtMusica1.TabIndex = 3
        Me.TxtMusica1.Text = "TÍTULO DO HINO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Primeiro verso" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Segundo " & _
            "verso" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Terceiro verso" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Outra Estrofe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Primeiro verso" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Outro ve" & _
            "rso..."
        Me.TxtMusica1.WordWrap = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 61)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TxtMusica1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Size = New System.Drawing.Size(658, 417)
        Me.SplitContainer1.SplitterDistance = 399
        Me.SplitContainer1.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 417)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'FrmAdicionarHino
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(658, 478)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAdicionarHino"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adicionar Novo Hino"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnProcNaNet As System.Windows.Forms.Button
    Friend WithEvents Lc As System.Windows.Forms.Label
    Friend WithEvents cantor As System.Windows.Forms.TextBox
    Friend WithEvents lblNomeDaMus As System.Windows.Forms.Label
    Friend WithEvents txtNomeDaMusica As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TxtMusica As System.Windows.Forms.TextBox
    Friend WithEvents TxtMusica1 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
