''' <summary>
''' Lets the user pick a Bible book and chapter, loads that chapter's rows into NVIDataSet.BIBLIA,
''' and sends the chosen verse to the FrmMonitor and FrmFundo display forms. The book name can come
''' from typing, cmbLivroBibliaNVI or ListBox1, and is turned into a number from 1 to 66 in
''' numLivroNVI. Any change to numLivroNVI or capituloNVI then calls BIBLIATableAdapter.FillByNVI
''' with both values as Short. Grid and navigator events push the selection to the monitor, and
''' other buttons queue the reference or hand the book and chapter to another Bible form.
''' </summary>
Public Class BibliaNVI

    Private Sub BibliaNVI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Performs the same book and chapter reload as numLivroNVI_TextChanged, converting both boxes
    ''' to Short and discarding any conversion or query exception.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.BIBLIATableAdapter.FillByNVI(Me.NVIDataSet.BIBLIA, CType(numLivroNVI.Text, Short), CType(capituloNVI.Text, Short))

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Expands typed shortcuts and maps the typed book name to its number. Assigning
    ''' txtLivroBibliaNVI.Text inside its own TextChanged handler raises the event again. So
    ''' expanding an abbreviation runs this handler a second time with the full name before the
    ''' outer call carries on with the same text.
    ''' </summary>
    Private Sub txtLivroBibliaNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLivroBibliaNVI.TextChanged

        ' Only the exact two-letter entries "sa" and "ge" are expanded. Any other partial text
        ' falls through and matches no branch below.
        If txtLivroBibliaNVI.Text = "sa" Then
            txtLivroBibliaNVI.Text = "Salmos"
        End If
        If txtLivroBibliaNVI.Text = "ge" Then
            txtLivroBibliaNVI.Text = "Gênesis"
        End If
        If txtLivroBibliaNVI.Text = "sa" Then
            txtLivroBibliaNVI.Text = "Salmos"
        End If

        ' Maps each full book name to its position; for example, "Mateus" sets "40". Writing
        ' numLivroNVI.Text fires numLivroNVI_TextChanged, which reloads the grid for book 40 and
        ' the current chapter. Text that matches no branch leaves numLivroNVI unchanged, so the
        ' previously loaded book stays on screen. The spellings, accents included, must match the
        ' combo and list items exactly.
        If txtLivroBibliaNVI.Text = "Gênesis" Then
            numLivroNVI.Text = "1"

        ElseIf txtLivroBibliaNVI.Text = "Êxodo" Then
            numLivroNVI.Text = "2"

        ElseIf txtLivroBibliaNVI.Text = "Levítico" Then
            numLivroNVI.Text = "3"

        ElseIf txtLivroBibliaNVI.Text = "Números" Then
            numLivroNVI.Text = "4"

        ElseIf txtLivroBibliaNVI.Text = "Deuteronômio" Then
            numLivroNVI.Text = "5"

        ElseIf txtLivroBibliaNVI.Text = "Josué" Then
            numLivroNVI.Text = "6"

        ElseIf txtLivroBibliaNVI.Text = "Juízes" Then
            numLivroNVI.Text = "7"

        ElseIf txtLivroBibliaNVI.Text = "Rute" Then
            numLivroNVI.Text = "8"

        ElseIf txtLivroBibliaNVI.Text = "1 Samuel" Then
            numLivroNVI.Text = "9"

        ElseIf txtLivroBibliaNVI.Text = "2 Samuel" Then
            numLivroNVI.Text = "10"

        ElseIf txtLivroBibliaNVI.Text = "1 Reis" Then
            numLivroNVI.Text = "11"

        ElseIf txtLivroBibliaNVI.Text = "2 Reis" Then
            numLivroNVI.Text = "12"

        ElseIf txtLivroBibliaNVI.Text = "1 Crônicas" Then
            numLivroNVI.Text = "13"

        ElseIf txtLivroBibliaNVI.Text = "2 Crônicas" Then
            numLivroNVI.Text = "14"

        ElseIf txtLivroBibliaNVI.Text = "Esdras" Then
            numLivroNVI.Text = "15"

        ElseIf txtLivroBibliaNVI.Text = "Neemias" Then
            numLivroNVI.Text = "16"

        ElseIf txtLivroBibliaNVI.Text = "Ester" Then
            numLivroNVI.Text = "17"

        ElseIf txtLivroBibliaNVI.Text = "Jó" Then
            numLivroNVI.Text = "18"

        ElseIf txtLivroBibliaNVI.Text = "Salmos" Then
            numLivroNVI.Text = "19"

        ElseIf txtLivroBibliaNVI.Text = "Provérbios" Then
            numLivroNVI.Text = "20"

        ElseIf txtLivroBibliaNVI.Text = "Eclesiastes" Then
            numLivroNVI.Text = "21"

        ElseIf txtLivroBibliaNVI.Text = "Cântico dos Cânticos" Then
            numLivroNVI.Text = "22"

        ElseIf txtLivroBibliaNVI.Text = "Isaías" Then
            numLivroNVI.Text = "23"

        ElseIf txtLivroBibliaNVI.Text = "Jeremias" Then
            numLivroNVI.Text = "24"

        ElseIf txtLivroBibliaNVI.Text = "Lamentações de Jeremias" Then
            numLivroNVI.Text = "25"

        ElseIf txtLivroBibliaNVI.Text = "Ezequiel" Then
            numLivroNVI.Text = "26"

        ElseIf txtLivroBibliaNVI.Text = "Daniel" Then
            numLivroNVI.Text = "27"

        ElseIf txtLivroBibliaNVI.Text = "Oséias" Then
            numLivroNVI.Text = "28"

        ElseIf txtLivroBibliaNVI.Text = "Joel" Then
            numLivroNVI.Text = "29"

        ElseIf txtLivroBibliaNVI.Text = "Amós" Then
            numLivroNVI.Text = "30"

        ElseIf txtLivroBibliaNVI.Text = "Obadias" Then
            numLivroNVI.Text = "31"

        ElseIf txtLivroBibliaNVI.Text = "Jonas" Then
            numLivroNVI.Text = "32"

        ElseIf txtLivroBibliaNVI.Text = "Miquéias" Then
            numLivroNVI.Text = "33"

        ElseIf txtLivroBibliaNVI.Text = "Naum" Then
            numLivroNVI.Text = "34"

        ElseIf txtLivroBibliaNVI.Text = "Habacuque" Then
            numLivroNVI.Text = "35"

        ElseIf txtLivroBibliaNVI.Text = "Sofonias" Then
            numLivroNVI.Text = "36"

        ElseIf txtLivroBibliaNVI.Text = "Ageu" Then
            numLivroNVI.Text = "37"

        ElseIf txtLivroBibliaNVI.Text = "Zacarias" Then
            numLivroNVI.Text = "38"

        ElseIf txtLivroBibliaNVI.Text = "Malaquias" Then
            numLivroNVI.Text = "39"
        ElseIf txtLivroBibliaNVI.Text = "Mateus" Then
            numLivroNVI.Text = "40"

        ElseIf txtLivroBibliaNVI.Text = "Marcos" Then
            numLivroNVI.Text = "41"

        ElseIf txtLivroBibliaNVI.Text = "Lucas" Then
            numLivroNVI.Text = "42"

        ElseIf txtLivroBibliaNVI.Text = "João" Then
            numLivroNVI.Text = "43"

        ElseIf txtLivroBibliaNVI.Text = "Atos" Then
            numLivroNVI.Text = "44"

        ElseIf txtLivroBibliaNVI.Text = "Romanos" Then
            numLivroNVI.Text = "45"

        ElseIf txtLivroBibliaNVI.Text = "1 Coríntios" Then
            numLivroNVI.Text = "46"

        ElseIf txtLivroBibliaNVI.Text = "2 Coríntios" Then
            numLivroNVI.Text = "47"

        ElseIf txtLivroBibliaNVI.Text = "Gálatas" Then
            numLivroNVI.Text = "48"

        ElseIf txtLivroBibliaNVI.Text = "Efésios" Then
            numLivroNVI.Text = "49"

        ElseIf txtLivroBibliaNVI.Text = "Filipenses" Then
            numLivroNVI.Text = "50"


        ElseIf txtLivroBibliaNVI.Text = "Colossenses" Then
            numLivroNVI.Text = "51"

        ElseIf txtLivroBibliaNVI.Text = "1 Tessalonicenses" Then
            numLivroNVI.Text = "52"


        ElseIf txtLivroBibliaNVI.Text = "2 Tessalonicenses" Then
            numLivroNVI.Text = "53"


        ElseIf txtLivroBibliaNVI.Text = "1 Timóteo" Then
            numLivroNVI.Text = "54"


        ElseIf txtLivroBibliaNVI.Text = "2 Timóteo" Then
            numLivroNVI.Text = "55"


        ElseIf txtLivroBibliaNVI.Text = "Tito" Then
            numLivroNVI.Text = "56"


        ElseIf txtLivroBibliaNVI.Text = "Filemom" Then
            numLivroNVI.Text = "57"


        ElseIf txtLivroBibliaNVI.Text = "Hebreus" Then
            numLivroNVI.Text = "58"


        ElseIf txtLivroBibliaNVI.Text = "Tiago" Then
            numLivroNVI.Text = "59"


        ElseIf txtLivroBibliaNVI.Text = "1 Pedro" Then
            numLivroNVI.Text = "60"

        ElseIf txtLivroBibliaNVI.Text = "2 Pedro" Then
            numLivroNVI.Text = "61"


        ElseIf txtLivroBibliaNVI.Text = "1 João" Then
            numLivroNVI.Text = "62"


        ElseIf txtLivroBibliaNVI.Text = "2 João" Then
            numLivroNVI.Text = "63"


        ElseIf txtLivroBibliaNVI.Text = "3 João" Then
            numLivroNVI.Text = "64"


        ElseIf txtLivroBibliaNVI.Text = "Judas" Then
            numLivroNVI.Text = "65"


        ElseIf txtLivroBibliaNVI.Text = "Apocalipse" Then
            numLivroNVI.Text = "66"

        End If
    End Sub

    ''' <summary>
    ''' Reloads the chapter whenever the book number changes. CType to Short throws on empty or
    ''' non-numeric text, or on numbers beyond 32767. The empty Catch then leaves the grid showing
    ''' its last rows, for example while capituloNVI is still blank right after a book is picked.
    ''' </summary>
    Private Sub numLivroNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLivroNVI.TextChanged
        Try
            Me.BIBLIATableAdapter.FillByNVI(Me.NVIDataSet.BIBLIA, CType(numLivroNVI.Text, Short), CType(capituloNVI.Text, Short))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Projects the current verse. It sets the background video and image, the layout and the
    ''' monitor's mode flags, then writes the reference and text to the slide. Everything runs
    ''' inside one Try with an empty Catch. An exception part-way through keeps the earlier settings
    ''' and skips the rest, including the slide text.
    ''' </summary>
    Private Sub BIBLIANVIDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BIBLIANVIDataGridView.CellContentClick

        Try

            ' Both branches set the same video path; the checkbox only decides whether
            ' FrmFundo.IMG is shown. The path is a fixed folder plus the selected list entry, so
            ' with no selection the concatenation yields just the folder path.
            If FrmMonitor.CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            End If

            ' When CheckBox2 is checked, the slide's vb1 is pinned to the bottom; otherwise it
            ' stretches to fill. These are WPF VerticalAlignment values, not Windows Forms ones.
            If FrmMonitor.CheckBox2.Checked = True Then
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Bottom
            Else
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Stretch
            End If

            ' Puts the monitor into Bible mode by clearing the hymn and theme flags, so only one
            ' of the three mode boxes ends up checked.
            FrmMonitor.CheckBiblia.Checked = True
            FrmMonitor.CheckHinos.Checked = False
            FrmMonitor.CheckTema.Checked = False

            ' When the transition option is on, the slide is made fully transparent and Timer1 and
            ' ProgressBar1 are started or reset before the new text is written. The text therefore
            ' changes while the slide is invisible.
            If FrmMonitor.EfeitoTransição.Checked = True Then
                FrmMonitor.Slide.Opacity = 0
                FrmMonitor.Timer1.Start() ' EFEITO TRANSIÇÃO SLIDE

                FrmMonitor.ProgressBar1.Value = 1
            End If
            ' The slide text has the form "<book> <chapter>:<verse>", then a new line, then the
            ' verse text. For example, book João, chapter 3 and verse 16 give "João 3:16" followed
            ' by the contents of NVITextBox.
            FrmMonitor.Slide.Sombra.Text = txtLivroBibliaNVI.Text & " " & capituloNVI.Text & ":" & VersiculoNVI.Text & vbNewLine & NVITextBox.Text

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only Enter in the navigator's position box calls selecbiblia, so typing a multi-digit row
    ''' number does not send each digit.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyUp
        If e.KeyCode = Keys.Enter Then

            FrmMonitor.selecbiblia()

        End If
    End Sub

    ''' <summary>
    ''' One handler serves the first, previous, next and last navigator buttons, each calling
    ''' FrmMonitor.selecbiblia on mouse release.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(sender As Object, e As MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp, BindingNavigatorMovePreviousItem.MouseUp, BindingNavigatorMoveNextItem.MouseUp, BindingNavigatorMoveLastItem.MouseUp
        FrmMonitor.selecbiblia()

    End Sub

    ''' <summary>
    ''' This toolbar button calls the same monitor update directly, without any navigation.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        FrmMonitor.selecbiblia()

    End Sub

    ''' <summary>
    ''' The grid calls selecbiblia on Click, MouseUp and KeyUp. A single mouse click raises both
    ''' MouseUp and Click, so selecbiblia runs twice per click. KeyUp fires for every key, arrows
    ''' included.
    ''' </summary>
    Private Sub BIBLIANVIDataGridView_Click(sender As Object, e As EventArgs) Handles BIBLIANVIDataGridView.Click
        FrmMonitor.selecbiblia()

    End Sub

    Private Sub BIBLIANVIDataGridView_MouseUp(sender As Object, e As MouseEventArgs) Handles BIBLIANVIDataGridView.MouseUp
        FrmMonitor.selecbiblia()

    End Sub

    Private Sub BIBLIANVIDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles BIBLIANVIDataGridView.KeyUp
        FrmMonitor.selecbiblia()

    End Sub

    ''' <summary>
    ''' Copies the chosen book name into txtLivroBibliaNVI, which already fires
    ''' txtLivroBibliaNVI_TextChanged and its mapping. The chain below repeats that mapping with the
    ''' same numbers. With no selection, SelectedItem is Nothing, the text box becomes empty, and no
    ''' branch matches.
    ''' </summary>
    Private Sub cmbLivroBibliaNVI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLivroBibliaNVI.SelectedIndexChanged
        txtLivroBibliaNVI.Text = cmbLivroBibliaNVI.SelectedItem
        If txtLivroBibliaNVI.Text = "Gênesis" Then
            numLivroNVI.Text = "1"

        ElseIf txtLivroBibliaNVI.Text = "Êxodo" Then
            numLivroNVI.Text = "2"

        ElseIf txtLivroBibliaNVI.Text = "Levítico" Then
            numLivroNVI.Text = "3"

        ElseIf txtLivroBibliaNVI.Text = "Números" Then
            numLivroNVI.Text = "4"

        ElseIf txtLivroBibliaNVI.Text = "Deuteronômio" Then
            numLivroNVI.Text = "5"

        ElseIf txtLivroBibliaNVI.Text = "Josué" Then
            numLivroNVI.Text = "6"

        ElseIf txtLivroBibliaNVI.Text = "Juízes" Then
            numLivroNVI.Text = "7"

        ElseIf txtLivroBibliaNVI.Text = "Rute" Then
            numLivroNVI.Text = "8"

        ElseIf txtLivroBibliaNVI.Text = "1 Samuel" Then
            numLivroNVI.Text = "9"

        ElseIf txtLivroBibliaNVI.Text = "2 Samuel" Then
            numLivroNVI.Text = "10"

        ElseIf txtLivroBibliaNVI.Text = "1 Reis" Then
            numLivroNVI.Text = "11"

        ElseIf txtLivroBibliaNVI.Text = "2 Reis" Then
            numLivroNVI.Text = "12"

        ElseIf txtLivroBibliaNVI.Text = "1 Crônicas" Then
            numLivroNVI.Text = "13"

        ElseIf txtLivroBibliaNVI.Text = "2 Crônicas" Then
            numLivroNVI.Text = "14"

        ElseIf txtLivroBibliaNVI.Text = "Esdras" Then
            numLivroNVI.Text = "15"

        ElseIf txtLivroBibliaNVI.Text = "Neemias" Then
            numLivroNVI.Text = "16"

        ElseIf txtLivroBibliaNVI.Text = "Ester" Then
            numLivroNVI.Text = "17"

        ElseIf txtLivroBibliaNVI.Text = "Jó" Then
            numLivroNVI.Text = "18"

        ElseIf txtLivroBibliaNVI.Text = "Salmos" Then
            numLivroNVI.Text = "19"

        ElseIf txtLivroBibliaNVI.Text = "Provérbios" Then
            numLivroNVI.Text = "20"

        ElseIf txtLivroBibliaNVI.Text = "Eclesiastes" Then
            numLivroNVI.Text = "21"

        ElseIf txtLivroBibliaNVI.Text = "Cântico dos Cânticos" Then
            numLivroNVI.Text = "22"

        ElseIf txtLivroBibliaNVI.Text = "Isaías" Then
            numLivroNVI.Text = "23"

        ElseIf txtLivroBibliaNVI.Text = "Jeremias" Then
            numLivroNVI.Text = "24"

        ElseIf txtLivroBibliaNVI.Text = "Lamentações de Jeremias" Then
            numLivroNVI.Text = "25"

        ElseIf txtLivroBibliaNVI.Text = "Ezequiel" Then
            numLivroNVI.Text = "26"

        ElseIf txtLivroBibliaNVI.Text = "Daniel" Then
            numLivroNVI.Text = "27"

        ElseIf txtLivroBibliaNVI.Text = "Oséias" Then
            numLivroNVI.Text = "28"

        ElseIf txtLivroBibliaNVI.Text = "Joel" Then
            numLivroNVI.Text = "29"

        ElseIf txtLivroBibliaNVI.Text = "Amós" Then
            numLivroNVI.Text = "30"

        ElseIf txtLivroBibliaNVI.Text = "Obadias" Then
            numLivroNVI.Text = "31"

        ElseIf txtLivroBibliaNVI.Text = "Jonas" Then
            numLivroNVI.Text = "32"

        ElseIf txtLivroBibliaNVI.Text = "Miquéias" Then
            numLivroNVI.Text = "33"

        ElseIf txtLivroBibliaNVI.Text = "Naum" Then
            numLivroNVI.Text = "34"

        ElseIf txtLivroBibliaNVI.Text = "Habacuque" Then
            numLivroNVI.Text = "35"

        ElseIf txtLivroBibliaNVI.Text = "Sofonias" Then
            numLivroNVI.Text = "36"

        ElseIf txtLivroBibliaNVI.Text = "Ageu" Then
            numLivroNVI.Text = "37"
        ElseIf txtLivroBibliaNVI.Text = "Zacarias" Then
            numLivroNVI.Text = "38"

        ElseIf txtLivroBibliaNVI.Text = "Malaquias" Then
            numLivroNVI.Text = "39"
        ElseIf txtLivroBibliaNVI.Text = "Mateus" Then
            numLivroNVI.Text = "40"

        ElseIf txtLivroBibliaNVI.Text = "Marcos" Then
            numLivroNVI.Text = "41"

        ElseIf txtLivroBibliaNVI.Text = "Lucas" Then
            numLivroNVI.Text = "42"

        ElseIf txtLivroBibliaNVI.Text = "João" Then
            numLivroNVI.Text = "43"

        ElseIf txtLivroBibliaNVI.Text = "Atos" Then
            numLivroNVI.Text = "44"

        ElseIf txtLivroBibliaNVI.Text = "Romanos" Then
            numLivroNVI.Text = "45"

        ElseIf txtLivroBibliaNVI.Text = "1 Coríntios" Then
            numLivroNVI.Text = "46"

        ElseIf txtLivroBibliaNVI.Text = "2 Coríntios" Then
            numLivroNVI.Text = "47"

        ElseIf txtLivroBibliaNVI.Text = "Gálatas" Then
            numLivroNVI.Text = "48"

        ElseIf txtLivroBibliaNVI.Text = "Efésios" Then
            numLivroNVI.Text = "49"

        ElseIf txtLivroBibliaNVI.Text = "Filipenses" Then
            numLivroNVI.Text = "50"


        ElseIf txtLivroBibliaNVI.Text = "Colossenses" Then
            numLivroNVI.Text = "51"

        ElseIf txtLivroBibliaNVI.Text = "1 Tessalonicenses" Then
            numLivroNVI.Text = "52"


        ElseIf txtLivroBibliaNVI.Text = "2 Tessalonicenses" Then
            numLivroNVI.Text = "53"


        ElseIf txtLivroBibliaNVI.Text = "1 Timóteo" Then
            numLivroNVI.Text = "54"


        ElseIf txtLivroBibliaNVI.Text = "2 Timóteo" Then
            numLivroNVI.Text = "55"


        ElseIf txtLivroBibliaNVI.Text = "Tito" Then
            numLivroNVI.Text = "56"


        ElseIf txtLivroBibliaNVI.Text = "Filemom" Then
            numLivroNVI.Text = "57"


        ElseIf txtLivroBibliaNVI.Text = "Hebreus" Then
            numLivroNVI.Text = "58"


        ElseIf txtLivroBibliaNVI.Text = "Tiago" Then
            numLivroNVI.Text = "59"


        ElseIf txtLivroBibliaNVI.Text = "1 Pedro" Then
            numLivroNVI.Text = "60"

        ElseIf txtLivroBibliaNVI.Text = "2 Pedro" Then
            numLivroNVI.Text = "61"


        ElseIf txtLivroBibliaNVI.Text = "1 João" Then
            numLivroNVI.Text = "62"


        ElseIf txtLivroBibliaNVI.Text = "2 João" Then
            numLivroNVI.Text = "63"


        ElseIf txtLivroBibliaNVI.Text = "3 João" Then
            numLivroNVI.Text = "64"


        ElseIf txtLivroBibliaNVI.Text = "Judas" Then
            numLivroNVI.Text = "65"


        ElseIf txtLivroBibliaNVI.Text = "Apocalipse" Then
            numLivroNVI.Text = "66"

        End If
    End Sub

    ''' <summary>
    ''' Chapter edits reload the same way as book changes. A blank or non-numeric chapter is
    ''' swallowed by the Catch, and the grid keeps its previous rows.
    ''' </summary>
    Private Sub capituloNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capituloNVI.TextChanged
        Try
            Me.BIBLIATableAdapter.FillByNVI(Me.NVIDataSet.BIBLIA, CType(numLivroNVI.Text, Short), CType(capituloNVI.Text, Short))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selecting a book in ListBox1 selects the same item in the combo, when the combo holds it.
    ''' That cascades through cmbLivroBibliaNVI_SelectedIndexChanged to the book number and the
    ''' reload. Focus then moves to the chapter box so the chapter can be typed next.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        cmbLivroBibliaNVI.SelectedItem = ListBox1.SelectedItem
        capituloNVI.Select()

    End Sub


    ''' <summary>
    ''' Queues the current reference on the monitor as one row holding the version tag, book name
    ''' and chapter. DGVBiblia needs at least three columns to accept this three-value row.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        With FrmMonitor.DGVBiblia.Rows
            .Add(New String() {"NVI", txtLivroBibliaNVI.Text, capituloNVI.Text})
        End With
    End Sub


    ''' <summary>
    ''' Hands the current book and chapter to BibliaARA1 and closes this form. The target is shown,
    ''' activated and restored from minimized before its controls are set. Its combo selection only
    ''' changes if that form's combo holds the same item. Me.Close comes last, so this form's values
    ''' are read while it is still open.
    ''' </summary>
    Private Sub BIBLIA_ARC_Click(sender As Object, e As EventArgs) Handles BIBLIA_ARC.Click
        BibliaARA1.Show()
        BibliaARA1.Activate()
        BibliaARA1.WindowState = FormWindowState.Normal
        BibliaARA1.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaARA1.capituloNVI.Text = capituloNVI.Text
        Me.Close()

    End Sub

    ''' <summary>
    ''' Performs the same hand-off as BIBLIA_ARC_Click, targeting BibliaNTLH, with this form closed
    ''' last.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        BibliaNTLH.Show()
        BibliaNTLH.Activate()
        BibliaNTLH.WindowState = FormWindowState.Normal
        BibliaNTLH.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaNTLH.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Performs the same hand-off again, targeting BibliaRA: show, activate, restore, copy book and
    ''' chapter, then close this form.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        BibliaRA.Show()
        BibliaRA.Activate()
        BibliaRA.WindowState = FormWindowState.Normal
        BibliaRA.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaRA.capituloNVI.Text = capituloNVI.Text
        Me.Close()

    End Sub


End Class
