''' <summary>
''' A Windows Forms window for looking up chapters of one Bible text and sending them to the monitor
''' form. A book picked in the combo box or typed into the book text box is turned into its number,
''' from 1 to 66, in numLivroNVI. Each change to that number or to the chapter box reloads the
''' BIBLIA1 grid through BIBLIA1TableAdapter.FillByARC. Clicks, key presses and navigator moves in
''' the grid then call FrmMonitor.selecbiblia1, and clicking cell content writes the reference and
''' verse text onto the monitor slide. Buttons pass the current book and chapter to the BibliaNVI,
''' BibliaNTLH and BibliaRA forms before this one closes.
''' </summary>
Public Class BibliaARA1

    Private Sub BibliaARA1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Me.BIBLIA1TableAdapter.FillByARC(Me.ARCDataSet.BIBLIA1, numLivroNVI.Text, capituloNVI.Text)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Maps a book name in the text box to its number. Setting txtLivroBibliaNVI.Text inside this
    ''' handler raises the handler again, so an abbreviation is expanded first and the nested call
    ''' then looks up the full name.
    ''' </summary>
    Private Sub txtLivroBibliaNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLivroBibliaNVI.TextChanged
        ' Only the exact lowercase abbreviations "sa" and "ge" expand. For example, "ge" becomes
        ' "Gênesis", the nested call sets numLivroNVI to "1", and the outer call then matches
        ' "Gênesis" and sets "1" again.
        If txtLivroBibliaNVI.Text = "sa" Then
            txtLivroBibliaNVI.Text() = "Salmos"
        End If
       
        If txtLivroBibliaNVI.Text = "ge" Then
            txtLivroBibliaNVI.Text() = "Gênesis"
        End If
        If txtLivroBibliaNVI.Text = "sa" Then
            txtLivroBibliaNVI.Text() = "Salmos"
        End If
        ' Names must match exactly, including accents and capitals. Text that matches no name,
        ' such as a half-typed word, leaves numLivroNVI at its previous value, so the grid still
        ' shows the last book loaded.
        If txtLivroBibliaNVI.Text = "Gênesis" Then
            numLivroNVI.Text() = "1"
        ElseIf txtLivroBibliaNVI.Text = "Êxodo" Then
            numLivroNVI.Text() = "2"
        ElseIf txtLivroBibliaNVI.Text = "Levítico" Then
            numLivroNVI.Text() = "3"
        ElseIf txtLivroBibliaNVI.Text = "Números" Then
            numLivroNVI.Text() = "4"
        ElseIf txtLivroBibliaNVI.Text = "Deuteronômio" Then
            numLivroNVI.Text() = "5"
        ElseIf txtLivroBibliaNVI.Text = "Josué" Then
            numLivroNVI.Text() = "6"
        ElseIf txtLivroBibliaNVI.Text = "Juízes" Then
            numLivroNVI.Text() = "7"
        ElseIf txtLivroBibliaNVI.Text = "Rute" Then
            numLivroNVI.Text() = "8"
        ElseIf txtLivroBibliaNVI.Text = "1 Samuel" Then
            numLivroNVI.Text() = "9"
        ElseIf txtLivroBibliaNVI.Text = "2 Samuel" Then
            numLivroNVI.Text() = "10"
        ElseIf txtLivroBibliaNVI.Text = "1 Reis" Then
            numLivroNVI.Text() = "11"
        ElseIf txtLivroBibliaNVI.Text = "2 Reis" Then
            numLivroNVI.Text() = "12"
        ElseIf txtLivroBibliaNVI.Text = "1 Crônicas" Then
            numLivroNVI.Text() = "13"
        ElseIf txtLivroBibliaNVI.Text = "2 Crônicas" Then
            numLivroNVI.Text() = "14"
        ElseIf txtLivroBibliaNVI.Text = "Esdras" Then
            numLivroNVI.Text() = "15"
        ElseIf txtLivroBibliaNVI.Text = "Neemias" Then
            numLivroNVI.Text() = "16"
        ElseIf txtLivroBibliaNVI.Text = "Ester" Then
            numLivroNVI.Text() = "17"
        ElseIf txtLivroBibliaNVI.Text = "Jó" Then
            numLivroNVI.Text() = "18"
        ElseIf txtLivroBibliaNVI.Text = "Salmos" Then
            numLivroNVI.Text() = "19"
        ElseIf txtLivroBibliaNVI.Text = "Provérbios" Then
            numLivroNVI.Text() = "20"
        ElseIf txtLivroBibliaNVI.Text = "Eclesiastes" Then
            numLivroNVI.Text() = "21"
        ElseIf txtLivroBibliaNVI.Text = "Cântico dos Cânticos" Then
            numLivroNVI.Text() = "22"
        ElseIf txtLivroBibliaNVI.Text = "Isaías" Then
            numLivroNVI.Text() = "23"
        ElseIf txtLivroBibliaNVI.Text = "Jeremias" Then
            numLivroNVI.Text() = "24"
        ElseIf txtLivroBibliaNVI.Text = "Lamentações de Jeremias" Then
            numLivroNVI.Text() = "25"
        ElseIf txtLivroBibliaNVI.Text = "Ezequiel" Then
            numLivroNVI.Text() = "26"
        ElseIf txtLivroBibliaNVI.Text = "Daniel" Then
            numLivroNVI.Text() = "27"
        ElseIf txtLivroBibliaNVI.Text = "Oséias" Then
            numLivroNVI.Text() = "28"
        ElseIf txtLivroBibliaNVI.Text = "Joel" Then
            numLivroNVI.Text() = "29"
        ElseIf txtLivroBibliaNVI.Text = "Amós" Then
            numLivroNVI.Text() = "30"
        ElseIf txtLivroBibliaNVI.Text = "Obadias" Then
            numLivroNVI.Text() = "31"
        ElseIf txtLivroBibliaNVI.Text = "Jonas" Then
            numLivroNVI.Text() = "32"
        ElseIf txtLivroBibliaNVI.Text = "Miquéias" Then
            numLivroNVI.Text() = "33"
        ElseIf txtLivroBibliaNVI.Text = "Naum" Then
            numLivroNVI.Text() = "34"
        ElseIf txtLivroBibliaNVI.Text = "Habacuque" Then
            numLivroNVI.Text() = "35"
        ElseIf txtLivroBibliaNVI.Text = "Sofonias" Then
            numLivroNVI.Text() = "36"
        ElseIf txtLivroBibliaNVI.Text = "Ageu" Then
            numLivroNVI.Text() = "37"
        ElseIf txtLivroBibliaNVI.Text = "Zacarias" Then
            numLivroNVI.Text() = "38"
        ElseIf txtLivroBibliaNVI.Text = "Malaquias" Then
            numLivroNVI.Text() = "39"
        ElseIf txtLivroBibliaNVI.Text = "Mateus" Then
            numLivroNVI.Text() = "40"
        ElseIf txtLivroBibliaNVI.Text = "Marcos" Then
            numLivroNVI.Text() = "41"
        ElseIf txtLivroBibliaNVI.Text = "Lucas" Then
            numLivroNVI.Text() = "42"
        ElseIf txtLivroBibliaNVI.Text = "João" Then
            numLivroNVI.Text() = "43"
        ElseIf txtLivroBibliaNVI.Text = "Atos" Then
            numLivroNVI.Text() = "44"
        ElseIf txtLivroBibliaNVI.Text = "Romanos" Then
            numLivroNVI.Text() = "45"
        ElseIf txtLivroBibliaNVI.Text = "1 Coríntios" Then
            numLivroNVI.Text() = "46"
        ElseIf txtLivroBibliaNVI.Text = "2 Coríntios" Then
            numLivroNVI.Text() = "47"
        ElseIf txtLivroBibliaNVI.Text = "Gálatas" Then
            numLivroNVI.Text() = "48"
        ElseIf txtLivroBibliaNVI.Text = "Efésios" Then
            numLivroNVI.Text() = "49"
        ElseIf txtLivroBibliaNVI.Text = "Filipenses" Then
            numLivroNVI.Text() = "50"
        ElseIf txtLivroBibliaNVI.Text = "Colossenses" Then
            numLivroNVI.Text() = "51"
        ElseIf txtLivroBibliaNVI.Text = "1 Tessalonicenses" Then
            numLivroNVI.Text() = "52"
        ElseIf txtLivroBibliaNVI.Text = "2 Tessalonicenses" Then
            numLivroNVI.Text() = "53"
        ElseIf txtLivroBibliaNVI.Text = "1 Timóteo" Then
            numLivroNVI.Text() = "54"
        ElseIf txtLivroBibliaNVI.Text = "2 Timóteo" Then
            numLivroNVI.Text() = "55"
        ElseIf txtLivroBibliaNVI.Text = "Tito" Then
            numLivroNVI.Text() = "56"
        ElseIf txtLivroBibliaNVI.Text = "Filemom" Then
            numLivroNVI.Text() = "57"
        ElseIf txtLivroBibliaNVI.Text = "Hebreus" Then
            numLivroNVI.Text() = "58"
        ElseIf txtLivroBibliaNVI.Text = "Tiago" Then
            numLivroNVI.Text() = "59"
        ElseIf txtLivroBibliaNVI.Text = "1 Pedro" Then
            numLivroNVI.Text() = "60"
        ElseIf txtLivroBibliaNVI.Text = "2 Pedro" Then
            numLivroNVI.Text() = "61"
        ElseIf txtLivroBibliaNVI.Text = "1 João" Then
            numLivroNVI.Text() = "62"
        ElseIf txtLivroBibliaNVI.Text = "2 João" Then
            numLivroNVI.Text() = "63"
        ElseIf txtLivroBibliaNVI.Text = "3 João" Then
            numLivroNVI.Text() = "64"
        ElseIf txtLivroBibliaNVI.Text = "Judas" Then
            numLivroNVI.Text() = "65"
        ElseIf txtLivroBibliaNVI.Text = "Apocalipse" Then
            numLivroNVI.Text() = "66"
        End If

    End Sub

    ''' <summary>
    ''' Runs each time the book number changes, whether it was typed or set by the name lookups. It
    ''' reloads the grid for that book and the current chapter.
    ''' </summary>
    Private Sub numLivroNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLivroNVI.TextChanged


        ' FillByARC takes the two text box strings as they are. Any exception is caught and
        ' discarded, for example while the chapter box is empty or not a number, so the grid keeps
        ' whatever rows it already held.
        Try
            Me.BIBLIA1TableAdapter.FillByARC(Me.ARCDataSet.BIBLIA1, numLivroNVI.Text, capituloNVI.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts the chosen verse on the monitor. It sets the background, the text alignment, the
    ''' content-type check boxes and an optional transition before it writes the caption text.
    ''' </summary>
    Private Sub biblia1dataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BIBLIA1DataGridView.CellContentClick
        Try 'CÓDIGO DE SELEÇÃO DE FUNDO:
            ' Both branches set the same background movie. The check box only decides whether
            ' FrmFundo.IMG is shown or hidden over it.
            If FrmMonitor.CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                ' The file path is the fixed folder joined to the selected list item. With no
                ' selection, VB's & treats Nothing as an empty string, so only the folder path is
                ' assigned.
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            End If

            ' CheckBox2 on the monitor form chooses between bottom and stretched vertical
            ' alignment for vb1 on the slide.
            If FrmMonitor.CheckBox2.Checked = True Then
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Bottom
            Else
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Stretch
            End If

            ' Marks Bible as the active content type and clears the hymn and theme types, so the
            ' three check boxes agree with what is being shown.
            FrmMonitor.CheckBiblia.Checked = True
            FrmMonitor.CheckHinos.Checked = False
            FrmMonitor.CheckTema.Checked = False

            ' With the transition option on, the slide's opacity is set to zero and Timer1 is
            ' started with ProgressBar1 at 1. The caption below is written while the slide is
            ' still at zero opacity.
            If FrmMonitor.EfeitoTransição.Checked = True Then

                FrmMonitor.Slide.Opacity = 0
                FrmMonitor.Timer1.Start()
                FrmMonitor.ProgressBar1.Value = 1
            End If

            ' The caption reads "Book Chapter:Verse", a line break, then the verse text. For
            ' example, book "Salmos", chapter "23" and verse "1" give "Salmos 23:1" above the text
            ' from TEXTOTextBox.
            FrmMonitor.Slide.Sombra.Text = txtLivroBibliaNVI.Text & " " & capituloNVI.Text & ":" & VERTextBox.Text & vbNewLine & TEXTOTextBox.Text
        Catch ex As Exception
            ' Any failure in the steps above shows only a generic message. Steps that ran before
            ' the failure keep their effect.
            MsgBox("erro")

        End Try


    End Sub

    ''' <summary>
    ''' Pressing Enter in the position box sends the row at that position to the monitor.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyUp
        ' Keys other than Enter are ignored here, so typing a position does not send a row until
        ' Enter is pressed.
        If e.KeyCode = Keys.Enter Then
            FrmMonitor.selecbiblia1()
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all four navigator move buttons. It runs on MouseUp, after the button's
    ''' own click has moved the binding position.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp, BindingNavigatorMoveLastItem.MouseUp, BindingNavigatorMoveNextItem.MouseUp, BindingNavigatorMovePreviousItem.MouseUp
        FrmMonitor.selecbiblia1()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        FrmMonitor.selecbiblia1()
    End Sub

    ''' <summary>
    ''' The grid calls selecbiblia1 on Click, MouseUp and KeyUp, so one mouse click on the grid
    ''' makes at least two calls.
    ''' </summary>
    Private Sub biblia1dataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIBLIA1DataGridView.Click
        FrmMonitor.selecbiblia1()
    End Sub

    Private Sub biblia1dataGridView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BIBLIA1DataGridView.MouseUp
        FrmMonitor.selecbiblia1()
    End Sub

    ''' <summary>
    ''' Any key released in the grid triggers the call, including arrow keys that move the current
    ''' row.
    ''' </summary>
    Private Sub biblia1dataGridView_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BIBLIA1DataGridView.KeyUp

        FrmMonitor.selecbiblia1()
    End Sub

    ''' <summary>
    ''' Selecting a book in the combo box copies its name into the text box. That raises
    ''' txtLivroBibliaNVI_TextChanged, which sets the book number, which in turn reloads the grid.
    ''' </summary>
    Private Sub cmbLivroBibliaNVI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLivroBibliaNVI.SelectedIndexChanged
        ' SelectedItem is an Object, and VB converts it to String on assignment. A Nothing
        ' selection gives an empty string, which matches no book.
        txtLivroBibliaNVI.Text = cmbLivroBibliaNVI.SelectedItem
        ' Repeats the name-to-number table used in txtLivroBibliaNVI_TextChanged. A name added or
        ' changed in one table must be changed in the other as well.
        If txtLivroBibliaNVI.Text = "Gênesis" Then
            numLivroNVI.Text() = "1"
        ElseIf txtLivroBibliaNVI.Text = "Êxodo" Then
            numLivroNVI.Text() = "2"
        ElseIf txtLivroBibliaNVI.Text = "Levítico" Then
            numLivroNVI.Text() = "3"
        ElseIf txtLivroBibliaNVI.Text = "Números" Then
            numLivroNVI.Text() = "4"
        ElseIf txtLivroBibliaNVI.Text = "Deuteronômio" Then
            numLivroNVI.Text() = "5"
        ElseIf txtLivroBibliaNVI.Text = "Josué" Then
            numLivroNVI.Text() = "6"
        ElseIf txtLivroBibliaNVI.Text = "Juízes" Then
            numLivroNVI.Text() = "7"
        ElseIf txtLivroBibliaNVI.Text = "Rute" Then
            numLivroNVI.Text() = "8"
        ElseIf txtLivroBibliaNVI.Text = "1 Samuel" Then
            numLivroNVI.Text() = "9"
        ElseIf txtLivroBibliaNVI.Text = "2 Samuel" Then
            numLivroNVI.Text() = "10"
        ElseIf txtLivroBibliaNVI.Text = "1 Reis" Then
            numLivroNVI.Text() = "11"
        ElseIf txtLivroBibliaNVI.Text = "2 Reis" Then
            numLivroNVI.Text() = "12"
        ElseIf txtLivroBibliaNVI.Text = "1 Crônicas" Then
            numLivroNVI.Text() = "13"
        ElseIf txtLivroBibliaNVI.Text = "2 Crônicas" Then
            numLivroNVI.Text() = "14"
        ElseIf txtLivroBibliaNVI.Text = "Esdras" Then
            numLivroNVI.Text() = "15"
        ElseIf txtLivroBibliaNVI.Text = "Neemias" Then
            numLivroNVI.Text() = "16"
        ElseIf txtLivroBibliaNVI.Text = "Ester" Then
            numLivroNVI.Text() = "17"
        ElseIf txtLivroBibliaNVI.Text = "Jó" Then
            numLivroNVI.Text() = "18"
        ElseIf txtLivroBibliaNVI.Text = "Salmos" Then
            numLivroNVI.Text() = "19"
        ElseIf txtLivroBibliaNVI.Text = "Provérbios" Then
            numLivroNVI.Text() = "20"
        ElseIf txtLivroBibliaNVI.Text = "Eclesiastes" Then
            numLivroNVI.Text() = "21"
        ElseIf txtLivroBibliaNVI.Text = "Cântico dos Cânticos" Then
            numLivroNVI.Text() = "22"
        ElseIf txtLivroBibliaNVI.Text = "Isaías" Then
            numLivroNVI.Text() = "23"
        ElseIf txtLivroBibliaNVI.Text = "Jeremias" Then
            numLivroNVI.Text() = "24"
        ElseIf txtLivroBibliaNVI.Text = "Lamentações de Jeremias" Then
            numLivroNVI.Text() = "25"
        ElseIf txtLivroBibliaNVI.Text = "Ezequiel" Then
            numLivroNVI.Text() = "26"
        ElseIf txtLivroBibliaNVI.Text = "Daniel" Then
            numLivroNVI.Text() = "27"
        ElseIf txtLivroBibliaNVI.Text = "Oséias" Then
            numLivroNVI.Text() = "28"
        ElseIf txtLivroBibliaNVI.Text = "Joel" Then
            numLivroNVI.Text() = "29"
        ElseIf txtLivroBibliaNVI.Text = "Amós" Then
            numLivroNVI.Text() = "30"
        ElseIf txtLivroBibliaNVI.Text = "Obadias" Then
            numLivroNVI.Text() = "31"
        ElseIf txtLivroBibliaNVI.Text = "Jonas" Then
            numLivroNVI.Text() = "32"
        ElseIf txtLivroBibliaNVI.Text = "Miquéias" Then
            numLivroNVI.Text() = "33"
        ElseIf txtLivroBibliaNVI.Text = "Naum" Then
            numLivroNVI.Text() = "34"
        ElseIf txtLivroBibliaNVI.Text = "Habacuque" Then
            numLivroNVI.Text() = "35"
        ElseIf txtLivroBibliaNVI.Text = "Sofonias" Then
            numLivroNVI.Text() = "36"
        ElseIf txtLivroBibliaNVI.Text = "Ageu" Then
            numLivroNVI.Text() = "37"
        ElseIf txtLivroBibliaNVI.Text = "Zacarias" Then
            numLivroNVI.Text() = "38"
        ElseIf txtLivroBibliaNVI.Text = "Malaquias" Then
            numLivroNVI.Text() = "39"
        ElseIf txtLivroBibliaNVI.Text = "Mateus" Then
            numLivroNVI.Text() = "40"
        ElseIf txtLivroBibliaNVI.Text = "Marcos" Then
            numLivroNVI.Text() = "41"
        ElseIf txtLivroBibliaNVI.Text = "Lucas" Then
            numLivroNVI.Text() = "42"
        ElseIf txtLivroBibliaNVI.Text = "João" Then
            numLivroNVI.Text() = "43"
        ElseIf txtLivroBibliaNVI.Text = "Atos" Then
            numLivroNVI.Text() = "44"
        ElseIf txtLivroBibliaNVI.Text = "Romanos" Then
            numLivroNVI.Text() = "45"
        ElseIf txtLivroBibliaNVI.Text = "1 Coríntios" Then
            numLivroNVI.Text() = "46"
        ElseIf txtLivroBibliaNVI.Text = "2 Coríntios" Then
            numLivroNVI.Text() = "47"
        ElseIf txtLivroBibliaNVI.Text = "Gálatas" Then
            numLivroNVI.Text() = "48"
        ElseIf txtLivroBibliaNVI.Text = "Efésios" Then
            numLivroNVI.Text() = "49"
        ElseIf txtLivroBibliaNVI.Text = "Filipenses" Then
            numLivroNVI.Text() = "50"
        ElseIf txtLivroBibliaNVI.Text = "Colossenses" Then
            numLivroNVI.Text() = "51"
        ElseIf txtLivroBibliaNVI.Text = "1 Tessalonicenses" Then
            numLivroNVI.Text() = "52"
        ElseIf txtLivroBibliaNVI.Text = "2 Tessalonicenses" Then
            numLivroNVI.Text() = "53"
        ElseIf txtLivroBibliaNVI.Text = "1 Timóteo" Then
            numLivroNVI.Text() = "54"
        ElseIf txtLivroBibliaNVI.Text = "2 Timóteo" Then
            numLivroNVI.Text() = "55"
        ElseIf txtLivroBibliaNVI.Text = "Tito" Then
            numLivroNVI.Text() = "56"
        ElseIf txtLivroBibliaNVI.Text = "Filemom" Then
            numLivroNVI.Text() = "57"
        ElseIf txtLivroBibliaNVI.Text = "Hebreus" Then
            numLivroNVI.Text() = "58"
        ElseIf txtLivroBibliaNVI.Text = "Tiago" Then
            numLivroNVI.Text() = "59"
        ElseIf txtLivroBibliaNVI.Text = "1 Pedro" Then
            numLivroNVI.Text() = "60"
        ElseIf txtLivroBibliaNVI.Text = "2 Pedro" Then
            numLivroNVI.Text() = "61"
        ElseIf txtLivroBibliaNVI.Text = "1 João" Then
            numLivroNVI.Text() = "62"
        ElseIf txtLivroBibliaNVI.Text = "2 João" Then
            numLivroNVI.Text() = "63"
        ElseIf txtLivroBibliaNVI.Text = "3 João" Then
            numLivroNVI.Text() = "64"
        ElseIf txtLivroBibliaNVI.Text = "Judas" Then
            numLivroNVI.Text() = "65"
        ElseIf txtLivroBibliaNVI.Text = "Apocalipse" Then
            numLivroNVI.Text() = "66"
        End If
        
    End Sub

    ''' <summary>
    ''' A chapter change reloads the grid with the current book number. Exceptions are discarded in
    ''' the same way as in numLivroNVI_TextChanged.
    ''' </summary>
    Private Sub capituloNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capituloNVI.TextChanged


        Try
            Me.BIBLIA1TableAdapter.FillByARC(Me.ARCDataSet.BIBLIA1, numLivroNVI.Text, capituloNVI.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A pick in ListBox1 becomes the combo box selection, which starts the
    ''' name-to-number-to-reload chain.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' If the item is not in the combo box's list, the selection does not change and no reload
        ' happens.
        cmbLivroBibliaNVI.SelectedItem = ListBox1.SelectedItem
        ' Focus moves to the chapter box so a chapter can be typed straight after picking the
        ' book.
        capituloNVI.Select()
    End Sub

    ''' <summary>
    ''' Adds the current reference to FrmMonitor.DGVBiblia as a new row. No row from the verse grid
    ''' is read.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With FrmMonitor.DGVBiblia.Rows
            ' The three values are placed in column order: the literal "ARC", the book name and
            ' the chapter.
            .Add(New String() {"ARC", txtLivroBibliaNVI.Text, capituloNVI.Text})
        End With
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Opens BibliaNVI at the same book and chapter, then closes this window. Both values are read
    ''' from this form's controls before Me.Close runs.
    ''' </summary>
    Private Sub ButtonNVI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNVI.Click
        BibliaNVI.Show()
        BibliaNVI.Activate()
        BibliaNVI.WindowState = FormWindowState.Normal
        ' The book is passed as the combo selection, not as the text box value, so the target
        ' form's own SelectedIndexChanged handler can run. A typed name that is not in the list is
        ' not carried over.
        BibliaNVI.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaNVI.capituloNVI.Text = capituloNVI.Text
        ' Closing comes last because the lines above still read cmbLivroBibliaNVI and capituloNVI
        ' on this form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same hand-over as ButtonNVI_Click, but to the BibliaNTLH form.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        BibliaNTLH.Show()
        BibliaNTLH.Activate()
        BibliaNTLH.WindowState = FormWindowState.Normal
        BibliaNTLH.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaNTLH.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same hand-over as ButtonNVI_Click, but to the BibliaRA form.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        BibliaRA.Show()
        BibliaRA.Activate()
        BibliaRA.WindowState = FormWindowState.Normal
        BibliaRA.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaRA.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

End Class
