''' <summary>
''' A Windows Forms screen for browsing verses and sending one to the FrmMonitor slide. The user
''' picks a book by typing its name, typing a short code, or choosing it from cmbLivroBibliaNVI or
''' ListBox1, and each path ends by writing the book's number into numLivroNVI. Any change to
''' numLivroNVI or capituloNVI reruns Bible3TableAdapter.FillByARA into ARADataSet.Bible3, so those
''' two text boxes are the shared state that links the name lookup to the query. Clicks and keys on
''' the grid and the binding navigator call FrmMonitor.selecbiblia3, and a click on a cell's content
''' builds the slide text directly. Three buttons pass the current book and chapter to another Bible
''' form and then close this one.
''' </summary>
Public Class BibliaRA

    Private Sub BibliaRA_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs)
        Try

            Me.Bible3TableAdapter.FillByARA(Me.ARADataSet.Bible3, CShort(numLivroNVI.Text), CShort(capituloNVI.Text))
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Turns the short codes "sa" and "ge" into full names, then maps a full name to its number
    ''' from 1 to 66. Setting txtLivroBibliaNVI.Text here raises this same event again before the
    ''' outer call goes on. For example, typing "sa" sets the text to "Salmos", and the nested call
    ''' writes "19" to numLivroNVI. The outer call then finds "Salmos" as well and writes "19"
    ''' again, which raises no second TextChanged because the value is the same.
    ''' </summary>
    Private Sub txtLivroBibliaNVI_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtLivroBibliaNVI.TextChanged
        If txtLivroBibliaNVI.Text = "sa" Then

            txtLivroBibliaNVI.Text = "Salmos"
        End If

        If txtLivroBibliaNVI.Text = "ge" Then

            txtLivroBibliaNVI.Text = "Gênesis"
        End If

        If txtLivroBibliaNVI.Text = "sa" Then

            txtLivroBibliaNVI.Text = "Salmos"
        End If
        ' Matches are exact and case-sensitive, accents included. "salmos" or "Salmos " matches
        ' nothing. The numbers here must stay identical to the chain in
        ' cmbLivroBibliaNVI_SelectedIndexChanged.
        If txtLivroBibliaNVI.Text = "Gênesis" Then
            ' Writing numLivroNVI.Text raises numLivroNVI_TextChanged, and that handler runs the
            ' chapter query. The name lookup therefore never calls the adapter itself.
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

        Else
            ' An unrecognised or partly typed name leaves numLivroNVI as it was, so the grid keeps
            ' showing the previous book's chapter.
            Return
        End If
    End Sub

    ''' <summary>
    ''' Reruns the query whenever the book number changes. It uses whatever chapter is already in
    ''' capituloNVI, so a book switch such as 19 to 43 keeps the chapter number.
    ''' </summary>
    Private Sub numLivroNVI_TextChanged(sender As System.Object, e As System.EventArgs) Handles numLivroNVI.TextChanged
        Try

            ' CShort throws for empty, non-numeric or out-of-range text, such as a blank chapter
            ' or "40000". The empty Catch swallows that, so nothing is refilled until both boxes
            ' hold valid numbers.
            Me.Bible3TableAdapter.FillByARA(Me.ARADataSet.Bible3, CShort(numLivroNVI.Text), CShort(capituloNVI.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prepares FrmMonitor and FrmFundo for Bible display and writes the reference and verse onto
    ''' the slide. It reads the verse from VERSETextBox and BIBLETEXTTextBox as they stand when the
    ''' click is handled.
    ''' </summary>
    Private Sub biblia1dataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BIBLIA1DataGridView.CellContentClick
        Try


            ' Both branches set the same video path under the fixed FUNDOS folder from the item
            ' selected in ListVideos. CbExibirEmHinosTema only decides whether FrmFundo.IMG is
            ' shown over it.
            If FrmMonitor.CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            End If
            If FrmMonitor.CheckBox2.Checked = True Then
                ' vb1's alignment uses the WPF System.Windows.VerticalAlignment enum rather than a
                ' Windows Forms type. CheckBox2 chooses between pinning vb1 to the bottom and
                ' stretching it.
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Bottom
            Else
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Stretch
            End If

            ' Checking CheckBiblia while clearing CheckHinos and CheckTema leaves the Bible as the
            ' only content type marked on the monitor form.
            FrmMonitor.CheckBiblia.Checked = True
            FrmMonitor.CheckHinos.Checked = False
            FrmMonitor.CheckTema.Checked = False
            ' With EfeitoTransição checked, the slide starts at opacity 0, with Timer1 started and
            ' ProgressBar1 set to 1. Without it, the opacity is left unchanged.
            If FrmMonitor.EfeitoTransição.Checked = True Then
                FrmMonitor.Slide.Opacity = 0
                FrmMonitor.Timer1.Start()
                FrmMonitor.ProgressBar1.Value = 1
            End If


            ' Builds the text as book, space, chapter, colon, verse, a CRLF line break, then the
            ' verse text. For example, book "Salmos", chapter "23" and verse "1" give "Salmos
            ' 23:1" on the first line and the verse text below it.
            FrmMonitor.Slide.Sombra.Text = txtLivroBibliaNVI.Text & " " & capituloNVI.Text & ":" & VERSETextBox.Text & vbCrLf & BIBLETEXTTextBox.Text
        Catch ex As Exception
            ' Any exception shows only a generic message. Steps that already ran, such as the
            ' background or the checkbox changes, are not undone.
            MsgBox("erro")
        End Try
    End Sub

    ''' <summary>
    ''' Only the Enter key in the position box sends the current row.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyUp
        If e.KeyCode = Keys.Enter Then
            FrmMonitor.selecbiblia3()
        End If
    End Sub

    ''' <summary>
    ''' One handler covers all four navigator move buttons through its Handles list. It acts on
    ''' MouseUp, after the button has moved the position.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem.MouseUp, BindingNavigatorMoveNextItem.MouseUp, BindingNavigatorMoveFirstItem.MouseUp, BindingNavigatorMoveLastItem.MouseUp
        FrmMonitor.selecbiblia3()
    End Sub

    ''' <summary>
    ''' Calls FrmMonitor.selecbiblia3 for the current row, as the navigator and grid handlers do.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        FrmMonitor.selecbiblia3()
    End Sub

    ''' <summary>
    ''' A single mouse click on the grid raises both Click and MouseUp, so this call and the next
    ''' one can both run for the same click.
    ''' </summary>
    Private Sub biblia1dataGridView_Click(sender As System.Object, e As System.EventArgs) Handles BIBLIA1DataGridView.Click
        FrmMonitor.selecbiblia3()
    End Sub

    Private Sub biblia1dataGridView_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BIBLIA1DataGridView.MouseUp
        FrmMonitor.selecbiblia3()
    End Sub

    ''' <summary>
    ''' Unlike the position box, which reacts only to Enter, any key released in the grid calls
    ''' selecbiblia3, arrow keys included.
    ''' </summary>
    Private Sub biblia1dataGridView_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles BIBLIA1DataGridView.KeyUp
        FrmMonitor.selecbiblia3()
    End Sub

    ''' <summary>
    ''' Copying the chosen item into txtLivroBibliaNVI already raises txtLivroBibliaNVI_TextChanged,
    ''' which sets the book number. The chain below then repeats the same mapping on the same text.
    ''' </summary>
    Private Sub cmbLivroBibliaNVI_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbLivroBibliaNVI.SelectedIndexChanged
        txtLivroBibliaNVI.Text = cmbLivroBibliaNVI.SelectedItem
        ' Must keep the same names and numbers as the chain in txtLivroBibliaNVI_TextChanged. If
        ' the two disagreed, the last one to run would decide the book number.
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

        Else
            ' Any item that is not one of the 66 names leaves the book number and the grid
            ' unchanged.
            Return
        End If
    End Sub

    ''' <summary>
    ''' Reruns the query as the chapter is typed. For example, typing "1" then "2" loads chapter 1
    ''' and then chapter 12 of the current book.
    ''' </summary>
    Private Sub capituloNVI_TextChanged(sender As System.Object, e As System.EventArgs) Handles capituloNVI.TextChanged
        Try

            ' The same silent Catch applies here: clearing the box or typing a letter leaves the
            ' previous rows in the grid.
            Me.Bible3TableAdapter.FillByARA(Me.ARADataSet.Bible3, CShort(numLivroNVI.Text), CShort(capituloNVI.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selecting in ListBox1 drives the combo box, so the book lookup runs through
    ''' cmbLivroBibliaNVI_SelectedIndexChanged. Focus then moves to capituloNVI so the chapter can
    ''' be typed next.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        cmbLivroBibliaNVI.SelectedItem = ListBox1.SelectedItem
        capituloNVI.Select()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        With FrmMonitor.DGVBiblia.Rows
            ' Adds one row of three cells to FrmMonitor.DGVBiblia: the fixed label "ARA", the book
            ' name and the chapter. DGVBiblia needs at least three columns to take it.
            .Add(New String() {"ARA", txtLivroBibliaNVI.Text, capituloNVI.Text})
        End With
    End Sub

    ''' <summary>
    ''' Hands the current selection to BibliaARA1. The form is shown, activated and restored from a
    ''' minimized state first. Its combo item and chapter are set before this form closes, because
    ''' those values are read from this form's controls.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        BibliaARA1.Show()
        BibliaARA1.Activate()
        BibliaARA1.WindowState = FormWindowState.Normal
        ' Setting the target's combo SelectedItem and chapter text raises its own change events,
        ' so the target form does its own lookup.
        BibliaARA1.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaARA1.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does the same handover as Button13_Click, but to BibliaNVI.
    ''' </summary>
    Private Sub ButtonNVI_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNVI.Click
        BibliaNVI.Show()
        BibliaNVI.Activate()
        BibliaNVI.WindowState = FormWindowState.Normal
        BibliaNVI.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaNVI.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does the same handover as Button13_Click, but to BibliaNTLH, copying the book item and
    ''' chapter text before this form closes.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        BibliaNTLH.Show()
        BibliaNTLH.Activate()
        BibliaNTLH.WindowState = FormWindowState.Normal
        BibliaNTLH.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaNTLH.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub
End Class
