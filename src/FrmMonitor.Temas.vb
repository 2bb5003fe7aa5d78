' Runs the operator window of a projection setup: FrmFundo shows the background image or video and
' the WPF window Slide shows the text through Sombra. Load fills the history table and places both
' windows on the second screen when there is one, falling back to one screen when there is not. It
' then fills the background video list, the font list and the eight theme pictures. TrocaTemaN
' puts a chosen file into picture N, and clicking picture N makes it the projected background
' through SelecionaTemaN. CheckTema and CheckHinos switch between theme mode and hymn mode using
' the ListVideos, ListTEma and listestrofes selections.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.IO.File
Imports System.Media
Imports System.Security.Permissions

Partial Public Class FrmMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills ListVideos with bare file names, not full paths, so every consumer such as
    ''' CheckHinos_Click must put the FUNDOS folder in front of the selected name.
    ''' </summary>
    Sub ListaFundos()
        Dim Videos As New System.IO.DirectoryInfo("C:\WLShow\FUNDOS\")
        Try
            'As linhas abaixo apenas deletam e adicionam novamente os arquivos guardados na pasta.
            ListVideos.Items.Clear()
            ' The "*.*" pattern lists every file in the folder, whatever its type. A missing
            ' folder makes GetFiles throw, and the Catch reports it.
            For Each VIDEOS_INTEIROS As System.IO.FileInfo In Videos.GetFiles("*.*")
                ListVideos.Items.Add(VIDEOS_INTEIROS.Name)
            Next

            'todos esses comandos foram adcionados para que o video que ja apareca preselecionado
            ListVideos.Text = "C:\WLShow\FUNDOS\"
            ' Preselects the first file so CheckHinos_Click always has a SelectedItem. On an empty
            ' folder this throws ArgumentOutOfRangeException, which lands in the Catch and shows
            ' the "no video" message.
            ListVideos.SelectedIndex = 0

        Catch
            MsgBox("Nenhum Vídeo Encontrado")
        End Try
    End Sub
    ''' <summary>
    ''' Activated fires every time the operator window regains focus. With a second screen the
    ''' slide is shown and maximized there again each time; on a single screen it stays a normal
    ''' window, as Load leaves it.
    ''' </summary>
    Private Sub FrmMonitor_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' Fewer than two monitors means no projector screen, so Slide is kept as an ordinary
            ' window.
            If System.Windows.Forms.Screen.AllScreens.Length < 2 Then
                Slide.WindowState = System.Windows.WindowState.Normal
            Else
                ' Show must come before Maximized so the window is maximized on the screen whose
                ' Left edge Load gave it.
                Slide.Show()
                Slide.WindowState = System.Windows.WindowState.Maximized
            End If

        Catch ex As Exception
            ' Any failure here closes the operator form, not just this handler.
            MsgBox("Devido a um erro, o WL Show irá fechar. :(")
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: screen placement comes first, then the lists, fonts and theme pictures, the
    ''' default size index, optional Curta and the opacity slider.
    ''' </summary>
    Private Sub FrmMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Historico do WL Show
        Me.HistoricoTableAdapter.Fill(Me.HISTORICOBIBLIADataSet.historico)

        'Historico do WL Show
        'Quando estiver rodando em um lcd com duas telas.
        Dim S As Screen
        Try
            ' On a single monitor, AllScreens(1) throws IndexOutOfRangeException, so the Catch
            ' below is the one-screen path rather than only an error path.
            S = Screen.AllScreens(1)
            ' Without Manual the form ignores Location, and Windows would choose where to open it.
            FrmFundo.StartPosition = FormStartPosition.Manual
            FrmFundo.Location = S.Bounds.Location
            FrmFundo.Show()
            ' Maximizing after Show at the second screen's origin makes FrmFundo fill that screen.
            FrmFundo.WindowState = FormWindowState.Maximized
            FrmFundo.PnJanela.Hide() 'apaga o panel da foto

            ' Only the horizontal position is set here; maximizing Slide is left to
            ' FrmMonitor_Activated.
            Slide.Left = S.Bounds.Left

        Catch
            MsgBox("Parece que algo está errado..." & vbCrLf & "Parece que você não está com seu DataShow conectado, ou sua tela está Duplicada" & vbCrLf & "Tecle no botão WINDOWS, segure apertado, e tecle na tecla P, simultâneamente, e clique em 'Estender'. (WINDOWS+P)")
            ' Fallback for one screen: the background is centred on the only monitor and Slide is
            ' shown as a normal window at a fixed Left offset.
            FrmFundo.StartPosition = FormStartPosition.CenterScreen
            FrmFundo.Show()
            Slide.Show()
            Slide.Left = 1400
            Slide.WindowState = System.Windows.WindowState.Normal
            FlashVisualiza.Stop()

        End Try
        'Historico do WL Show
        ListaFundos()
        ListaTemas()
        Try
            ' Adds every installed font family name, so the list depends on the machine it runs
            ' on.
            For Each Family As System.Drawing.FontFamily In System.Drawing.FontFamily.Families
                ComboBoxFONTE.Items.Add(Family.Name)
                ' The selection is reapplied on every pass so it takes hold once "Arial Black" has
                ' been added. A selection change fires ComboBoxFONTE_SelectedIndexChanged, which
                ' previews the font.
                ComboBoxFONTE.SelectedItem = "Arial Black"
            Next
        Catch
            MsgBox("Erro na fonte")
        End Try
        'Tema Cultos
        PicTemaCulto1.ImageLocation = My.Settings.tema1
        PicTemaCulto2.ImageLocation = My.Settings.tema2
        PicTemaCulto3.ImageLocation = My.Settings.tema3
        PicTemaCulto4.ImageLocation = My.Settings.tema4
        PicTemaCulto5.ImageLocation = My.Settings.tema5
        PicTemaCulto6.ImageLocation = My.Settings.tema6
        PicTemaCulto7.ImageLocation = My.Settings.tema7
        PicTemaCulto8.ImageLocation = My.Settings.tema8

        AddListaDeMusicas()

        ' Index 2 makes CheckHinos_Click use font size 20 until the operator picks another size.
        ComboBox2.SelectedIndex = 2

        'Redes
        If My.Settings.Redes = True Then
            Curta.Show()
        End If
        'Opacidade - Menú Configuração
        TrackBar1.Value = CInt(FrmFundo.Opacity * 100)
        FrmFundo.VIDEO.ScaleMode = 1
    End Sub

#Region "CONFIGURAÇÃO ABAIXO DO FULL SCREEN"
#Region "Menu Alterar Tema"

    ''' <summary>
    ''' Previews the chosen family at 12 pt Regular on a label only; the projected text is unchanged
    ''' until AplicarFonte_WL is clicked.
    ''' </summary>
    Private Sub ComboBoxFONTE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFONTE.SelectedIndexChanged
        Dim FT As String = ComboBoxFONTE.SelectedItem
        LBLDEUSFIEL.Font = New Font(FT, 12, FontStyle.Regular)
    End Sub
    Private Sub AplicarFonte_WL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AplicarFonte_WL.Click
        ' The selected family name becomes the source of a WPF FontFamily for the projected text.
        Slide.Sombra.FontFamily = New System.Windows.Media.FontFamily(ComboBoxFONTE.SelectedItem)
    End Sub

#End Region

#End Region
    'Tema Cultos
    Private Sub TrocaTema1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema1.Click
        ' Any result other than Cancel is taken as a choice. The same OfdTema dialog serves all
        ' eight buttons, so it reopens with the last file picked by any of them.
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto1.ImageLocation = OfdTema.FileName
            ' The label keeps the full path next to the picture. The same pattern repeats for
            ' themes 2 to 8 below.
            Tm1.Text = OfdTema.FileName
        End If
    End Sub
    'Tema Cultos
    Private Sub TrocaTema2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema2.Click

        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto2.ImageLocation = OfdTema.FileName
            Tm2.Text = OfdTema.FileName

        End If
    End Sub
    Private Sub TrocaTema3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema3.Click
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto3.ImageLocation = OfdTema.FileName
            tm3.Text = OfdTema.FileName
        End If
    End Sub

    Private Sub TrocaTema4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema4.Click
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto4.ImageLocation = OfdTema.FileName
            tm4.Text = OfdTema.FileName
        End If
    End Sub

    Private Sub TrocaTema5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema5.Click
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto5.ImageLocation = OfdTema.FileName
            Tm5.Text = OfdTema.FileName
        End If
    End Sub

    Private Sub TrocaTema6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema6.Click
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto6.ImageLocation = OfdTema.FileName
            Tm6.Text = OfdTema.FileName
        End If
    End Sub

    Private Sub TrocaTema7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema7.Click
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto7.ImageLocation = OfdTema.FileName
            tm7.Text = OfdTema.FileName
        End If
    End Sub

    Private Sub TrocaTema8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrocaTema8.Click
        If OfdTema.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            PicTemaCulto8.ImageLocation = OfdTema.FileName
            tm8.Text = OfdTema.FileName
        End If
    End Sub

    ''' <summary>
    ''' Each of SelecionaTema1 to SelecionaTema8 shows only its own selection marker, hides the
    ''' other seven, and puts that theme's picture behind the projected text.
    ''' </summary>
    Sub SelecionaTema1()
        Tema1Selecionado.Visible = True
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = False
        ' Copies the Image reference of the picture box, so an empty or unloaded box leaves the
        ' background without an image.
        FrmFundo.IMG.Image = PicTemaCulto1.Image
    End Sub

    Sub SelecionaTema2()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = True
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = False
        FrmFundo.IMG.Image = PicTemaCulto2.Image
    End Sub

    Sub SelecionaTema3()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = True
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = False
        FrmFundo.IMG.Image = PicTemaCulto3.Image
    End Sub

    Sub SelecionaTema4()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = True
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = False
        FrmFundo.IMG.Image = PicTemaCulto4.Image
    End Sub

    Sub SelecionaTema5()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = True
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = False
        FrmFundo.IMG.Image = PicTemaCulto5.Image
    End Sub

    Sub SelecionaTema6()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = True
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = False
        FrmFundo.IMG.Image = PicTemaCulto6.Image
    End Sub

    Sub SelecionaTema7()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = True
        Tema8Selecionado.Visible = False
        FrmFundo.IMG.Image = PicTemaCulto7.Image
    End Sub

    Sub SelecionaTema8()
        Tema1Selecionado.Visible = False
        Tema2Selecionado.Visible = False
        Tema3Selecionado.Visible = False
        Tema4Selecionado.Visible = False
        Tema5Selecionado.Visible = False
        Tema6Selecionado.Visible = False
        Tema7Selecionado.Visible = False
        Tema8Selecionado.Visible = True
        FrmFundo.IMG.Image = PicTemaCulto8.Image
    End Sub

    ''' <summary>
    ''' Clicking a theme picture marks it and makes it the background through SelecionaTemaN; the
    ''' handlers for pictures 2 to 8 work the same way.
    ''' </summary>
    Private Sub PicTemaCulto1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto1.Click
        SelecionaTema1()
        FrmFundo.IMG.Image = PicTemaCulto1.Image
    End Sub

    Private Sub PicTemaCulto2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto2.Click
        SelecionaTema2()
        FrmFundo.IMG.Image = PicTemaCulto2.Image
    End Sub

    Private Sub PicTemaCulto3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto3.Click
        SelecionaTema3()
        FrmFundo.IMG.Image = PicTemaCulto3.Image
    End Sub

    Private Sub PicTemaCulto4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto4.Click
        SelecionaTema4()
        FrmFundo.IMG.Image = PicTemaCulto4.Image
    End Sub

    Private Sub PicTemaCulto5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto5.Click
        SelecionaTema5()
        FrmFundo.IMG.Image = PicTemaCulto5.Image
    End Sub

    Private Sub PicTemaCulto6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto6.Click
        SelecionaTema6()
        FrmFundo.IMG.Image = PicTemaCulto6.Image
    End Sub

    Private Sub PicTemaCulto7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto7.Click
        SelecionaTema7()
        FrmFundo.IMG.Image = PicTemaCulto7.Image
    End Sub

    Private Sub PicTemaCulto8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTemaCulto8.Click
        SelecionaTema8()
        FrmFundo.IMG.Image = PicTemaCulto8.Image
    End Sub

    Private Sub CheckTema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTema.Click
        ' The three mode checkboxes are made mutually exclusive here and in CheckHinos_Click,
        ' acting as radio buttons.
        CheckTema.Checked = True
        CheckHinos.Checked = False
        CheckBiblia.Checked = False
        ' A run of spaces replaces the lyrics, so no words appear over the theme.
        Slide.Sombra.Text = "                          "
        If CheckVideoTema.Checked Then
            FrmFundo.IMG.Hide()
            ' In video mode the theme comes from the TEMAS folder plus the ListTEma selection, for
            ' example "abc.mp4" gives "C:\WLShow\TEMAS\abc.mp4".
            FrmFundo.VIDEO.Movie = "C:\WLShow\TEMAS\" & ListTEma.SelectedItem
        Else
            ' With video mode off, the still theme image is shown again and the loaded movie is
            ' left as it was.
            FrmFundo.IMG.Show()
        End If
    End Sub

    Private Sub CheckHinos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckHinos.Click
        CheckTema.Checked = False
        CheckHinos.Checked = True
        CheckBiblia.Checked = False
        ' Projects the verse currently selected in listestrofes.
        Slide.Sombra.Text = listestrofes.SelectedItem
        ' With the transition on, the text starts fully transparent and Timer1 takes over. Without
        ' it, the text appears at full opacity at once.
        If EfeitoTransição.Checked Then
            Slide.Opacity = 0
            Timer1.Start()
            Timer2.Stop()
            ProgressBar1.Value = 1
        Else
            Slide.Opacity = 1
        End If
        ' Both branches load the same FUNDOS video. The checkbox only decides whether the theme
        ' image stays visible in hymn mode.
        If CbExibirEmHinosTema.Checked Then
            FrmFundo.IMG.Show()
            FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
        Else
            FrmFundo.IMG.Hide()
            FrmFundo.VIDEO.Movie = "C:\WLShow\FUNDOS\" & ListVideos.SelectedItem
        End If
        ' Index maps to 10 + 5 × index: 0 gives 10 and 4 gives 30. Index -1 or above 4 leaves the
        ' current size unchanged.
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

End Class
