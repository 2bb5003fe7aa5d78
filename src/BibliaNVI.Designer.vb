<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BibliaNVI
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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
        Dim LIVROLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim VERLabel As System.Windows.Forms.Label
        Dim TEXTOLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BibliaNVI))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.BIBLIA_ARC = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtLivroBibliaNVI = New System.Windows.Forms.TextBox()
        Me.numLivroNVI = New System.Windows.Forms.TextBox()
        Me.capituloNVI = New System.Windows.Forms.TextBox()
        Me.cmbLivroBibliaNVI = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LIVROTextBox = New System.Windows.Forms.TextBox()
        Me.BIBLIABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NVIDataSet = New WLShow.NVIDataSet()
        Me.CAPTextBox = New System.Windows.Forms.TextBox()
        Me.BIBLIABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.NVITextBox = New System.Windows.Forms.TextBox()
        Me.VersiculoNVI = New System.Windows.Forms.TextBox()
        Me.BIBLIANVIDataGridView = New System.Windows.Forms.DataGridView()
        Me.LIVRODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEXTODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIBLIATableAdapter = New WLShow.NVIDataSetTableAdapters.BIBLIATableAdapter()
        Me.TableAdapterManager = New WLShow.NVIDataSetTableAdapters.TableAdapterManager()
        LIVROLabel = New System.Windows.Forms.Label()
        CAPLabel = New System.Windows.Forms.Label()
        VERLabel = New System.Windows.Forms.Label()
        TEXTOLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.BIBLIABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NVIDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BIBLIABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BIBLIABindingNavigator.SuspendLayout()
        CType(Me.BIBLIANVIDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LIVROLabel
        '
        LIVROLabel.AutoSize = True
        LIVROLabel.Location = New System.Drawing.Point(218, 220)
        LIVROLabel.Name = "LIVROLabel"
        LIVROLabel.Size = New System.Drawing.Size(42, 13)
        LIVROLabel.TabIndex = 248
        LIVROLabel.Text = "LIVRO:"
        LIVROLabel.Visible = False
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(218, 246)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 250
        CAPLabel.Text = "CAP:"
        CAPLabel.Visible = False
        '
        'VERLabel
        '
        VERLabel.AutoSize = True
        VERLabel.Location = New System.Drawing.Point(218, 272)
        VERLabel.Name = "VERLabel"
        VERLabel.Size = New System.Drawing.Size(32, 13)
        VERLabel.TabIndex = 252
        VERLabel.Text = "VER:"
        VERLabel.Visible = False
        '
        'TEXTOLabel
        '
        TEXTOLabel.AutoSize = True
        TEXTOLabel.Location = New System.Drawing.Point(218, 298)
        TEXTOLabel.Name = "TEXTOLabel"
        TEXTOLabel.Size = New System.Drawing.Size(46, 13)
        TEXTOLabel.TabIndex = 254
        TEXTOLabel.Text = "TEXTO:"
        TEXTOLabel.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "1 Samuel", "2 Samuel", "1 Reis", "2 Reis", "1 Crônicas", "2 Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações de Jeremias", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "1 Coríntios", "2 Coríntios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "1 Tessalonicenses", "2 Tessalonicenses", "1 Timóteo", "2 Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "1 Pedro", "2 Pedro", "1 João", "2 João", "3 João", "Judas", "Apocalipse"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 79)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(159, 450)
        Me.ListBox1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.BIBLIA_ARC)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtLivroBibliaNVI)
        Me.Panel1.Controls.Add(Me.numLivroNVI)
        Me.Panel1.Controls.Add(Me.capituloNVI)
        Me.Panel1.Controls.Add(Me.cmbLivroBibliaNVI)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(840, 56)
        Me.Panel1.TabIndex = 1
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(596, 14)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(51, 36)
        Me.Button13.TabIndex = 269
        Me.Button13.Text = "ARA"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(539, 14)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(51, 36)
        Me.Button9.TabIndex = 268
        Me.Button9.Text = "NTLH"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'BIBLIA_ARC
        '
        Me.BIBLIA_ARC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.BIBLIA_ARC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BIBLIA_ARC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BIBLIA_ARC.ForeColor = System.Drawing.Color.Black
        Me.BIBLIA_ARC.Location = New System.Drawing.Point(482, 14)
        Me.BIBLIA_ARC.Name = "BIBLIA_ARC"
        Me.BIBLIA_ARC.Size = New System.Drawing.Size(51, 36)
        Me.BIBLIA_ARC.TabIndex = 267
        Me.BIBLIA_ARC.Text = "ARC"
        Me.BIBLIA_ARC.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(342, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 262
        Me.Button1.Text = "Adicionar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(267, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 249
        Me.Label2.Text = "Capítulo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "Livro da Bíblia"
        '
        'txtLivroBibliaNVI
        '
        Me.txtLivroBibliaNVI.AutoCompleteCustomSource.AddRange(New String() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "1 Samuel", "2 Samuel", "1 Reis", "2 Reis", "1 Crônicas", "2 Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "1 Coríntios", "2 Coríntios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "1 Tessalonicenses", "2 Tessalonicenses", "1 Timóteo", "2 Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "1 Pedro", "2 Pedro", "1 João", "2 João", "3 João", "Judas", "Apocalipse"})
        Me.txtLivroBibliaNVI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtLivroBibliaNVI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtLivroBibliaNVI.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtLivroBibliaNVI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLivroBibliaNVI.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.txtLivroBibliaNVI.ForeColor = System.Drawing.Color.White
        Me.txtLivroBibliaNVI.Location = New System.Drawing.Point(96, 55)
        Me.txtLivroBibliaNVI.Name = "txtLivroBibliaNVI"
        Me.txtLivroBibliaNVI.Size = New System.Drawing.Size(140, 25)
        Me.txtLivroBibliaNVI.TabIndex = 136
        Me.txtLivroBibliaNVI.Visible = False
        '
        'numLivroNVI
        '
        Me.numLivroNVI.Location = New System.Drawing.Point(392, 12)
        Me.numLivroNVI.Name = "numLivroNVI"
        Me.numLivroNVI.Size = New System.Drawing.Size(89, 20)
        Me.numLivroNVI.TabIndex = 132
        Me.numLivroNVI.Visible = False
        '
        'capituloNVI
        '
        Me.capituloNVI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.capituloNVI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.capituloNVI.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.capituloNVI.ForeColor = System.Drawing.Color.Black
        Me.capituloNVI.Location = New System.Drawing.Point(265, 25)
        Me.capituloNVI.Name = "capituloNVI"
        Me.capituloNVI.Size = New System.Drawing.Size(71, 25)
        Me.capituloNVI.TabIndex = 247
        '
        'cmbLivroBibliaNVI
        '
        Me.cmbLivroBibliaNVI.AutoCompleteCustomSource.AddRange(New String() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "1 Samuel", "2 Samuel", "1 Reis", "2 Reis", "1 Crônicas", "2 Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "1 Coríntios", "2 Coríntios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "1 Tessalonicenses", "2 Tessalonicenses", "1 Timóteo", "2 Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "1 Pedro", "2 Pedro", "1 João", "2 João", "3 João", "Judas", "Apocalipse"})
        Me.cmbLivroBibliaNVI.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbLivroBibliaNVI.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbLivroBibliaNVI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbLivroBibliaNVI.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbLivroBibliaNVI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLivroBibliaNVI.ForeColor = System.Drawing.Color.Black
        Me.cmbLivroBibliaNVI.FormattingEnabled = True
        Me.cmbLivroBibliaNVI.Items.AddRange(New Object() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "1 Samuel", "2 Samuel", "1 Reis", "2 Reis", "1 Crônicas", "2 Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações de Jeremias", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "1 Coríntios", "2 Coríntios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "1 Tessalonicenses", "2 Tessalonicenses", "1 Timóteo", "2 Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "1 Pedro", "2 Pedro", "1 João", "2 João", "3 João", "Judas", "Apocalipse"})
        Me.cmbLivroBibliaNVI.Location = New System.Drawing.Point(3, 25)
        Me.cmbLivroBibliaNVI.Name = "cmbLivroBibliaNVI"
        Me.cmbLivroBibliaNVI.Size = New System.Drawing.Size(257, 24)
        Me.cmbLivroBibliaNVI.TabIndex = 246
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(666, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 48)
        Me.Label3.TabIndex = 245
        Me.Label3.Text = vbCrLf & "Bíblia NVI" & vbCrLf & "Nova Versão Internacional"
        '
        'LIVROTextBox
        '
        Me.LIVROTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIABindingSource, "LIVRO", True))
        Me.LIVROTextBox.Location = New System.Drawing.Point(270, 217)
        Me.LIVROTextBox.Name = "LIVROTextBox"
        Me.LIVROTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LIVROTextBox.TabIndex = 249
        Me.LIVROTextBox.Visible = False
        '
        'BIBLIABindingSource
        '
        Me.BIBLIABindingSource.DataMember = "BIBLIA"
        Me.BIBLIABindingSource.DataSource = Me.NVIDataSet
        '
        'NVIDataSet
        '
        Me.NVIDataSet.DataSetName = "NVIDataSet"
        Me.NVIDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIABindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(270, 243)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CAPTextBox.TabIndex = 251
        Me.CAPTextBox.Visible = False
        '
        'BIBLIABindingNavigator
        '
        Me.BIBLIABindingNavigator.AddNewItem = Nothing
        Me.BIBLIABindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BIBLIABindingNavigator.BindingSource = Me.BIBLIABindingSource
        Me.BIBLIABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BIBLIABindingNavigator.CountItemFormat = "de {0}"
        Me.BIBLIABindingNavigator.DeleteItem = Nothing
        Me.BIBLIABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1})
        Me.BIBLIABindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BIBLIABindingNavigator.Location = New System.Drawing.Point(0, 56)
        Me.BIBLIABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BIBLIABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BIBLIABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BIBLIABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BIBLIABindingNavigator.Name = "BIBLIABindingNavigator"
        Me.BIBLIABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BIBLIABindingNavigator.Size = New System.Drawing.Size(840, 23)
        Me.BIBLIABindingNavigator.TabIndex = 244
        Me.BIBLIABindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Black
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 15)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BindingNavigatorPositionItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Black
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripButton1.Text = "OK"
        '
        'NVITextBox
        '
        Me.NVITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIABindingSource, "TEXTO", True))
        Me.NVITextBox.Location = New System.Drawing.Point(270, 295)
        Me.NVITextBox.Name = "NVITextBox"
        Me.NVITextBox.Size = New System.Drawing.Size(100, 20)
        Me.NVITextBox.TabIndex = 255
        '
        'VersiculoNVI
        '
        Me.VersiculoNVI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIABindingSource, "VER", True))
        Me.VersiculoNVI.Location = New System.Drawing.Point(270, 269)
        Me.VersiculoNVI.Name = "VersiculoNVI"
        Me.VersiculoNVI.Size = New System.Drawing.Size(100, 20)
        Me.VersiculoNVI.TabIndex = 253
        '
        'BIBLIANVIDataGridView
        '
        Me.BIBLIANVIDataGridView.AllowUserToAddRows = False
        Me.BIBLIANVIDataGridView.AllowUserToDeleteRows = False
        Me.BIBLIANVIDataGridView.AllowUserToResizeColumns = False
        Me.BIBLIANVIDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BIBLIANVIDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.BIBLIANVIDataGridView.AutoGenerateColumns = False
        Me.BIBLIANVIDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.BIBLIANVIDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BIBLIANVIDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.BIBLIANVIDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(141, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BIBLIANVIDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.BIBLIANVIDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BIBLIANVIDataGridView.ColumnHeadersVisible = False
        Me.BIBLIANVIDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LIVRODataGridViewTextBoxColumn, Me.CAPDataGridViewTextBoxColumn, Me.VERDataGridViewTextBoxColumn, Me.TEXTODataGridViewTextBoxColumn})
        Me.BIBLIANVIDataGridView.DataSource = Me.BIBLIABindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BIBLIANVIDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.BIBLIANVIDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BIBLIANVIDataGridView.Location = New System.Drawing.Point(159, 79)
        Me.BIBLIANVIDataGridView.MultiSelect = False
        Me.BIBLIANVIDataGridView.Name = "BIBLIANVIDataGridView"
        Me.BIBLIANVIDataGridView.ReadOnly = True
        Me.BIBLIANVIDataGridView.RowHeadersVisible = False
        Me.BIBLIANVIDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BIBLIANVIDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.BIBLIANVIDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BIBLIANVIDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BIBLIANVIDataGridView.ShowEditingIcon = False
        Me.BIBLIANVIDataGridView.Size = New System.Drawing.Size(681, 450)
        Me.BIBLIANVIDataGridView.TabIndex = 243
        '
        'LIVRODataGridViewTextBoxColumn
        '
        Me.LIVRODataGridViewTextBoxColumn.DataPropertyName = "LIVRO"
        Me.LIVRODataGridViewTextBoxColumn.HeaderText = "LIVRO"
        Me.LIVRODataGridViewTextBoxColumn.Name = "LIVRODataGridViewTextBoxColumn"
        Me.LIVRODataGridViewTextBoxColumn.ReadOnly = True
        Me.LIVRODataGridViewTextBoxColumn.Visible = False
        '
        'CAPDataGridViewTextBoxColumn
        '
        Me.CAPDataGridViewTextBoxColumn.DataPropertyName = "CAP"
        Me.CAPDataGridViewTextBoxColumn.HeaderText = "CAP"
        Me.CAPDataGridViewTextBoxColumn.Name = "CAPDataGridViewTextBoxColumn"
        Me.CAPDataGridViewTextBoxColumn.ReadOnly = True
        Me.CAPDataGridViewTextBoxColumn.Visible = False
        '
        'VERDataGridViewTextBoxColumn
        '
        Me.VERDataGridViewTextBoxColumn.DataPropertyName = "VER"
        Me.VERDataGridViewTextBoxColumn.HeaderText = "VER"
        Me.VERDataGridViewTextBoxColumn.Name = "VERDataGridViewTextBoxColumn"
        Me.VERDataGridViewTextBoxColumn.ReadOnly = True
        Me.VERDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VERDataGridViewTextBoxColumn.Width = 30
        '
        'TEXTODataGridViewTextBoxColumn
        '
        Me.TEXTODataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TEXTODataGridViewTextBoxColumn.DataPropertyName = "TEXTO"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TEXTODataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TEXTODataGridViewTextBoxColumn.HeaderText = "TEXTO"
        Me.TEXTODataGridViewTextBoxColumn.Name = "TEXTODataGridViewTextBoxColumn"
        Me.TEXTODataGridViewTextBoxColumn.ReadOnly = True
        '
        'BIBLIATableAdapter
        '
        Me.BIBLIATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BIBLIATableAdapter = Me.BIBLIATableAdapter
        Me.TableAdapterManager.UpdateOrder = WLShow.NVIDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BibliaNVI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 529)
        Me.Controls.Add(Me.BIBLIANVIDataGridView)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(LIVROLabel)
        Me.Controls.Add(Me.LIVROTextBox)
        Me.Controls.Add(CAPLabel)
        Me.Controls.Add(Me.CAPTextBox)
        Me.Controls.Add(VERLabel)
        Me.Controls.Add(TEXTOLabel)
        Me.Controls.Add(Me.NVITextBox)
        Me.Controls.Add(Me.VersiculoNVI)
        Me.Controls.Add(Me.BIBLIABindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BibliaNVI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bíblia NVI - Nova Versão Internacional"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BIBLIABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NVIDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BIBLIABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BIBLIABindingNavigator.ResumeLayout(False)
        Me.BIBLIABindingNavigator.PerformLayout()
        CType(Me.BIBLIANVIDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LIVROTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BIBLIABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NVIDataSet As WLShow.NVIDataSet
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BIBLIATableAdapter As WLShow.NVIDataSetTableAdapters.BIBLIATableAdapter
    Friend WithEvents cmbLivroBibliaNVI As System.Windows.Forms.ComboBox
    Friend WithEvents BIBLIABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents capituloNVI As System.Windows.Forms.TextBox
    Friend WithEvents NVITextBox As System.Windows.Forms.TextBox
    Friend WithEvents VersiculoNVI As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As WLShow.NVIDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BIBLIANVIDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents numLivroNVI As System.Windows.Forms.TextBox
    Friend WithEvents txtLivroBibliaNVI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LIVRODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TEXTODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents BIBLIA_ARC As System.Windows.Forms.Button
End Class
