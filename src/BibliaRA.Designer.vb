<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BibliaRA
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
        Dim BOOKLabel As System.Windows.Forms.Label
        Dim CHAPTERLabel As System.Windows.Forms.Label
        Dim VERSELabel As System.Windows.Forms.Label
        Dim BIBLETEXTLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BibliaRA))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BIBLIABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Bible3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ARADataSet = New WLShow.ARADataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.numLivroNVI = New System.Windows.Forms.TextBox()
        Me.BIBLIA1DataGridView = New System.Windows.Forms.DataGridView()
        Me.BOOKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHAPTERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VERSEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BIBLETEXTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.cmbLivroBibliaNVI = New System.Windows.Forms.ComboBox()
        Me.capituloNVI = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ButtonNVI = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtLivroBibliaNVI = New System.Windows.Forms.TextBox()
        Me.BOOKTextBox = New System.Windows.Forms.TextBox()
        Me.CHAPTERTextBox = New System.Windows.Forms.TextBox()
        Me.VERSETextBox = New System.Windows.Forms.TextBox()
        Me.BIBLETEXTTextBox = New System.Windows.Forms.TextBox()
        Me.Bible3TableAdapter = New WLShow.ARADataSetTableAdapters.Bible3TableAdapter()
        Me.TableAdapterManager = New WLShow.ARADataSetTableAdapters.TableAdapterManager()
        BOOKLabel = New System.Windows.Forms.Label()
        CHAPTERLabel = New System.Windows.Forms.Label()
        VERSELabel = New System.Windows.Forms.Label()
        BIBLETEXTLabel = New System.Windows.Forms.Label()
        CType(Me.BIBLIABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BIBLIABindingNavigator.SuspendLayout()
        CType(Me.Bible3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARADataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BIBLIA1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BOOKLabel
        '
        BOOKLabel.AutoSize = True
        BOOKLabel.Location = New System.Drawing.Point(438, 224)
        BOOKLabel.Name = "BOOKLabel"
        BOOKLabel.Size = New System.Drawing.Size(40, 13)
        BOOKLabel.TabIndex = 260
        BOOKLabel.Text = "BOOK:"
        '
        'CHAPTERLabel
        '
        CHAPTERLabel.AutoSize = True
        CHAPTERLabel.Location = New System.Drawing.Point(438, 250)
        CHAPTERLabel.Name = "CHAPTERLabel"
        CHAPTERLabel.Size = New System.Drawing.Size(61, 13)
        CHAPTERLabel.TabIndex = 262
        CHAPTERLabel.Text = "CHAPTER:"
        '
        'VERSELabel
        '
        VERSELabel.AutoSize = True
        VERSELabel.Location = New System.Drawing.Point(438, 276)
        VERSELabel.Name = "VERSELabel"
        VERSELabel.Size = New System.Drawing.Size(46, 13)
        VERSELabel.TabIndex = 264
        VERSELabel.Text = "VERSE:"
        '
        'BIBLETEXTLabel
        '
        BIBLETEXTLabel.AutoSize = True
        BIBLETEXTLabel.Location = New System.Drawing.Point(438, 302)
        BIBLETEXTLabel.Name = "BIBLETEXTLabel"
        BIBLETEXTLabel.Size = New System.Drawing.Size(68, 13)
        BIBLETEXTLabel.TabIndex = 266
        BIBLETEXTLabel.Text = "BIBLETEXT:"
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BIBLIABindingNavigator
        '
        Me.BIBLIABindingNavigator.AddNewItem = Nothing
        Me.BIBLIABindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BIBLIABindingNavigator.BindingSource = Me.Bible3BindingSource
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
        Me.BIBLIABindingNavigator.Size = New System.Drawing.Size(892, 23)
        Me.BIBLIABindingNavigator.TabIndex = 271
        Me.BIBLIABindingNavigator.Text = "BindingNavigator1"
        '
        'Bible3BindingSource
        '
        Me.Bible3BindingSource.DataMember = "Bible3"
        Me.Bible3BindingSource.DataSource = Me.ARADataSet
        '
        'ARADataSet
        '
        Me.ARADataSet.DataSetName = "ARADataSet"
        Me.ARADataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Black
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 15)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'numLivroNVI
        '
        Me.numLivroNVI.Location = New System.Drawing.Point(291, 80)
        Me.numLivroNVI.Name = "numLivroNVI"
        Me.numLivroNVI.Size = New System.Drawing.Size(89, 20)
        Me.numLivroNVI.TabIndex = 260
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
        Me.BIBLIA1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BOOKDataGridViewTextBoxColumn, Me.CHAPTERDataGridViewTextBoxColumn, Me.VERSEDataGridViewTextBoxColumn, Me.BIBLETEXTDataGridViewTextBoxColumn})
        Me.BIBLIA1DataGridView.DataSource = Me.Bible3BindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BIBLIA1DataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.BIBLIA1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BIBLIA1DataGridView.Location = New System.Drawing.Point(159, 78)
        Me.BIBLIA1DataGridView.MultiSelect = False
        Me.BIBLIA1DataGridView.Name = "BIBLIA1DataGridView"
        Me.BIBLIA1DataGridView.ReadOnly = True
        Me.BIBLIA1DataGridView.RowHeadersVisible = False
        Me.BIBLIA1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BIBLIA1DataGridView.Size = New System.Drawing.Size(733, 521)
        Me.BIBLIA1DataGridView.TabIndex = 272
        '
        'BOOKDataGridViewTextBoxColumn
        '
        Me.BOOKDataGridViewTextBoxColumn.DataPropertyName = "BOOK"
        Me.BOOKDataGridViewTextBoxColumn.HeaderText = "BOOK"
        Me.BOOKDataGridViewTextBoxColumn.Name = "BOOKDataGridViewTextBoxColumn"
        Me.BOOKDataGridViewTextBoxColumn.ReadOnly = True
        Me.BOOKDataGridViewTextBoxColumn.Visible = False
        '
        'CHAPTERDataGridViewTextBoxColumn
        '
        Me.CHAPTERDataGridViewTextBoxColumn.DataPropertyName = "CHAPTER"
        Me.CHAPTERDataGridViewTextBoxColumn.HeaderText = "CHAPTER"
        Me.CHAPTERDataGridViewTextBoxColumn.Name = "CHAPTERDataGridViewTextBoxColumn"
        Me.CHAPTERDataGridViewTextBoxColumn.ReadOnly = True
        Me.CHAPTERDataGridViewTextBoxColumn.Visible = False
        '
        'VERSEDataGridViewTextBoxColumn
        '
        Me.VERSEDataGridViewTextBoxColumn.DataPropertyName = "VERSE"
        Me.VERSEDataGridViewTextBoxColumn.HeaderText = "VERSE"
        Me.VERSEDataGridViewTextBoxColumn.Name = "VERSEDataGridViewTextBoxColumn"
        Me.VERSEDataGridViewTextBoxColumn.ReadOnly = True
        Me.VERSEDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VERSEDataGridViewTextBoxColumn.Width = 30
        '
        'BIBLETEXTDataGridViewTextBoxColumn
        '
        Me.BIBLETEXTDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BIBLETEXTDataGridViewTextBoxColumn.DataPropertyName = "BIBLETEXT"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BIBLETEXTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.BIBLETEXTDataGridViewTextBoxColumn.HeaderText = "BIBLETEXT"
        Me.BIBLETEXTDataGridViewTextBoxColumn.Name = "BIBLETEXTDataGridViewTextBoxColumn"
        Me.BIBLETEXTDataGridViewTextBoxColumn.ReadOnly = True
        Me.BIBLETEXTDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(703, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(189, 48)
        Me.Label3.TabIndex = 245
        Me.Label3.Text = vbCrLf & "Bíblia ARA" & vbCrLf & "Almeida Revista e Atualizada" & vbCrLf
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
        Me.ListBox1.Size = New System.Drawing.Size(159, 521)
        Me.ListBox1.TabIndex = 269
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
        Me.Panel1.Controls.Add(Me.numLivroNVI)
        Me.Panel1.Controls.Add(Me.capituloNVI)
        Me.Panel1.Controls.Add(Me.cmbLivroBibliaNVI)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(892, 55)
        Me.Panel1.TabIndex = 270
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(479, 13)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(51, 36)
        Me.Button13.TabIndex = 269
        Me.Button13.Text = "ARC"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(593, 13)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(51, 36)
        Me.Button9.TabIndex = 268
        Me.Button9.Text = "NTLH"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'ButtonNVI
        '
        Me.ButtonNVI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.ButtonNVI.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonNVI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNVI.ForeColor = System.Drawing.Color.Black
        Me.ButtonNVI.Location = New System.Drawing.Point(536, 13)
        Me.ButtonNVI.Name = "ButtonNVI"
        Me.ButtonNVI.Size = New System.Drawing.Size(51, 36)
        Me.ButtonNVI.TabIndex = 267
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
        Me.Button1.TabIndex = 261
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
        'BOOKTextBox
        '
        Me.BOOKTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bible3BindingSource, "BOOK", True))
        Me.BOOKTextBox.Location = New System.Drawing.Point(512, 221)
        Me.BOOKTextBox.Name = "BOOKTextBox"
        Me.BOOKTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BOOKTextBox.TabIndex = 261
        '
        'CHAPTERTextBox
        '
        Me.CHAPTERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bible3BindingSource, "CHAPTER", True))
        Me.CHAPTERTextBox.Location = New System.Drawing.Point(512, 247)
        Me.CHAPTERTextBox.Name = "CHAPTERTextBox"
        Me.CHAPTERTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CHAPTERTextBox.TabIndex = 263
        '
        'VERSETextBox
        '
        Me.VERSETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bible3BindingSource, "VERSE", True))
        Me.VERSETextBox.Location = New System.Drawing.Point(512, 273)
        Me.VERSETextBox.Name = "VERSETextBox"
        Me.VERSETextBox.Size = New System.Drawing.Size(100, 20)
        Me.VERSETextBox.TabIndex = 265
        '
        'BIBLETEXTTextBox
        '
        Me.BIBLETEXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Bible3BindingSource, "BIBLETEXT", True))
        Me.BIBLETEXTTextBox.Location = New System.Drawing.Point(512, 299)
        Me.BIBLETEXTTextBox.Name = "BIBLETEXTTextBox"
        Me.BIBLETEXTTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BIBLETEXTTextBox.TabIndex = 267
        '
        'Bible3TableAdapter
        '
        Me.Bible3TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Bible3TableAdapter = Me.Bible3TableAdapter
        Me.TableAdapterManager.UpdateOrder = WLShow.ARADataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BibliaRA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 599)
        Me.Controls.Add(Me.BIBLIA1DataGridView)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.BIBLIABindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(BOOKLabel)
        Me.Controls.Add(Me.BOOKTextBox)
        Me.Controls.Add(CHAPTERLabel)
        Me.Controls.Add(Me.CHAPTERTextBox)
        Me.Controls.Add(VERSELabel)
        Me.Controls.Add(Me.VERSETextBox)
        Me.Controls.Add(Me.BIBLETEXTTextBox)
        Me.Controls.Add(BIBLETEXTLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BibliaRA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bíblia ARA - Almeida Revista e Atualizada"
        Me.TopMost = True
        CType(Me.BIBLIABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BIBLIABindingNavigator.ResumeLayout(False)
        Me.BIBLIABindingNavigator.PerformLayout()
        CType(Me.Bible3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARADataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BIBLIA1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BIBLIABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents numLivroNVI As System.Windows.Forms.TextBox
    Friend WithEvents BIBLIA1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents cmbLivroBibliaNVI As System.Windows.Forms.ComboBox
    Friend WithEvents capituloNVI As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLivroBibliaNVI As System.Windows.Forms.TextBox
    Friend WithEvents ARADataSet As WLShow.ARADataSet
    Friend WithEvents Bible3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bible3TableAdapter As WLShow.ARADataSetTableAdapters.Bible3TableAdapter
    Friend WithEvents TableAdapterManager As WLShow.ARADataSetTableAdapters.TableAdapterManager
    Friend WithEvents BOOKTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CHAPTERTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VERSETextBox As System.Windows.Forms.TextBox
    Friend WithEvents BIBLETEXTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BOOKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAPTERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VERSEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BIBLETEXTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ButtonNVI As System.Windows.Forms.Button
End Class
