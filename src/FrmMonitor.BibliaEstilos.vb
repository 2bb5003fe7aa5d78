' Drives the projection window Slide from the operator's monitor form. Song text is loaded from
' files into TxtMusica. Four Bible-version windows each feed a selecbiblia routine that copies the
' current reference and verse into Slide.Sombra, after applying the background movie, the font
' size and the content-type checkboxes. When EfeitoTransição is checked, showing text zeroes
' Slide's opacity, starts Timer1 and stops Timer2, while hiding resets ProgressBar1 to 0 and
' starts Timer2, whose fade_out handler steps opacity down, so ProgressBar1 is the counter these
' paths share. The remaining handlers set outline colors, style presets and background opacity, or
' open windows and web pages.
Imports System.Data.OleDb
Imports System.Windows.Media.Animation
Imports System.Threading
Imports AxShockwaveFlashObjects

Partial Public Class FrmMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the selected song file into TxtMusica, taking the name from the history list while
    ''' that list is visible and from ListaMusica otherwise. Any failure to read either file lands
    ''' in the Catch, which shows one generic message.
    ''' </summary>
    Private Sub historicoMusicas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles historicoMusicas.SelectedIndexChanged

        Try
            ' Visibility of the history list, not which list raised the event, decides the source
            ' of the file name.
            If historicoMusicas.Visible = True Then

                Dim HistoricoHino As String = ("C:\WLShow\HINOS\") & historicoMusicas.SelectedItem
                ' Encoding.Default is the machine's default code page, so files saved that way
                ' keep their accented characters.
                TxtMusica.Text = My.Computer.FileSystem.ReadAllText(HistoricoHino, System.Text.Encoding.Default)

            Else
                Dim path = "C:\WLShow\HINOS\" & ListaMusica.SelectedItem

                ' Concatenating a Nothing SelectedItem adds an empty string, so the path equals
                ' the bare folder exactly when no song is selected.
                If path = "C:\WLShow\HINOS\" Then
                    MsgBox("Você deve primeiro selecionar o louvor que deseja exibir", MsgBoxStyle.Exclamation)

                Else

                    TxtMusica.Text = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)

                End If

            End If

        Catch
            MsgBox("Erro ao exibir música")

        End Try
    End Sub





    ''' <summary>
    ''' Process.Start with an address hands it to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub TsbCurtir_Click(sender As Object, e As System.EventArgs) Handles TsbCurtir.Click
        Process.Start("http://facebook.com/ExamplePage")
    End Sub

    Private Sub TdbYouTube_Click(sender As Object, e As System.EventArgs) Handles TdbYouTube.Click
        Process.Start("http://youtube.com/ExampleChannel?sub_confirmation=1")
    End Sub

    Private Sub BTNDOAR_Click(sender As Object, e As System.EventArgs) Handles BTNDOAR.Click
        Process.Start("https://pag.ae/EXAMPLE")
    End Sub


    ''' <summary>
    ''' Toggles the VerticalAlignment of Slide.vb1 between Bottom and Stretch.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Bottom


        Else

            Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Stretch

        End If
    End Sub


    ''' <summary>
    ''' Maps the list index to a font size of 10 plus 5 per step. For example, index 3 gives 25. Any
    ''' other index, including -1 for no selection, leaves the size as it was.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            Slide.Sombra.FontSize = 10
        ElseIf ComboBox2.SelectedIndex = 1 Then
            Slide.Sombra.FontSize = 15
        ElseIf ComboBox2.SelectedIndex = 2 Then
            Slide.Sombra.FontSize = 20
        ElseIf ComboBox2.SelectedIndex = 3 Then
            Slide.Sombra.FontSize = 25
        ElseIf ComboBox2.SelectedIndex = 4 Then
            Slide.Sombra.FontSize = 30
        End If
    End Sub

    ''' <summary>
    ''' Starts playback of the background movie on FrmFundo.
    ''' </summary>
    Private Sub reproduz_Fundo(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        FrmFundo.VIDEO.Play()
    End Sub




    Private Sub LBLHINOSROTULOS_Click(sender As System.Object, e As System.EventArgs) Handles LBLHINOSROTULOS.Click

    End Sub

    Private Sub FileListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Puts the verse shown in BibliaNVI on Slide. The steps run in order: background movie, font
    ''' size, content-type flags, transition start, then the text. The empty Catch swallows every
    ''' error, so a failure partway through keeps the steps already done and leaves the old text on
    ''' screen.
    ''' </summary>
    Sub selecbiblia()
        Try

            ' Both branches set the same movie path and differ only in showing or hiding
            ' FrmFundo.IMG. With nothing selected in ListVideos, the path is just the folder.
            If CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem

            End If

            ' Repeats the ComboBox2 size mapping so that the current choice is reapplied each time
            ' a verse is projected.
            If ComboBox2.SelectedIndex = 0 Then
                Slide.Sombra.FontSize = 10
            ElseIf ComboBox2.SelectedIndex = 1 Then
                Slide.Sombra.FontSize = 15
            ElseIf ComboBox2.SelectedIndex = 2 Then
                Slide.Sombra.FontSize = 20
            ElseIf ComboBox2.SelectedIndex = 3 Then
                Slide.Sombra.FontSize = 25
            ElseIf ComboBox2.SelectedIndex = 4 Then
                Slide.Sombra.FontSize = 30
            End If




            ' Marks the Bible as the content on screen and clears the song and theme flags.
            CheckBiblia.Checked = True
            CheckHinos.Checked = False
            CheckTema.Checked = False

            ' With the transition on, Slide starts invisible and Timer1 runs. Timer2 is stopped so
            ' that an unfinished fade_out cannot keep lowering the opacity, and the shared counter
            ' restarts at 1. Without the transition, Slide shows at full opacity at once.
            If EfeitoTransição.Checked = True Then
                Slide.Opacity = 0
                Timer1.Start()
                Timer2.Stop()
                ProgressBar1.Value = 1
            Else
                Slide.Opacity = 1
            End If
            ' Builds "book chapter:verse", a line break, then the verse text. For example, João, 3
            ' and 16 give "João 3:16" followed by the verse on the next line.
            Slide.Sombra.Text = BibliaNVI.txtLivroBibliaNVI.Text & " " & BibliaNVI.capituloNVI.Text & ":" & BibliaNVI.VersiculoNVI.Text & vbNewLine & BibliaNVI.NVITextBox.Text
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same sequence as selecbiblia, but the reference and text come from BibliaARA1's CAPTextBox,
    ''' VERTextBox and TEXTOTextBox.
    ''' </summary>
    Sub selecbiblia1()
        Try

            If CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem

            End If

            If ComboBox2.SelectedIndex = 0 Then
                Slide.Sombra.FontSize = 10
            ElseIf ComboBox2.SelectedIndex = 1 Then
                Slide.Sombra.FontSize = 15
            ElseIf ComboBox2.SelectedIndex = 2 Then
                Slide.Sombra.FontSize = 20
            ElseIf ComboBox2.SelectedIndex = 3 Then
                Slide.Sombra.FontSize = 25
            ElseIf ComboBox2.SelectedIndex = 4 Then
                Slide.Sombra.FontSize = 30
            End If


            CheckBiblia.Checked = True
            CheckHinos.Checked = False
            CheckTema.Checked = False

            If EfeitoTransição.Checked = True Then
                Slide.Opacity = 0
                Timer1.Start()
                Timer2.Stop()
                ProgressBar1.Value = 1
            Else
                Slide.Opacity = 1
            End If

            ' Book comes from txtLivroBibliaNVI on BibliaARA1 as well, so every version window
            ' keeps a control under that name.
            Slide.Sombra.Text = BibliaARA1.txtLivroBibliaNVI.Text & " " & BibliaARA1.CAPTextBox.Text & ":" & BibliaARA1.VERTextBox.Text & vbNewLine & BibliaARA1.TEXTOTextBox.Text

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs)
        BibliaNVI.Show()
    End Sub

    Private Sub ButtonNVI_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNVI.Click
        BibliaNVI.Show()
    End Sub

    Private Sub ButtonARC_Click(sender As System.Object, e As System.EventArgs) Handles ButtonARC.Click
        BibliaARA1.Show()
    End Sub


    Private Sub Button9_Click_2(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        BibliaNTLH.Show()

    End Sub


    ''' <summary>
    ''' Same sequence as selecbiblia, reading chapter, verse and text from BibliaNTLH's
    ''' CHAPTERTextBox, VERSETextBox and BIBLETEXTTextBox.
    ''' </summary>
    Sub selecbiblia2()
        Try

            If CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem

            End If

            If ComboBox2.SelectedIndex = 0 Then
                Slide.Sombra.FontSize = 10
            ElseIf ComboBox2.SelectedIndex = 1 Then
                Slide.Sombra.FontSize = 15
            ElseIf ComboBox2.SelectedIndex = 2 Then
                Slide.Sombra.FontSize = 20
            ElseIf ComboBox2.SelectedIndex = 3 Then
                Slide.Sombra.FontSize = 25
            ElseIf ComboBox2.SelectedIndex = 4 Then
                Slide.Sombra.FontSize = 30
            End If

            CheckBiblia.Checked = True
            CheckHinos.Checked = False
            CheckTema.Checked = False

            If EfeitoTransição.Checked = True Then
                Slide.Opacity = 0
                Timer1.Start()
                Timer2.Stop()
                ProgressBar1.Value = 1
            Else
                Slide.Opacity = 1
            End If

            Slide.Sombra.Text = BibliaNTLH.txtLivroBibliaNVI.Text & " " & BibliaNTLH.CHAPTERTextBox.Text & ":" & BibliaNTLH.VERSETextBox.Text & vbNewLine & BibliaNTLH.BIBLETEXTTextBox.Text

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Same sequence as selecbiblia2, with the same control names read from BibliaRA instead.
    ''' </summary>
    Sub selecbiblia3()
        Try

            If CbExibirEmHinosTema.Checked = True Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
            Else
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
            End If

            If ComboBox2.SelectedIndex = 0 Then
                Slide.Sombra.FontSize = 10
            ElseIf ComboBox2.SelectedIndex = 1 Then
                Slide.Sombra.FontSize = 15
            ElseIf ComboBox2.SelectedIndex = 2 Then
                Slide.Sombra.FontSize = 20
            ElseIf ComboBox2.SelectedIndex = 3 Then
                Slide.Sombra.FontSize = 25
            ElseIf ComboBox2.SelectedIndex = 4 Then
                Slide.Sombra.FontSize = 30
            End If


            CheckBiblia.Checked = True
            CheckHinos.Checked = False
            CheckTema.Checked = False

            If EfeitoTransição.Checked = True Then
                Slide.Opacity = 0
                Timer1.Start()
                Timer2.Stop()
                ProgressBar1.Value = 1
            Else
                Slide.Opacity = 1

            End If
            ' Unlike the other three routines, the Else branch here holds only the opacity line,
            ' so the order of the steps stays the same.
            Slide.Sombra.Text = BibliaRA.txtLivroBibliaNVI.Text & " " & BibliaRA.CHAPTERTextBox.Text & ":" & BibliaRA.VERSETextBox.Text & vbNewLine & BibliaRA.BIBLETEXTTextBox.Text

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        BibliaRA.Show()
    End Sub

    ''' <summary>
    ''' Validate commits the value still being edited in the focused control, EndEdit pushes the
    ''' binding source's pending row into HISTORICOBIBLIADataSet, and UpdateAll writes every change
    ''' in that dataset back through its table adapters. Skipping either of the first two steps
    ''' would leave the last edit unsaved.
    ''' </summary>
    Private Sub HistoricoBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.HistoricoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.HISTORICOBIBLIADataSet)

    End Sub

    ''' <summary>
    ''' Copies version code, book and chapter from columns 0, 1 and 2 of the current row. Unlike the
    ''' MouseClick handler, it has no Try, so a cell value that cannot become text raises an error
    ''' here.
    ''' </summary>
    Private Sub DGVBiblia_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVBiblia.CellContentClick

        Me.TextBox1.Text = Me.DGVBiblia.CurrentRow.Cells(0).Value
        Me.TextBoxLivroBiblia.Text = Me.DGVBiblia.CurrentRow.Cells(1).Value
        Me.TextBoxoCapitulo.Text = Me.DGVBiblia.CurrentRow.Cells(2).Value
    End Sub

    ''' <summary>
    ''' Reopens the history entry under the mouse in its Bible window. The window is shown, brought
    ''' to the front and restored from minimized, then its book and chapter are set. A version code
    ''' outside the four listed does nothing, and any conversion or window error ends in one
    ''' message.
    ''' </summary>
    Private Sub DGVBiblia_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGVBiblia.MouseClick
        Try


            Me.TextBox1.Text = Me.DGVBiblia.CurrentRow.Cells(0).Value
            Me.TextBoxLivroBiblia.Text = Me.DGVBiblia.CurrentRow.Cells(1).Value
            Me.TextBoxoCapitulo.Text = Me.DGVBiblia.CurrentRow.Cells(2).Value

            ' The codes do not match the form names one to one: "ARA" opens BibliaRA and "ARC"
            ' opens BibliaARA1.
            If TextBox1.Text = "NTLH" Then
                BibliaNTLH.Show()
                BibliaNTLH.Activate()
                BibliaNTLH.WindowState = FormWindowState.Normal
                ' The book is chosen by matching the stored text against the combo's items, then
                ' the chapter number is written as text.
                BibliaNTLH.cmbLivroBibliaNVI.SelectedItem = TextBoxLivroBiblia.Text
                BibliaNTLH.capituloNVI.Text = TextBoxoCapitulo.Text


            ElseIf TextBox1.Text = "ARA" Then
                BibliaRA.Show()
                BibliaRA.Activate()
                BibliaRA.WindowState = FormWindowState.Normal
                BibliaRA.cmbLivroBibliaNVI.SelectedItem = TextBoxLivroBiblia.Text
                BibliaRA.capituloNVI.Text = TextBoxoCapitulo.Text


            ElseIf TextBox1.Text = "ARC" Then
                BibliaARA1.Show()
                BibliaARA1.Activate()
                BibliaARA1.WindowState = FormWindowState.Normal
                BibliaARA1.cmbLivroBibliaNVI.SelectedItem = TextBoxLivroBiblia.Text
                BibliaARA1.capituloNVI.Text = TextBoxoCapitulo.Text


            ElseIf TextBox1.Text = "NVI" Then
                BibliaNVI.Show()
                BibliaNVI.Activate()
                BibliaNVI.WindowState = FormWindowState.Normal
                BibliaNVI.cmbLivroBibliaNVI.SelectedItem = TextBoxLivroBiblia.Text
                BibliaNVI.capituloNVI.Text = TextBoxoCapitulo.Text

            End If
        Catch ex As Exception
            MsgBox("Ocorreu um Erro. :(")
        End Try

    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        ' Opens a web page in the default browser, like the toolbar buttons above.
        Process.Start("http://site.example/addvideowlshow")
    End Sub



    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        ' Starts playback on the FlashVisualiza preview control.
        FlashVisualiza.Play()
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Process.Start("http://site.example/wlshow3.4banner")
    End Sub

    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        ' Divides the track bar value by 100 to get a form opacity. For example, a value of 40
        ' makes FrmFundo 0.4 opaque.
        FrmFundo.Opacity = TrackBar1.Value / 100
    End Sub

    ''' <summary>
    ''' Hides the projected text. With the transition on, the counter is reset to 0 and Timer1 is
    ''' stopped so a fade-in cannot run alongside it, then Timer2 drives fade_out. Otherwise Slide
    ''' becomes invisible at once.
    ''' </summary>
    Private Sub ocultarotexto(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        If EfeitoTransição.Checked = True Then
            ProgressBar1.Value = 0
            Timer1.Stop()
            Timer2.Start()
        Else
            Slide.Opacity = 0
        End If

    End Sub

    ''' <summary>
    ''' Each Timer2 tick advances ProgressBar1 by one and steps the opacity down: full at 6, 0.9 at
    ''' 9, 0.7 at 12, 0.5 at 18, 0.3 at 21, 0.2 at 23 and 0 at 25. Values in between keep the last opacity
    ''' set.
    ''' </summary>
    Private Sub fade_out(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try

            ' The bar value is the fade's only counter. Starting from the 0 set by ocultarotexto,
            ' the first tick gives 1 and the 25th gives 25, which hides Slide. Increment stops at
            ' the bar's Maximum, so later ticks change nothing.
            ProgressBar1.Increment(1)

            ' Setting full opacity at step 6 means a fade that starts while Slide is partly
            ' transparent first snaps it back to fully visible.
            If ProgressBar1.Value = 6 Then
                Slide.Opacity = 1
            End If

            If ProgressBar1.Value = 9 Then
                Slide.Opacity = 0.9
            End If

            If ProgressBar1.Value = 12 Then
                Slide.Opacity = 0.7
            End If

            If ProgressBar1.Value = 18 Then
                Slide.Opacity = 0.5
            End If
            If ProgressBar1.Value = 21 Then
                Slide.Opacity = 0.3
            End If
            If ProgressBar1.Value = 23 Then
                Slide.Opacity = 0.2
            End If
            If ProgressBar1.Value = 25 Then
                Slide.Opacity = 0
            End If

        Catch

        End Try

    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click


    End Sub

    ''' <summary>
    ''' Fades TesteTexto in on the UI thread, so the form is blocked while the loop runs. Refresh
    ''' forces a repaint each step because no messages are processed during Sleep. Adding 0.1 in
    ''' floating point gives about 1.0999999999999999 after eleven steps, which is not greater than
    ''' 1.1. As a result the loop runs twelve passes, about 1.2 s, and the last opacity set is about
    ''' 1.1.
    ''' </summary>
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Dim i As Double = 0
        Do
            TesteTexto.Opacity = i
            TesteTexto.Refresh()
            Thread.Sleep(100)
            i = i + 0.1
        Loop Until i > 1.1 ' Create a loop that continues until the condition is met.

    End Sub


    ''' <summary>
    ''' Each color swatch sets only the four outline colors. Text color, font and outline opacity
    ''' stay as they are, so after GLabel7 or GLabel8 has set the outline opacity to 0, picking a
    ''' swatch changes a color that stays invisible until a preset restores the opacity.
    ''' </summary>
    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click


        Slide.contorno1.Color = System.Windows.Media.Colors.White
        Slide.contorno2.Color = System.Windows.Media.Colors.White
        Slide.contorno3.Color = System.Windows.Media.Colors.White
        Slide.contorno4.Color = System.Windows.Media.Colors.White
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Yellow
        Slide.contorno2.Color = System.Windows.Media.Colors.Yellow
        Slide.contorno3.Color = System.Windows.Media.Colors.Yellow
        Slide.contorno4.Color = System.Windows.Media.Colors.Yellow
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Red
        Slide.contorno2.Color = System.Windows.Media.Colors.Red
        Slide.contorno3.Color = System.Windows.Media.Colors.Red
        Slide.contorno4.Color = System.Windows.Media.Colors.Red
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Orange
        Slide.contorno2.Color = System.Windows.Media.Colors.Orange
        Slide.contorno3.Color = System.Windows.Media.Colors.Orange
        Slide.contorno4.Color = System.Windows.Media.Colors.Orange
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.PaleGreen
        Slide.contorno2.Color = System.Windows.Media.Colors.PaleGreen
        Slide.contorno3.Color = System.Windows.Media.Colors.PaleGreen
        Slide.contorno4.Color = System.Windows.Media.Colors.PaleGreen
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.LightBlue
        Slide.contorno2.Color = System.Windows.Media.Colors.LightBlue
        Slide.contorno3.Color = System.Windows.Media.Colors.LightBlue
        Slide.contorno4.Color = System.Windows.Media.Colors.LightBlue
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Blue
        Slide.contorno2.Color = System.Windows.Media.Colors.Blue
        Slide.contorno3.Color = System.Windows.Media.Colors.Blue
        Slide.contorno4.Color = System.Windows.Media.Colors.Blue
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Violet
        Slide.contorno2.Color = System.Windows.Media.Colors.Violet
        Slide.contorno3.Color = System.Windows.Media.Colors.Violet
        Slide.contorno4.Color = System.Windows.Media.Colors.Violet
    End Sub

    ''' <summary>
    ''' Black is also the outline color set by presets GLabel1, GLabel6 and GLabel8.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Black
        Slide.contorno2.Color = System.Windows.Media.Colors.Black
        Slide.contorno3.Color = System.Windows.Media.Colors.Black
        Slide.contorno4.Color = System.Windows.Media.Colors.Black
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Slide.contorno1.Color = System.Windows.Media.Colors.Gray
        Slide.contorno2.Color = System.Windows.Media.Colors.Gray
        Slide.contorno3.Color = System.Windows.Media.Colors.Gray
        Slide.contorno4.Color = System.Windows.Media.Colors.Gray
    End Sub

    ''' <summary>
    ''' Every preset sets text color, all four outline colors, outline opacity, font family and
    ''' style together, so one preset fully replaces the look left by any other preset or swatch.
    ''' </summary>
    Private Sub GLabel2_Click(sender As Object, e As EventArgs) Handles GLabel2.Click

        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Black

        Slide.contorno1.Color = System.Windows.Media.Colors.White
        Slide.contorno2.Color = System.Windows.Media.Colors.White
        Slide.contorno3.Color = System.Windows.Media.Colors.White
        Slide.contorno4.Color = System.Windows.Media.Colors.White

        Slide.contorno1.Opacity = 1
        Slide.contorno2.Opacity = 1
        Slide.contorno3.Opacity = 1
        Slide.contorno4.Opacity = 1

        ' The font is looked up by name, and WPF substitutes a fallback face when that font is not
        ' installed.
        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Arial Black")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal
    End Sub

    Private Sub GLabel1_Click(sender As Object, e As EventArgs) Handles GLabel1.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.White
        Slide.contorno1.Color = System.Windows.Media.Colors.Black
        Slide.contorno2.Color = System.Windows.Media.Colors.Black
        Slide.contorno3.Color = System.Windows.Media.Colors.Black
        Slide.contorno4.Color = System.Windows.Media.Colors.Black

        Slide.contorno1.Opacity = 1
        Slide.contorno2.Opacity = 1
        Slide.contorno3.Opacity = 1
        Slide.contorno4.Opacity = 1

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Arial Black")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal

    End Sub

    ''' <summary>
    ''' Two-tone outline: contorno1 is black while the other three are chocolate, under white italic
    ''' Times New Roman text.
    ''' </summary>
    Private Sub GLabel3_Click(sender As Object, e As EventArgs) Handles GLabel3.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.White
        Slide.contorno1.Color = System.Windows.Media.Colors.Black
        Slide.contorno2.Color = System.Windows.Media.Colors.Chocolate
        Slide.contorno3.Color = System.Windows.Media.Colors.Chocolate
        Slide.contorno4.Color = System.Windows.Media.Colors.Chocolate

        Slide.contorno1.Opacity = 1
        Slide.contorno2.Opacity = 1
        Slide.contorno3.Opacity = 1
        Slide.contorno4.Opacity = 1

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Times New Roman")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Italic
    End Sub

    ''' <summary>
    ''' Same two-tone scheme as GLabel3, with midnight blue in place of chocolate and upright Comic
    ''' Sans MS.
    ''' </summary>
    Private Sub GLabel4_Click(sender As Object, e As EventArgs) Handles GLabel4.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.White
        Slide.contorno1.Color = System.Windows.Media.Colors.Black
        Slide.contorno2.Color = System.Windows.Media.Colors.MidnightBlue
        Slide.contorno3.Color = System.Windows.Media.Colors.MidnightBlue
        Slide.contorno4.Color = System.Windows.Media.Colors.MidnightBlue

        Slide.contorno1.Opacity = 1
        Slide.contorno2.Opacity = 1
        Slide.contorno3.Opacity = 1
        Slide.contorno4.Opacity = 1

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Comic Sans MS")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal
    End Sub

    ''' <summary>
    ''' Mirror of GLabel4 with black text on a white outline, in Comic Sans MS.
    ''' </summary>
    Private Sub GLabel5_Click(sender As Object, e As EventArgs) Handles GLabel5.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Black
        Slide.contorno1.Color = System.Windows.Media.Colors.White
        Slide.contorno2.Color = System.Windows.Media.Colors.White
        Slide.contorno3.Color = System.Windows.Media.Colors.White
        Slide.contorno4.Color = System.Windows.Media.Colors.White

        Slide.contorno1.Opacity = 1
        Slide.contorno2.Opacity = 1
        Slide.contorno3.Opacity = 1
        Slide.contorno4.Opacity = 1

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Comic Sans MS")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal
    End Sub

    Private Sub GLabel6_Click(sender As Object, e As EventArgs) Handles GLabel6.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.White
        Slide.contorno1.Color = System.Windows.Media.Colors.Black
        Slide.contorno2.Color = System.Windows.Media.Colors.Black
        Slide.contorno3.Color = System.Windows.Media.Colors.Black
        Slide.contorno4.Color = System.Windows.Media.Colors.Black

        Slide.contorno1.Opacity = 1
        Slide.contorno2.Opacity = 1
        Slide.contorno3.Opacity = 1
        Slide.contorno4.Opacity = 1

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Arial Rounded MT Bold")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal
    End Sub


    Private Sub GLabel7_Click(sender As Object, e As EventArgs) Handles GLabel7.Click


        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Black

        Slide.contorno1.Color = System.Windows.Media.Colors.White
        Slide.contorno2.Color = System.Windows.Media.Colors.White
        Slide.contorno3.Color = System.Windows.Media.Colors.White
        Slide.contorno4.Color = System.Windows.Media.Colors.White

        ' An opacity of 0 hides the outline entirely, leaving black Arial Black text with no
        ' border. The white colors set above only show once a preset sets the opacity back to 1.
        Slide.contorno1.Opacity = 0
        Slide.contorno2.Opacity = 0
        Slide.contorno3.Opacity = 0
        Slide.contorno4.Opacity = 0

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Arial Black")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal

    End Sub

    ''' <summary>
    ''' White text with no outline in Arial Black: the combination the seven presets above lack.
    ''' </summary>
    Private Sub GLabel8_Click(sender As Object, e As EventArgs) Handles GLabel8.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.White

        Slide.contorno1.Color = System.Windows.Media.Colors.Black
        Slide.contorno2.Color = System.Windows.Media.Colors.Black
        Slide.contorno3.Color = System.Windows.Media.Colors.Black
        Slide.contorno4.Color = System.Windows.Media.Colors.Black

        Slide.contorno1.Opacity = 0
        Slide.contorno2.Opacity = 0
        Slide.contorno3.Opacity = 0
        Slide.contorno4.Opacity = 0

        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily("Arial Black")
        Slide.Sombra.FontStyle = System.Windows.FontStyles.Normal
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Opens the REPOSITORIOBIBLIS window.
        REPOSITORIOBIBLIS.Show()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Shows TesteTexto, the form whose opacity Button17 fades in.
        TesteTexto.Show()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        TesteTexto.Hide()
    End Sub

End Class
