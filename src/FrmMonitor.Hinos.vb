' Drives the hymn side of a projection monitor: hymn files are read from fixed folders under
' C:\WLShow, their text is split into stanzas at blank lines, and choosing a stanza puts it on the
' Slide window's Sombra element with optional fade-in, font size and alignment. Background and
' theme files from their own folders go to a preview player and to FrmFundo's VIDEO player, and
' checkboxes decide whether FrmFundo's IMG control is shown. In the selection, history and editing
' paths, the search list listbusca takes precedence over the full list ListaMusica whenever it is
' visible. Every hymn load writes to TxtMusica, whose TextChanged handler rebuilds the stanza
' list. A history of chosen hymns can be saved to and reloaded from a text file, and the eight
' theme picture locations are stored in My.Settings on close.
Imports System
Imports System.IO
Imports System.Media

Partial Public Class FrmMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three mode checkboxes are kept mutually exclusive by hand. Clicking Biblia clears the
    ''' other two and forces itself checked, even if the click had just unchecked it.
    ''' </summary>
    Private Sub CheckBiblia_Click(sender As System.Object, e As System.EventArgs) Handles CheckBiblia.Click
        CheckTema.Checked = False
        CheckHinos.Checked = False
        CheckBiblia.Checked = True
    End Sub

    Private Sub listestrofes_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles listestrofes.SelectedIndexChanged
        Try
            ' Picking a stanza switches the mode to hymns, so the same manual exclusivity is
            ' applied here.
            CheckHinos.Checked = True
            CheckTema.Checked = False
            CheckBiblia.Checked = False
            Slide.Sombra.Text = listestrofes.SelectedItem
            ' With the transition effect on, the slide starts fully transparent and Timer1's tick
            ' handler raises the opacity as ProgressBar1 counts up. Resetting the bar to 1 makes
            ' each new stanza restart the fade from its first step.
            If EfeitoTransição.Checked = True Then
                Slide.Opacity = 0
                Timer1.Start()
                Timer2.Stop()
                ProgressBar1.Value = 1
            Else
                ' Without the effect the slide is shown at full opacity at once.
                Slide.Opacity = 1
            End If
        Catch
            MsgBox("Erro ao passar o slide")
        End Try
        ' Both branches load the selected background from FUNDOS into FrmFundo's VIDEO. They
        ' differ only in whether IMG is shown or hidden.
        If CbExibirEmHinosTema.Checked = True Then
            FrmFundo.IMG.Show()
            FrmFundo.VIDEO.Movie = ("C:\WLShow\FUNDOS\" & ListVideos.SelectedItem)
        Else
            FrmFundo.IMG.Hide()
            FrmFundo.VIDEO.Movie = ("C:\WLShow\FUNDOS\" & ListVideos.SelectedItem)
        End If
        ' The first five ComboBox2 entries map to sizes 10 through 30 in steps of 5, so index 2
        ' gives 20. Any other index, including -1 when nothing is selected, keeps the current
        ' size.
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

        ' CheckBox2 anchors vb1 to the bottom of the slide; when unchecked, vb1 stretches over the
        ' available height.
        If CheckBox2.Checked = True Then
            Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Bottom
        Else
            Slide.vb1.VerticalAlignment = System.Windows.VerticalAlignment.Stretch
        End If


    End Sub

    ''' <summary>
    ''' Loads the chosen background into the preview player only, stopped and not looping. The
    ''' projected background changes only on a double-click or on Button7.
    ''' </summary>
    Private Sub ListVideos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListVideos.SelectedIndexChanged
        FlashVisualiza.Movie = ("C:\WLShow\FUNDOS\" & ListVideos.SelectedItem)
        FlashVisualiza.Stop()
        FlashVisualiza.Loop = False
    End Sub

    ''' <summary>
    ''' Sends the chosen background to FrmFundo and unchecks CbExibirEmHinosTema, whose
    ''' CheckedChanged handler also hides IMG. The explicit Hide covers the case where the box was
    ''' already unchecked and no event fires.
    ''' </summary>
    Private Sub ListVideos_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListVideos.DoubleClick
        FrmFundo.VIDEO.Movie = ("C:\WLShow\FUNDOS\" & ListVideos.SelectedItem)
        CbExibirEmHinosTema.Checked = False
        FrmFundo.IMG.Hide()
    End Sub

    ''' <summary>
    ''' Does the same as a double-click on ListVideos.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        FrmFundo.VIDEO.Movie = ("C:\WLShow\FUNDOS\" & ListVideos.SelectedItem)
        CbExibirEmHinosTema.Checked = False
        FrmFundo.IMG.Hide()
    End Sub

    ''' <summary>
    ''' Keeps IMG visibility in step with this checkbox whenever it changes, whether the user or
    ''' code changes it.
    ''' </summary>
    Private Sub CbExibirEmHinosTema_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CbExibirEmHinosTema.CheckedChanged
        If CbExibirEmHinosTema.Checked Then
            FrmFundo.IMG.Show()
        Else

            FrmFundo.IMG.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Reads the file named in TXTHCHinos from the HC folder with the system default encoding and
    ''' puts it in TxtMusica, which rebuilds the stanza list. A missing or unreadable file produces
    ''' the "not found" message instead.
    ''' </summary>
    Public Sub harpaSelec()
        Try
            Dim path As String = "C:\WLShow\HC\" & TXTHCHinos.Text
            Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)
            TxtMusica.Text = readText
            CheckHinos.Checked = True
        Catch
            MsgBox("Hino não localizado")
        End Try
    End Sub


    ''' <summary>
    ''' Enter in the box loads the named file through harpaSelec.
    ''' </summary>
    Private Sub TXTHCHinos_KeyDown(sender As Object, e As KeyEventArgs) Handles TXTHCHinos.KeyDown
        If e.KeyCode = Keys.Enter Then
            harpaSelec()
        End If
    End Sub

    ''' <summary>
    ''' Every double CRLF becomes an asterisk and the text is split on asterisks, so each
    ''' blank-line-separated block is one stanza; a literal "*" in the lyrics also splits. Example:
    ''' "A" CRLF CRLF "B" becomes "A*B" and yields the items "A" and "B". Three line breaks in a row
    ''' leave a CRLF at the start of the next stanza. Writing the text back raises TextChanged
    ''' again, but that pass finds no pairs left and builds the same list. Errors are discarded
    ''' silently.
    ''' </summary>
    Private Sub TxtMusica_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtMusica.TextChanged

        Try
            TxtMusica.Text = TxtMusica.Text.Replace(vbCrLf & vbCrLf, "*")
            listestrofes.Items.Clear()
            Dim estrofe As String
            Dim estrofes As String()
            estrofes = TxtMusica.Text.Split(New Char() {"*"})
            listestrofes.Items.Clear()
            For Each estrofe In estrofes
                listestrofes.Items.Add(estrofe)
            Next
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every Timer1 tick. The opacity changes only when the bar lands on a multiple of 5,
    ''' so from the reset value of 1 the slide reaches 0.2 after four ticks and full opacity after
    ''' twenty-four. Nothing in this handler stops Timer1.
    ''' </summary>
    Private Sub TransicaoFade_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            ProgressBar1.Increment(1)
            If ProgressBar1.Value = 0 Then
                Slide.Opacity = 0
            End If

            If ProgressBar1.Value = 5 Then
                Slide.Opacity = 0.2
            End If

            If ProgressBar1.Value = 10 Then
                Slide.Opacity = 0.4
            End If

            If ProgressBar1.Value = 15 Then
                Slide.Opacity = 0.6
            End If

            If ProgressBar1.Value = 20 Then
                Slide.Opacity = 0.8
            End If

            If ProgressBar1.Value = 25 Then
                Slide.Opacity = 1
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fills listbusca with every ListaMusica entry that contains the search text, ignoring case,
    ''' and makes listbusca visible, which routes later selections to it. InStr returns a 1-based
    ''' position or 0, and any non-zero result counts as a match. An empty search text matches every
    ''' entry, after which the list is hidden again.
    ''' </summary>
    Public Sub procuraHino()
        Try

            Dim s As String
            Dim i, n As Integer
            listbusca.Items.Clear()
            listbusca.Visible = True
            n = ListaMusica.Items.Count - 1
            For i = 0 To n
                s = ListaMusica.Items(i)
                If InStr(s.ToLower, txtProcHino.Text.ToLower) Then
                    listbusca.Items.Add(s)
                End If
            Next i

            If txtProcHino.Text = "" Then
                listbusca.Visible = False

            End If
        Catch
            MsgBox("Erro ao buscar")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds ListaMusica from the file names in HINOS. Only names are stored, so every reader
    ''' prefixes the folder path again. The list is cleared before GetFiles, so a missing folder
    ''' leaves it empty and shows the error message.
    ''' </summary>
    Public Sub AddListaDeMusicas()
        Try

            Dim dirInfo As New System.IO.DirectoryInfo("C:\WLShow\HINOS\")
            ListaMusica.Items.Clear()
            Dim file As System.IO.FileInfo
            For Each file In dirInfo.GetFiles("*.*")
                ListaMusica.Items.Add(file.Name)
            Next
            ListaMusica.Text = "C:\WLShow\HINOS\"
        Catch
            MsgBox("Erro nos hinos")
        End Try
    End Sub

    ''' <summary>
    ''' Appends the hymn just chosen to historicoMusicas, reading whichever list selecionahino used,
    ''' which is why the list handlers call the two in that order. Nothing is added when there is no
    ''' selection, and repeated hymns are added again.
    ''' </summary>
    Public Sub hist()


        If listbusca.Visible = True Then
            If listbusca.SelectedItem IsNot Nothing Then
                historicoMusicas.Items.Add((listbusca.SelectedItem))
            End If

        Else
            If ListaMusica.SelectedItem IsNot Nothing Then
                historicoMusicas.Items.Add((ListaMusica.SelectedItem))
            End If

        End If

    End Sub
    ''' <summary>
    ''' Loads the selected hymn into TxtMusica. Concatenating a Nothing selection adds nothing, so a
    ''' path equal to the bare folder means ListaMusica has no selection, and the user is warned
    ''' instead.
    ''' </summary>
    Public Sub selecionahino()
        Try
            If listbusca.Visible = True Then

                ' With no selection in listbusca, the path is just the folder. The read then fails
                ' and the catch shows the generic message.
                Dim path As String = "C:\WLShow\HINOS\" & listbusca.SelectedItem
                Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)

                TxtMusica.Text = readText

            Else
                Dim path As String = "C:\WLShow\HINOS\" & ListaMusica.SelectedItem
                If path = "C:\WLShow\HINOS\" Then
                    MsgBox("Você deve primeiro selecionar o louvor que deseja exibir", MsgBoxStyle.Exclamation)
                Else

                    Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)

                    TxtMusica.Text = readText
                End If
            End If
        Catch
            MsgBox("Erro ao exibir música")
        End Try
    End Sub
    ''' <summary>
    ''' The double-click and Enter handlers on both lists share one order: load the hymn, then
    ''' record it in the history.
    ''' </summary>
    Private Sub ListaMusica_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListaMusica.DoubleClick
        selecionahino()
        hist()
    End Sub

    Private Sub ListaMusica_KeyDown(sender As Object, e As KeyEventArgs) Handles ListaMusica.KeyDown
        If e.KeyCode = Keys.Enter Then
            selecionahino()
            hist()
        End If
    End Sub

    Private Sub listbusca_DoubleClick(sender As System.Object, e As System.EventArgs) Handles listbusca.DoubleClick
        selecionahino()
        hist()
    End Sub

    Private Sub listbusca_KeyDown(sender As Object, e As KeyEventArgs) Handles listbusca.KeyDown
        If e.KeyCode = Keys.Enter Then
            selecionahino()
            hist()

        End If
    End Sub


    ''' <summary>
    ''' Rebuilds ListTEma from TEMAS and selects the first entry, which raises
    ''' ListTEma_SelectedIndexChanged and previews that file. With an empty folder, setting
    ''' SelectedIndex to 0 throws, which lands in the "no theme" message.
    ''' </summary>
    Public Sub ListaTemas()
        Try

            Dim dirInfo As New System.IO.DirectoryInfo("C:\WLShow\TEMAS\")
            ListTEma.Items.Clear()
            Dim file As System.IO.FileInfo
            For Each file In dirInfo.GetFiles("*.*")
                ListTEma.Items.Add(file.Name)
            Next
            ListTEma.Text = "C:\WLShow\TEMAS\"
            ListTEma.SelectedIndex = 0
        Catch
            MsgBox("Nenhum Tema em Vídeo Encontrado")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only in theme mode. When checked, it hides IMG, shows VIDEO and loads the theme. When
    ''' unchecked, it shows IMG but still loads the theme into VIDEO.
    ''' </summary>
    Private Sub Checkvideotema_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckVideoTema.CheckedChanged
        If CheckVideoTema.Checked Then

            If CheckTema.Checked Then
                FrmFundo.IMG.Hide()
                FrmFundo.VIDEO.Show()
                FrmFundo.VIDEO.Movie = ("C:\WLShow\TEMAS\" & ListTEma.SelectedItem)
            Else

            End If
        Else
            If CheckTema.Checked Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = ("C:\WLShow\TEMAS\" & ListTEma.SelectedItem)
            Else

            End If
        End If

    End Sub

    ''' <summary>
    ''' Previews the theme, stopped. In theme mode it also sends the theme to FrmFundo, with IMG
    ''' hidden or shown according to CheckVideoTema, as Checkvideotema_CheckedChanged does but
    ''' without VIDEO.Show.
    ''' </summary>
    Private Sub ListTEma_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListTEma.SelectedIndexChanged
        FlashVisualiza.Movie = ("C:\WLShow\TEMAS\" & ListTEma.SelectedItem)
        FlashVisualiza.Stop()
        If CheckVideoTema.Checked Then


            If CheckTema.Checked Then
                FrmFundo.IMG.Hide()

                FrmFundo.VIDEO.Movie = ("C:\WLShow\TEMAS\" & ListTEma.SelectedItem)
            Else

            End If

        Else

            If CheckTema.Checked Then
                FrmFundo.IMG.Show()
                FrmFundo.VIDEO.Movie = ("C:\WLShow\TEMAS\" & ListTEma.SelectedItem)
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' The search runs only on Enter, not on each keystroke.
    ''' </summary>
    Private Sub txtProcHino_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProcHino.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                procuraHino()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Works like selecionahino, but with the search list visible it takes the first match rather
    ''' than the selected one. If there are no matches, Items(0) throws and the catch discards the
    ''' error silently.
    ''' </summary>
    Public Sub selecionahino2()
        Try

            If listbusca.Visible = True Then

                Dim path As String = "C:\WLShow\HINOS\" & listbusca.Items(0)
                Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)

                TxtMusica.Text = readText

            Else
                Dim path As String = "C:\WLShow\HINOS\" & ListaMusica.SelectedItem
                If path = "C:\WLShow\HINOS\" Then
                    MsgBox("Você deve primeiro selecionar o louvor que deseja exibir", MsgBoxStyle.Exclamation)
                Else


                    Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)
                    TxtMusica.Text = readText
                End If

            End If
        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Hides the search results so selections fall back to ListaMusica, then reloads the full list.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        listbusca.Hide()
        AddListaDeMusicas()
    End Sub

    ''' <summary>
    ''' Deletion prefers ListaMusica's selection and uses listbusca's only when ListaMusica has
    ''' none, whether or not listbusca is visible. AllDialogs asks the user to confirm, DoNothing
    ''' makes a cancel return without an exception, and the file is deleted permanently rather than
    ''' sent to the recycle bin.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try

            Dim path As String = "C:\WLShow\HINOS\" & ListaMusica.SelectedItem
            Dim path1 As String = "C:\WLShow\HINOS\" & listbusca.SelectedItem
            If path = "C:\WLShow\HINOS\" Then
                If path1 = "C:\WLShow\HINOS\" Then
                    MsgBox("Primeiro selecione o hino a ser excluido", MsgBoxStyle.Critical)
                Else
                    My.Computer.FileSystem.DeleteFile(
                       path1, FileIO.UIOption.AllDialogs,
                       FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)

                End If
            Else

                My.Computer.FileSystem.DeleteFile(
                      path, FileIO.UIOption.AllDialogs,
                      FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
            End If


            ' Rebuilds the list as AddListaDeMusicas does, including after a cancelled deletion.
            ListaMusica.Items.Clear()
            Dim dirInfo As New System.IO.DirectoryInfo("C:\WLShow\HINOS\")
            Dim file As System.IO.FileInfo
            For Each file In dirInfo.GetFiles("*.*")
                ListaMusica.Items.Add(file.Name)
            Next
            ListaMusica.Text = "C:\WLShow\HINOS\"
        Catch ex As Exception
            MsgBox("Erro ao excluir :(")
        End Try
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        selecionahino()

    End Sub


    ''' <summary>
    ''' Copies the image locations of the eight PicTemaCulto boxes into the settings tema1 to tema8.
    ''' Save writes them to the user settings store, and Reload then reads them back.
    ''' </summary>
    Private Sub FrmMonitor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.tema1 = PicTemaCulto1.ImageLocation
        My.Settings.tema2 = PicTemaCulto2.ImageLocation
        My.Settings.tema3 = PicTemaCulto3.ImageLocation
        My.Settings.tema4 = PicTemaCulto4.ImageLocation
        My.Settings.tema5 = PicTemaCulto5.ImageLocation
        My.Settings.tema6 = PicTemaCulto6.ImageLocation
        My.Settings.tema7 = PicTemaCulto7.ImageLocation
        My.Settings.tema8 = PicTemaCulto8.ImageLocation


        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        FrmAdicionarHino.Show()

    End Sub

    ''' <summary>
    ''' Fills frmEditar with the selected hymn's text and file name, using the same list priority
    ''' and empty-selection check as selecionahino.
    ''' </summary>
    Public Sub SELedi()
        Try

            If listbusca.Visible = True Then

                Dim path As String = "C:\WLShow\HINOS\" & listbusca.SelectedItem
                Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)
                frmEditar.TxtMusica1.Text = readText
                frmEditar.Txtnomedamusica.Text = listbusca.SelectedItem
            Else
                Dim path As String = "C:\WLShow\HINOS\" & ListaMusica.SelectedItem
                If path = "C:\WLShow\HINOS\" Then
                    MsgBox("Você deve primeiro selecionar o louvor que deseja editar", MsgBoxStyle.Exclamation)
                Else
                    Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)
                    frmEditar.TxtMusica1.Text = readText
                    frmEditar.Txtnomedamusica.Text = ListaMusica.SelectedItem
                End If
            End If
        Catch
            MsgBox("erro")
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try


            ' The editor is shown before SELedi fills it. If filling fails, SELedi shows a message
            ' and the form stays open with its previous content.
            frmEditar.Show()
            SELedi()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' AlinharE and AlinharC act as a toggle pair: the pressed one turns Silver and the other turns
    ''' DimGray.
    ''' </summary>
    Private Sub AlinharE_Click(sender As System.Object, e As System.EventArgs) Handles AlinharE.Click
        Slide.Sombra.TextAlignment = System.Windows.TextAlignment.Left
        AlinharC.BackColor = Color.DimGray
        AlinharE.BackColor = Color.Silver
    End Sub

    Private Sub AlinharC_Click(sender As System.Object, e As System.EventArgs) Handles AlinharC.Click
        Slide.Sombra.TextAlignment = System.Windows.TextAlignment.Center
        AlinharC.BackColor = Color.Silver
        AlinharE.BackColor = Color.DimGray
    End Sub

    Private Sub TSBVid_Click(sender As System.Object, e As System.EventArgs) Handles TSBVid.Click
        FrmVideo.Show()
    End Sub

    ''' <summary>
    ''' Each color button sets Sombra's foreground to one predefined WPF brush, replacing the
    ''' previous color.
    ''' </summary>
    Private Sub Branco_Click(sender As System.Object, e As System.EventArgs) Handles Branco.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.White
    End Sub
    Private Sub Amarelo_Click(sender As System.Object, e As System.EventArgs) Handles Amarelo.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Yellow
    End Sub

    Private Sub Vermelho_Click(sender As System.Object, e As System.EventArgs) Handles Vermelho.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Red
    End Sub

    Private Sub Laranja_Click(sender As System.Object, e As System.EventArgs) Handles Laranja.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Orange
    End Sub

    Private Sub Verde_Click(sender As System.Object, e As System.EventArgs) Handles Verde.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.PaleGreen
    End Sub

    Private Sub AzulFraco_Click(sender As System.Object, e As System.EventArgs) Handles AzulFraco.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.LightBlue
    End Sub

    Private Sub Azul_Click(sender As System.Object, e As System.EventArgs) Handles Azul.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Blue
    End Sub

    Private Sub Violeta_Click(sender As System.Object, e As System.EventArgs) Handles Violeta.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Violet
    End Sub
    Private Sub preto_Click(sender As System.Object, e As System.EventArgs) Handles preto.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Black
    End Sub
    Private Sub cinza_Click(sender As System.Object, e As System.EventArgs) Handles cinza.Click
        Slide.Sombra.Foreground = System.Windows.Media.Brushes.Gray
    End Sub
    Private Sub AVISOROTATIVO_Click(sender As System.Object, e As System.EventArgs) Handles AVISOROTATIVO.Click
        FrmAvisoss.Show()
    End Sub

    Private Sub ButtonADDVideo_Click(sender As System.Object, e As System.EventArgs) Handles ButtonADDVideo.Click
        ListaFundos()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ListaTemas()
    End Sub

    Private Sub BtnSobre_Click(sender As System.Object, e As System.EventArgs) Handles BtnSobre.Click
        FrmSobre.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a web address with the system's default handler.
    ''' </summary>
    Private Sub BOTAOUPDATE_Click(sender As System.Object, e As System.EventArgs) Handles BOTAOUPDATE.Click
        System.Diagnostics.Process.Start("http://welbedor.example/atualiza3.4")
    End Sub

    Private Sub BtnAjuda_Click(sender As System.Object, e As System.EventArgs) Handles BtnAjuda.Click
        System.Diagnostics.Process.Start("http://welbedor.example/ajudawlshow")
    End Sub

    ''' <summary>
    ''' Removes the selected history entry; any exception is discarded.
    ''' </summary>
    Private Sub removeAgenda(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Try
            historicoMusicas.Items.Remove(historicoMusicas.SelectedItem)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Loads the chosen history entry from HINOS into TxtMusica; failures are ignored silently.
    ''' </summary>
    Private Sub historicoMusicas_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim path As String = "C:\WLShow\HINOS\" & historicoMusicas.SelectedItem
            Dim readText As String = My.Computer.FileSystem.ReadAllText(path, System.Text.Encoding.Default)

            TxtMusica.Text = readText
        Catch

        End Try
    End Sub

    Private Sub btnlimp_Click(sender As System.Object, e As System.EventArgs) Handles btnlimp.Click
        historicoMusicas.Items.Clear()
    End Sub

    ''' <summary>
    ''' Overwrites historico.txt with one history entry per line in UTF-8. WriteLine ends each entry
    ''' with CRLF, which Button11 relies on when reading the file back.
    ''' </summary>
    Private Sub ButtonSalvar_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSalvar.Click
        Dim line As String
        Dim objWriter As New StreamWriter("C:\WLShow\historico.txt", False, System.Text.Encoding.UTF8)
        For Each line In historicoMusicas.Items
            objWriter.WriteLine(line)
        Next
        objWriter.Flush()
        objWriter.Close()
    End Sub

    ''' <summary>
    ''' Removes the LFs and splits at CR, so CRLF-separated entries come back one per item. Example:
    ''' "A" CRLF "B" CRLF becomes "A", "B" and a trailing empty string, and all three are added.
    ''' Entries are appended after the current history rather than replacing it.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Try
            Dim file As String = My.Computer.FileSystem.ReadAllText("C:\WLShow\historico.txt", System.Text.Encoding.Default)
            Dim resul As String
            Dim linhas() As String
            resul = file.Replace(vbLf, String.Empty)

            linhas = resul.Split(vbCr)

            historicoMusicas.Items.AddRange(linhas)
        Catch
            MsgBox("Não foi encontrada nenhum hino na agenda")
        End Try

    End Sub
End Class
