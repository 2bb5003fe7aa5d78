<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class REPOSITORIOBIBLIS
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
        Dim TraduçãoLabel As System.Windows.Forms.Label
        Dim LivroLabel As System.Windows.Forms.Label
        Dim CapituloLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(REPOSITORIOBIBLIS))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.radioARA = New System.Windows.Forms.RadioButton()
        Me.radio_JFA = New System.Windows.Forms.RadioButton()
        Me.radio_ARC = New System.Windows.Forms.RadioButton()
        Me.NumUpVT = New System.Windows.Forms.NumericUpDown()
        Me.txtCapBiblia1 = New System.Windows.Forms.TextBox()
        Me.btnSelecVersi1 = New System.Windows.Forms.Button()
        Me.txtLivroBibliaProc1 = New System.Windows.Forms.TextBox()
        Me.listARC1 = New System.Windows.Forms.ListBox()
        Me.HISTORICOBIBLIADataSet = New WLShow.HISTORICOBIBLIADataSet()
        Me.HistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoricoTableAdapter = New WLShow.HISTORICOBIBLIADataSetTableAdapters.historicoTableAdapter()
        Me.TableAdapterManager = New WLShow.HISTORICOBIBLIADataSetTableAdapters.TableAdapterManager()
        Me.HistoricoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.HistoricoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TraduçãoTextBox = New System.Windows.Forms.TextBox()
        Me.LivroTextBox = New System.Windows.Forms.TextBox()
        Me.CapituloTextBox = New System.Windows.Forms.TextBox()
        TraduçãoLabel = New System.Windows.Forms.Label()
        LivroLabel = New System.Windows.Forms.Label()
        CapituloLabel = New System.Windows.Forms.Label()
        CType(Me.NumUpVT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HISTORICOBIBLIADataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoricoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HistoricoBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "I Samuel", "II Samuel", "I Reis", "II Reis", "I Crônicas", "II Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações de Jeremias", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "I Corintios", "II Corintios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "I Tessalonicenses", "II Tessalonicenses", "I Timóteo", "II Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "I Pedro", "II Pedro", "I João", "II João", "III João", "Judas", "Apocalipse"})
        Me.ListBox1.Location = New System.Drawing.Point(129, 114)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(145, 290)
        Me.ListBox1.TabIndex = 142
        Me.ListBox1.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button9.Location = New System.Drawing.Point(127, 55)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(27, 23)
        Me.Button9.TabIndex = 141
        Me.Button9.Text = ">"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'radioARA
        '
        Me.radioARA.AutoSize = True
        Me.radioARA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioARA.ForeColor = System.Drawing.Color.White
        Me.radioARA.Location = New System.Drawing.Point(408, 86)
        Me.radioARA.Name = "radioARA"
        Me.radioARA.Size = New System.Drawing.Size(142, 17)
        Me.radioARA.TabIndex = 140
        Me.radioARA.TabStop = True
        Me.radioARA.Text = "Revista e Atualizada"
        Me.radioARA.UseVisualStyleBackColor = True
        '
        'radio_JFA
        '
        Me.radio_JFA.AutoSize = True
        Me.radio_JFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_JFA.ForeColor = System.Drawing.Color.White
        Me.radio_JFA.Location = New System.Drawing.Point(272, 86)
        Me.radio_JFA.Name = "radio_JFA"
        Me.radio_JFA.Size = New System.Drawing.Size(120, 17)
        Me.radio_JFA.TabIndex = 139
        Me.radio_JFA.TabStop = True
        Me.radio_JFA.Text = "Imprensa Bíblica"
        Me.radio_JFA.UseVisualStyleBackColor = True
        '
        'radio_ARC
        '
        Me.radio_ARC.AutoSize = True
        Me.radio_ARC.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.radio_ARC.Checked = True
        Me.radio_ARC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_ARC.ForeColor = System.Drawing.Color.White
        Me.radio_ARC.Location = New System.Drawing.Point(129, 86)
        Me.radio_ARC.Name = "radio_ARC"
        Me.radio_ARC.Size = New System.Drawing.Size(133, 17)
        Me.radio_ARC.TabIndex = 138
        Me.radio_ARC.TabStop = True
        Me.radio_ARC.Text = "Revista e Corrigida"
        Me.radio_ARC.UseVisualStyleBackColor = False
        '
        'NumUpVT
        '
        Me.NumUpVT.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.NumUpVT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumUpVT.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.NumUpVT.ForeColor = System.Drawing.Color.White
        Me.NumUpVT.Location = New System.Drawing.Point(544, 54)
        Me.NumUpVT.Maximum = New Decimal(New Integer() {177, 0, 0, 0})
        Me.NumUpVT.Name = "NumUpVT"
        Me.NumUpVT.Size = New System.Drawing.Size(68, 25)
        Me.NumUpVT.TabIndex = 137
        Me.NumUpVT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumUpVT.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtCapBiblia1
        '
        Me.txtCapBiblia1.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.txtCapBiblia1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCapBiblia1.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.txtCapBiblia1.ForeColor = System.Drawing.Color.White
        Me.txtCapBiblia1.Location = New System.Drawing.Point(471, 54)
        Me.txtCapBiblia1.Name = "txtCapBiblia1"
        Me.txtCapBiblia1.Size = New System.Drawing.Size(67, 25)
        Me.txtCapBiblia1.TabIndex = 135
        Me.txtCapBiblia1.Text = "1"
        Me.txtCapBiblia1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSelecVersi1
        '
        Me.btnSelecVersi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnSelecVersi1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSelecVersi1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSelecVersi1.FlatAppearance.BorderSize = 0
        Me.btnSelecVersi1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelecVersi1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelecVersi1.ForeColor = System.Drawing.Color.White
        Me.btnSelecVersi1.Location = New System.Drawing.Point(618, 54)
        Me.btnSelecVersi1.Name = "btnSelecVersi1"
        Me.btnSelecVersi1.Size = New System.Drawing.Size(43, 25)
        Me.btnSelecVersi1.TabIndex = 136
        Me.btnSelecVersi1.TabStop = False
        Me.btnSelecVersi1.Text = "OK"
        Me.btnSelecVersi1.UseVisualStyleBackColor = False
        '
        'txtLivroBibliaProc1
        '
        Me.txtLivroBibliaProc1.AutoCompleteCustomSource.AddRange(New String() {"Gênesis", "Êxodo", "Levítico", "Números", "Deuteronômio", "Josué", "Juízes", "Rute", "1 Samuel", "2 Samuel", "1 Reis", "2 Reis", "1 Crônicas", "2 Crônicas", "Esdras", "Neemias", "Ester", "Jó", "Salmos", "Provérbios", "Eclesiastes", "Cântico dos Cânticos", "Isaías", "Jeremias", "Lamentações", "Ezequiel", "Daniel", "Oséias", "Joel", "Amós", "Obadias", "Jonas", "Miquéias", "Naum", "Habacuque", "Sofonias", "Ageu", "Zacarias", "Malaquias", "Mateus", "Marcos", "Lucas", "João", "Atos", "Romanos", "1 Corintios", "2 Corintios", "Gálatas", "Efésios", "Filipenses", "Colossenses", "1 Tessalonicenses", "2 Tessalonicenses", "1 Timóteo", "2 Timóteo", "Tito", "Filemom", "Hebreus", "Tiago", "1 Pedro", "2 Pedro", "1 João", "2 João", "3 João", "Judas", "Apocalipse"})
        Me.txtLivroBibliaProc1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtLivroBibliaProc1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtLivroBibliaProc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtLivroBibliaProc1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLivroBibliaProc1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLivroBibliaProc1.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.txtLivroBibliaProc1.ForeColor = System.Drawing.Color.White
        Me.txtLivroBibliaProc1.Location = New System.Drawing.Point(160, 54)
        Me.txtLivroBibliaProc1.Name = "txtLivroBibliaProc1"
        Me.txtLivroBibliaProc1.Size = New System.Drawing.Size(305, 25)
        Me.txtLivroBibliaProc1.TabIndex = 134
        '
        'listARC1
        '
        Me.listARC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.listARC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listARC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listARC1.ForeColor = System.Drawing.Color.White
        Me.listARC1.FormattingEnabled = True
        Me.listARC1.HorizontalScrollbar = True
        Me.listARC1.ItemHeight = 16
        Me.listARC1.Location = New System.Drawing.Point(127, 114)
        Me.listARC1.Name = "listARC1"
        Me.listARC1.ScrollAlwaysVisible = True
        Me.listARC1.Size = New System.Drawing.Size(534, 290)
        Me.listARC1.TabIndex = 133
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
        Me.TableAdapterManager.historicoTableAdapter = Me.HistoricoTableAdapter
        Me.TableAdapterManager.UpdateOrder = WLShow.HISTORICOBIBLIADataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HistoricoBindingNavigator
        '
        Me.HistoricoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.HistoricoBindingNavigator.BindingSource = Me.HistoricoBindingSource
        Me.HistoricoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HistoricoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.HistoricoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.HistoricoBindingNavigatorSaveItem})
        Me.HistoricoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.HistoricoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HistoricoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HistoricoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HistoricoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HistoricoBindingNavigator.Name = "HistoricoBindingNavigator"
        Me.HistoricoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HistoricoBindingNavigator.Size = New System.Drawing.Size(788, 25)
        Me.HistoricoBindingNavigator.TabIndex = 143
        Me.HistoricoBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'HistoricoBindingNavigatorSaveItem
        '
        Me.HistoricoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HistoricoBindingNavigatorSaveItem.Image = CType(resources.GetObject("HistoricoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.HistoricoBindingNavigatorSaveItem.Name = "HistoricoBindingNavigatorSaveItem"
        Me.HistoricoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.HistoricoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TraduçãoLabel
        '
        TraduçãoLabel.AutoSize = True
        TraduçãoLabel.Location = New System.Drawing.Point(369, 34)
        TraduçãoLabel.Name = "TraduçãoLabel"
        TraduçãoLabel.Size = New System.Drawing.Size(56, 13)
        TraduçãoLabel.TabIndex = 143
        TraduçãoLabel.Text = "Tradução:"
        '
        'TraduçãoTextBox
        '
        Me.TraduçãoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoricoBindingSource, "Tradução", True))
        Me.TraduçãoTextBox.Location = New System.Drawing.Point(431, 31)
        Me.TraduçãoTextBox.Name = "TraduçãoTextBox"
        Me.TraduçãoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TraduçãoTextBox.TabIndex = 144
        '
        'LivroLabel
        '
        LivroLabel.AutoSize = True
        LivroLabel.Location = New System.Drawing.Point(369, 60)
        LivroLabel.Name = "LivroLabel"
        LivroLabel.Size = New System.Drawing.Size(33, 13)
        LivroLabel.TabIndex = 145
        LivroLabel.Text = "Livro:"
        '
        'LivroTextBox
        '
        Me.LivroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoricoBindingSource, "Livro", True))
        Me.LivroTextBox.Location = New System.Drawing.Point(431, 57)
        Me.LivroTextBox.Name = "LivroTextBox"
        Me.LivroTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LivroTextBox.TabIndex = 146
        '
        'CapituloLabel
        '
        CapituloLabel.AutoSize = True
        CapituloLabel.Location = New System.Drawing.Point(369, 86)
        CapituloLabel.Name = "CapituloLabel"
        CapituloLabel.Size = New System.Drawing.Size(48, 13)
        CapituloLabel.TabIndex = 147
        CapituloLabel.Text = "Capitulo:"
        '
        'CapituloTextBox
        '
        Me.CapituloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoricoBindingSource, "Capitulo", True))
        Me.CapituloTextBox.Location = New System.Drawing.Point(431, 83)
        Me.CapituloTextBox.Name = "CapituloTextBox"
        Me.CapituloTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CapituloTextBox.TabIndex = 148
        '
        'REPOSITORIOBIBLIS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(788, 458)
        Me.Controls.Add(TraduçãoLabel)
        Me.Controls.Add(Me.TraduçãoTextBox)
        Me.Controls.Add(LivroLabel)
        Me.Controls.Add(Me.LivroTextBox)
        Me.Controls.Add(CapituloLabel)
        Me.Controls.Add(Me.CapituloTextBox)
        Me.Controls.Add(Me.HistoricoBindingNavigator)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.radioARA)
        Me.Controls.Add(Me.radio_JFA)
        Me.Controls.Add(Me.radio_ARC)
        Me.Controls.Add(Me.NumUpVT)
        Me.Controls.Add(Me.txtCapBiblia1)
        Me.Controls.Add(Me.btnSelecVersi1)
        Me.Controls.Add(Me.txtLivroBibliaProc1)
        Me.Controls.Add(Me.listARC1)
        Me.Name = "REPOSITORIOBIBLIS"
        Me.Text = "REPOSITORIOBIBLIS"
        CType(Me.NumUpVT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HISTORICOBIBLIADataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoricoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HistoricoBindingNavigator.ResumeLayout(False)
        Me.HistoricoBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents radioARA As System.Windows.Forms.RadioButton
    Friend WithEvents radio_JFA As System.Windows.Forms.RadioButton
    Friend WithEvents radio_ARC As System.Windows.Forms.RadioButton
    Friend WithEvents NumUpVT As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCapBiblia1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSelecVersi1 As System.Windows.Forms.Button
    Friend WithEvents txtLivroBibliaProc1 As System.Windows.Forms.TextBox
    Friend WithEvents listARC1 As System.Windows.Forms.ListBox
    Friend WithEvents HISTORICOBIBLIADataSet As WLShow.HISTORICOBIBLIADataSet
    Friend WithEvents HistoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoricoTableAdapter As WLShow.HISTORICOBIBLIADataSetTableAdapters.historicoTableAdapter
    Friend WithEvents TableAdapterManager As WLShow.HISTORICOBIBLIADataSetTableAdapters.TableAdapterManager
    Friend WithEvents HistoricoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HistoricoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TraduçãoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LivroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CapituloTextBox As System.Windows.Forms.TextBox
End Class
