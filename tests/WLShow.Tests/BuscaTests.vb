Imports System.Net
Imports System.Text

''' <summary>
''' The online lyrics search, answered by the lyrics service stand-in on 127.0.0.1, which the
''' program reaches as its HTTP proxy.
''' </summary>
Public Class BuscaTests

    Private Shared ReadOnly Servico As LyricsService.LyricsServer = IniciarServico()

    Private Shared Function IniciarServico() As LyricsService.LyricsServer
        Dim letras As String = Path.Combine(Path.GetTempPath(), "wlshow-letras-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(letras)
        File.WriteAllText(Path.Combine(letras, "Coral Esperança - Grande é o Senhor.txt"), "Grande é o Senhor" & vbCrLf & "Ação de graças à luz" & vbCrLf & vbCrLf & "Lá è ù, ""sempre""", Encoding.UTF8)
        File.WriteAllText(Path.Combine(letras, "Banda Azul - Luz do Mundo.txt"), "Tu és a luz", Encoding.UTF8)
        Dim servidor As New LyricsService.LyricsServer(letras, 0)
        servidor.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", servidor.Porta)
        Return servidor
    End Function

    ''' <summary>
    ''' Typing a text and pressing Enter lists the matching songs; picking one shows its title and
    ''' lyrics with the accents restored; Button1 hands both to FrmAdicionarHino.
    ''' </summary>
    <Fact>
    Public Sub PesquisaMostraALetraEPassaAoNovoHino()
        Assert.NotNull(Servico)
        Dim forms = WLShow.My.MyProject.Forms
        Dim busca As frmBusca = forms.frmBusca
        busca.Show()
        busca.TXTPesquisa.Text = "grande senhor"
        Tecla(busca.TXTPesquisa, Keys.Enter)
        Assert.Equal(1, busca.listMUSICAS.Items.Count)
        Assert.Equal("+Grande é o Senhor - Coral Esperança", CStr(busca.listMUSICAS.Items(0)).Trim())
        busca.listMUSICAS.SelectedIndex = 0
        Dim linhas As String() = busca.txtMusica.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Grande é o Senhor - Coral Esperança", linhas(0).Trim())
        Assert.Equal({"Grande é o Senhor", "Ação de graças à luz", "", "Lá è ù, sempre"}, linhas.Skip(2).ToArray())
        busca.Button1.PerformClick()
        Assert.Equal("Grande é o Senhor - Coral Esperança", forms.FrmAdicionarHino.txtNomeDaMusica.Text)
        Assert.Equal(busca.txtMusica.Text, forms.FrmAdicionarHino.TxtMusica1.Text)
    End Sub

    ''' <summary>
    ''' A search with no match lists nothing; picking a song while offline shows the network
    ''' message and leaves the lyrics as they were.
    ''' </summary>
    <Fact>
    Public Sub PesquisaSemResultadoOuSemRedeNaoMudaNada()
        Assert.NotNull(Servico)
        Using busca As New frmBusca()
            busca.Show()
            busca.TXTPesquisa.Text = "nenhuma canção assim"
            Tecla(busca.TXTPesquisa, Keys.Enter)
            Assert.Equal(0, busca.listMUSICAS.Items.Count)
            busca.TXTPesquisa.Text = "luz"
            Tecla(busca.TXTPesquisa, Keys.Enter)
            Assert.Equal(1, busca.listMUSICAS.Items.Count)
            busca.txtMusica.Text = "letra anterior"
            Try
                WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", 9)
                Assert.NotNull(Cancelar(Sub() busca.listMUSICAS.SelectedIndex = 0))
            Finally
                WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", Servico.Porta)
            End Try
            Assert.Equal("letra anterior", busca.txtMusica.Text)
        End Using
    End Sub

End Class
