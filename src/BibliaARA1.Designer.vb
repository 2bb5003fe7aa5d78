<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BibliaARA1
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
        Me.components = New System.ComponentModel.Container()
        Dim LIVROLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CAPLabel As System.Windows.Forms.Label
        Dim VERLabel As System.Windows.Forms.Label
        Dim TEXTOLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BibliaARA1))
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.txtLivroBibliaNVI = New System.Windows.Forms.TextBox()
        Me.numLivroNVI = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ButtonNVI = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.capituloNVI = New System.Windows.Forms.TextBox()
        Me.cmbLivroBibliaNVI = New System.Windows.Forms.ComboBox()
        Me.LIVROTextBox = New System.Windows.Forms.TextBox()
        Me.BIBLIA1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ARCDataSet = New WLShow.ARCDataSet()
        Me.CAPTextBox = New System.Windows.Forms.TextBox()
        Me.VERTextBox = New System.Windows.Forms.TextBox()
        Me.TEXTOTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BIBLIABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BIBLIA1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIBLIA1TableAdapter = New WLShow.ARCDataSetTableAdapters.BIBLIA1TableAdapter()
        Me.TableAdapterManager = New WLShow.ARCDataSetTableAdapters.TableAdapterManager()
        LIVROLabel = New System.Windows.Forms.Label()
        CAPLabel = New System.Windows.Forms.Label()
        VERLabel = New System.Windows.Forms.Label()
        TEXTOLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.BIBLIA1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BIBLIABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BIBLIABindingNavigator.SuspendLayout()
        CType(Me.BIBLIA1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LIVROLabel
        '
        LIVROLabel.AutoSize = True
        LIVROLabel.Location = New System.Drawing.Point(323, 240)
        LIVROLabel.Name = "LIVROLabel"
        LIVROLabel.Size = New System.Drawing.Size(42, 13)
        LIVROLabel.TabIndex = 249
        LIVROLabel.Text = "LIVRO:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(323, 266)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 251
        CAPLabel.Text = "CAP:"
        '
        'VERLabel
        '
        VERLabel.AutoSize = True
        VERLabel.Location = New System.Drawing.Point(323, 292)
        VERLabel.Name = "VERLabel"
        VERLabel.Size = New System.Drawing.Size(32, 13)
        VERLabel.TabIndex = 253
        VERLabel.Text = "VER:"
        '
        'TEXTOLabel
        '
        TEXTOLabel.AutoSize = True
        TEXTOLabel.Location = New System.Drawing.Point(323, 318)
        TEXTOLabel.Name = "TEXTOLabel"
        TEXTOLabel.Size = New System.Drawing.Size(46, 13)
        TEXTOLabel.TabIndex = 255
        TEXTOLabel.Text = "TEXTO:"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(678, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(182, 48)
        Me.Label3.TabIndex = 245
        Me.Label3.Text = ControlChars.NewLine & "Bíblia ARC" & ControlChars.NewLine & "Almeida Revista e Corrigida" & ControlChars.NewLine
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 23)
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
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "1 Samuel", "2 Samuel", "1 Reis", "2 Reis", "1 Crônicas", "2 Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações de Jeremias", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "1 Coríntios", "2 Coríntios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "1 Tessalonicenses", "2 Tessalonicenses", "1 Timóteo", "2 Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "1 Pedro", "2 Pedro", "1 João", "2 João", "3 João", "Judas", "Apocalipse"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 78)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(159, 485)
        Me.ListBox1.TabIndex = 256
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 23)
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
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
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
        Me.numLivroNVI.Location = New System.Drawing.Point(225, 242)
        Me.numLivroNVI.Name = "numLivroNVI"
        Me.numLivroNVI.Size = New System.Drawing.Size(89, 20)
        Me.numLivroNVI.TabIndex = 132
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.ButtonNVI)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtLivroBibliaNVI)
        Me.Panel1.Controls.Add(Me.capituloNVI)
        Me.Panel1.Controls.Add(Me.cmbLivroBibliaNVI)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 55)
        Me.Panel1.TabIndex = 257
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(594, 13)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(51, 36)
        Me.Button13.TabIndex = 266
        Me.Button13.Text = "ARA"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(537, 13)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(51, 36)
        Me.Button9.TabIndex = 265
        Me.Button9.Text = "NTLH"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ButtonNVI
        '
        Me.ButtonNVI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.ButtonNVI.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonNVI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNVI.ForeColor = System.Drawing.Color.Black
        Me.ButtonNVI.Location = New System.Drawing.Point(480, 13)
        Me.ButtonNVI.Name = "ButtonNVI"
        Me.ButtonNVI.Size = New System.Drawing.Size(51, 36)
        Me.ButtonNVI.TabIndex = 263
        Me.ButtonNVI.Text = "NVI"
        Me.ButtonNVI.UseVisualStyleBackColor = False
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
        'LIVROTextBox
        '
        Me.LIVROTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIA1BindingSource, "LIVRO", True))
        Me.LIVROTextBox.Location = New System.Drawing.Point(375, 237)
        Me.LIVROTextBox.Name = "LIVROTextBox"
        Me.LIVROTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LIVROTextBox.TabIndex = 250
        '
        'BIBLIA1BindingSource
        '
        Me.BIBLIA1BindingSource.DataMember = "BIBLIA1"
        Me.BIBLIA1BindingSource.DataSource = Me.ARCDataSet
        '
        'ARCDataSet
        '
        Me.ARCDataSet.DataSetName = "ARCDataSet"
        Me.ARCDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIA1BindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(375, 263)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CAPTextBox.TabIndex = 252
        '
        'VERTextBox
        '
        Me.VERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIA1BindingSource, "VER", True))
        Me.VERTextBox.Location = New System.Drawing.Point(375, 289)
        Me.VERTextBox.Name = "VERTextBox"
        Me.VERTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VERTextBox.TabIndex = 254
        '
        'TEXTOTextBox
        '
        Me.TEXTOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIBLIA1BindingSource, "TEXTO", True))
        Me.TEXTOTextBox.Location = New System.Drawing.Point(375, 315)
        Me.TEXTOTextBox.Name = "TEXTOTextBox"
        Me.TEXTOTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TEXTOTextBox.TabIndex = 256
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Black
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 15)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BIBLIABindingNavigator
        '
        Me.BIBLIABindingNavigator.AddNewItem = Nothing
        Me.BIBLIABindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BIBLIABindingNavigator.BindingSource = Me.BIBLIA1BindingSource
        Me.BIBLIABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BIBLIABindingNavigator.CountItemFormat = "de {0}"
        Me.BIBLIABindingNavigator.DeleteItem = Nothing
        Me.BIBLIABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1})
        Me.BIBLIABindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BIBLIABindingNavigator.Location = New System.Drawing.Point(0, 55)
        Me.BIBLIABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BIBLIABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BIBLIABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BIBLIABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BIBLIABindingNavigator.Name = "BIBLIABindingNavigator"
        Me.BIBLIABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BIBLIABindingNavigator.Size = New System.Drawing.Size(860, 23)
        Me.BIBLIABindingNavigator.TabIndex = 259
        Me.BIBLIABindingNavigator.Text = "BindingNavigator1"
        '
        'BIBLIA1DataGridView
        '
        Me.BIBLIA1DataGridView.AllowUserToAddRows = False
        Me.BIBLIA1DataGridView.AllowUserToResizeColumns = False
        Me.BIBLIA1DataGridView.AllowUserToResizeRows = False
        Me.BIBLIA1DataGridView.AutoGenerateColumns = False
        Me.BIBLIA1DataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.BIBLIA1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.BIBLIA1DataGridView.ColumnHeadersVisible = False
        Me.BIBLIA1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.BIBLIA1DataGridView.DataSource = Me.BIBLIA1BindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BIBLIA1DataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.BIBLIA1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BIBLIA1DataGridView.Location = New System.Drawing.Point(159, 78)
        Me.BIBLIA1DataGridView.MultiSelect = False
        Me.BIBLIA1DataGridView.Name = "BIBLIA1DataGridView"
        Me.BIBLIA1DataGridView.ReadOnly = True
        Me.BIBLIA1DataGridView.RowHeadersVisible = False
        Me.BIBLIA1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BIBLIA1DataGridView.Size = New System.Drawing.Size(701, 485)
        Me.BIBLIA1DataGridView.TabIndex = 259
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VER"
        Me.DataGridViewTextBoxColumn3.HeaderText = "VER"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TEXTO"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn4.HeaderText = "TEXTO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'BIBLIA1TableAdapter
        '
        Me.BIBLIA1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BIBLIA1TableAdapter = Me.BIBLIA1TableAdapter
        Me.TableAdapterManager.UpdateOrder = WLShow.ARCDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BibliaARA1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 563)
        Me.Controls.Add(Me.BIBLIA1DataGridView)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.BIBLIABindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(LIVROLabel)
        Me.Controls.Add(Me.LIVROTextBox)
        Me.Controls.Add(CAPLabel)
        Me.Controls.Add(Me.CAPTextBox)
        Me.Controls.Add(VERLabel)
        Me.Controls.Add(Me.numLivroNVI)
        Me.Controls.Add(Me.VERTextBox)
        Me.Controls.Add(Me.TEXTOTextBox)
        Me.Controls.Add(TEXTOLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BibliaARA1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bíblia ARC - Almeida Revista e Corrigida"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BIBLIA1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BIBLIABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BIBLIABindingNavigator.ResumeLayout(False)
        Me.BIBLIABindingNavigator.PerformLayout()
        CType(Me.BIBLIA1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtLivroBibliaNVI As System.Windows.Forms.TextBox
    Friend WithEvents numLivroNVI As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents capituloNVI As System.Windows.Forms.TextBox
    Friend WithEvents cmbLivroBibliaNVI As System.Windows.Forms.ComboBox
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BIBLIABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ARCDataSet As WLShow.ARCDataSet
    Friend WithEvents BIBLIA1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BIBLIA1TableAdapter As WLShow.ARCDataSetTableAdapters.BIBLIA1TableAdapter
    Friend WithEvents TableAdapterManager As WLShow.ARCDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BIBLIA1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LIVROTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VERTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TEXTOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ButtonNVI As System.Windows.Forms.Button
End Class
