''' <summary>
''' Lets the user pick a Bible book and chapter, loads that chapter's verses into NTLHDataSet.Bible2
''' through Bible2TableAdapter.FillByNTLH, and sends the chosen verse to the slide on FrmMonitor. A
''' book picked in ListBox1 goes to cmbLivroBibliaNVI and then to txtLivroBibliaNVI. From there its
''' name becomes a number in numLivroNVI, and a change to that number or to capituloNVI refills the
''' table. Navigator buttons, grid clicks and key releases call FrmMonitor.selecbiblia2, while a
''' grid cell content click builds the slide text and sets the display options on FrmMonitor and
''' FrmFundo. Three buttons pass the current book and chapter to another Bible form and close this
''' one.
''' </summary>
Public Class BibliaNTLH

    Private Sub BibliaNTLH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Runs the same refill as the numLivroNVI and capituloNVI handlers, using the current
            ' book number and chapter text. Any exception from the fill is dropped without a
            ' message.
            Bible2TableAdapter.FillByNTLH(Me.NTLHDataSet.Bible2, numLivroNVI.Text, capituloNVI.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns the book name shown in the text box into its book number, from Gênesis as 1 to
    ''' Apocalipse as 66. Setting numLivroNVI.Text raises numLivroNVI_TextChanged, which refills the
    ''' verse table, so a valid name reloads the verses.
    ''' </summary>
    Private Sub txtLivroBibliaNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLivroBibliaNVI.TextChanged

        ' The short forms "sa" and "ge" are replaced with full names. Setting Text here raises
        ' this same handler again, and that nested run does the number lookup below for the full
        ' name.
        If txtLivroBibliaNVI.Text = "sa" Then
            txtLivroBibliaNVI.Text = "Salmos"
        End If

        If txtLivroBibliaNVI.Text = "ge" Then
            txtLivroBibliaNVI.Text = "Gênesis"
        End If

        If txtLivroBibliaNVI.Text = "sa" Then
            txtLivroBibliaNVI.Text = "Salmos"
        End If

        ' The match must be exact, accents included. For example, "Êxodo" hits the second branch
        ' and sets numLivroNVI to "2". A partial entry such as "Êxo" matches nothing, so
        ' numLivroNVI keeps its previous number and no refill starts from here.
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
    ''' Refills Bible2 each time the book number changes, together with whatever chapter text is
    ''' already in capituloNVI. When the user switches books, the chapter number from the previous
    ''' book is used until the chapter box is edited. Exceptions from the fill are dropped without a
    ''' message.
    ''' </summary>
    Private Sub numLivroNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLivroNVI.TextChanged
        Try
            Bible2TableAdapter.FillByNTLH(Me.NTLHDataSet.Bible2, numLivroNVI.Text, capituloNVI.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Puts the current verse on screen in this order: the background on FrmFundo, the slide's
    ''' vertical layout, the mode flags, an optional transition, and then the reference and text.
    ''' The text comes from VERSETextBox and BIBLETEXTTextBox, not from the clicked cell, so it
    ''' shows whatever those boxes hold when the click happens.
    ''' </summary>
    Private Sub biblia1dataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BIBLIA1DataGridView.CellContentClick
        Try
            ' Both branches set the same movie, built from a fixed folder path plus the item
            ' selected in FrmMonitor.ListVideos. The checkbox only decides whether FrmFundo.IMG is
            ' shown or hidden. If no video is selected, the path is just the folder.
            If FrmMonitor.CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & FrmMonitor.ListVideos.SelectedItem
            End If
            ' When CheckBox2 is ticked, vb1 is pinned to the bottom of the slide. Otherwise it is
            ' stretched over the slide's height.
            If FrmMonitor.CheckBox2.Checked = True Then
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Bottom
            Else
                FrmMonitor.Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Stretch
            End If
            ' Turns the Bible flag on and the hymn and theme flags off before the text is written.
            FrmMonitor.CheckBiblia.Checked = True
            FrmMonitor.CheckHinos.Checked = False
            FrmMonitor.CheckTema.Checked = False
            ' With the transition option on, the slide's opacity is set to 0 and Timer1 is started
            ' before the new text is written below. Nothing in this handler sets the opacity back.
            If FrmMonitor.EfeitoTransição.Checked = True Then
                FrmMonitor.Slide.Opacity = 0
                FrmMonitor.Timer1.Start()
                FrmMonitor.ProgressBar1.Value = 1
            End If
            ' This builds the on-screen reference as "book chapter:verse" followed by a line break
            ' and the verse text. Example: book "Salmos", chapter "23" and verse "1" give "Salmos
            ' 23:1".
            FrmMonitor.Slide.Sombra.Text = txtLivroBibliaNVI.Text & " " & capituloNVI.Text & ":" & VERSETextBox.Text & vbCrLf & BIBLETEXTTextBox.Text
        Catch ex As Exception
            ' If any step above fails, one generic message is shown. Settings already applied
            ' before the failure stay in effect, and the slide text may keep its old value.
            MsgBox("erro")
        End Try
    End Sub

    ''' <summary>
    ''' This handler is bound to KeyUp, so it runs after the Enter key press has been handled.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyUp
        ' Only Enter calls selecbiblia2. Releasing any other key in the position box does nothing
        ' here.
        If e.KeyCode = Keys.Enter Then
            FrmMonitor.selecbiblia2()
        End If
    End Sub

    ''' <summary>
    ''' One handler covers the first, last, next and previous navigator buttons, so releasing the
    ''' mouse on any of them calls selecbiblia2.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem.MouseUp, BindingNavigatorMoveLastItem.MouseUp, BindingNavigatorMoveNextItem.MouseUp, BindingNavigatorMovePreviousItem.MouseUp
        FrmMonitor.selecbiblia2()
    End Sub

    ''' <summary>
    ''' Calls selecbiblia2 on demand, without any change of position.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        FrmMonitor.selecbiblia2()
    End Sub

    ''' <summary>
    ''' Click, MouseUp and KeyUp on the grid each call selecbiblia2. A single mouse click raises
    ''' both Click and MouseUp, so it makes the call twice.
    ''' </summary>
    Private Sub biblia1dataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BIBLIA1DataGridView.Click
        FrmMonitor.selecbiblia2()
    End Sub

    Private Sub biblia1dataGridView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BIBLIA1DataGridView.MouseUp
        FrmMonitor.selecbiblia2()
    End Sub

    ''' <summary>
    ''' Any key release calls selecbiblia2, including arrow keys that move the current row.
    ''' </summary>
    Private Sub biblia1dataGridView_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BIBLIA1DataGridView.KeyUp
        FrmMonitor.selecbiblia2()
    End Sub
    ''' <summary>
    ''' Copies the selected book name into txtLivroBibliaNVI, then runs its own name-to-number
    ''' table. Setting the text raises txtLivroBibliaNVI_TextChanged first, which sets numLivroNVI
    ''' from its own table. The chain below then writes numLivroNVI again, so if the two tables ever
    ''' differ, this one wins. With no selection, the text becomes empty and no branch matches.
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
    ''' Refills on every change to the chapter text. Typing "12" therefore loads chapter 1 and then
    ''' chapter 12. Any exception from the fill is dropped without a message.
    ''' </summary>
    Private Sub capituloNVI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles capituloNVI.TextChanged
        Try
            Bible2TableAdapter.FillByNTLH(Me.NTLHDataSet.Bible2, numLivroNVI.Text, capituloNVI.Text)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Selecting a book in ListBox1 sets the combo, and the combo's handler sets the name and
    ''' number, which leads to a refill. Focus then moves to the chapter box so the user can type
    ''' the chapter next.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        cmbLivroBibliaNVI.SelectedItem = ListBox1.SelectedItem
        capituloNVI.Select()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Adds a row with the tag "NTLH", the book name and the chapter text to
        ' FrmMonitor.DGVBiblia. The values go into the grid's columns in that order, so the grid
        ' needs at least three columns.
        FrmMonitor.DGVBiblia.Rows.Add(New String() {"NTLH", txtLivroBibliaNVI.Text, capituloNVI.Text})
    End Sub

    ''' <summary>
    ''' Show and Activate bring BibliaARA1 forward, and setting WindowState restores it if it was
    ''' minimized. The book selection is copied before the chapter text. Me.Close runs last, so both
    ''' values are read while this form is still open.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        BibliaARA1.Show()
        BibliaARA1.Activate()
        BibliaARA1.WindowState = FormWindowState.Normal
        BibliaARA1.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaARA1.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hands the current book and chapter to BibliaNVI in the same order as the BibliaARA1
    ''' hand-off, then closes this form.
    ''' </summary>
    Private Sub ButtonNVI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNVI.Click
        BibliaNVI.Show()
        BibliaNVI.Activate()
        BibliaNVI.WindowState = FormWindowState.Normal
        BibliaNVI.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaNVI.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hands the current book and chapter to BibliaRA in the same order, then closes this form.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        BibliaRA.Show()
        BibliaRA.Activate()
        BibliaRA.WindowState = FormWindowState.Normal
        BibliaRA.cmbLivroBibliaNVI.SelectedItem = cmbLivroBibliaNVI.SelectedItem
        BibliaRA.capituloNVI.Text = capituloNVI.Text
        Me.Close()
    End Sub

End Class
