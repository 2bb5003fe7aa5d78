Public Class ProjecaoTests

    ''' <summary>
    ''' Apply puts the typed notice on the background's bottom panel in the chosen font and colours,
    ''' starting at the right edge, and the timer scrolls it to the left.
    ''' </summary>
    <Fact>
    Public Sub AvisoAplicadoApareceERolaNoFundo()
        Dim forms = WLShow.My.MyProject.Forms
        forms.FrmFundo.Show()
        forms.FrmAvisoss.Show()
        forms.FrmAvisoss.Label2.Font = New Font("Arial", 20)
        forms.FrmAvisoss.Label2.ForeColor = Color.Yellow
        forms.FrmAvisoss.Label2.BackColor = Color.Navy
        forms.FrmAvisoss.txtAVISOO.Text = "Culto de oração às 19h"
        forms.FrmAvisoss.Button4.PerformClick()
        Dim aviso As Label = forms.FrmFundo.lblTEXTO
        Assert.True(forms.FrmFundo.Panel1.Visible)
        Assert.Equal(Color.Navy, forms.FrmFundo.Panel1.BackColor)
        Assert.Equal("Culto de oração às 19h", aviso.Text)
        Assert.Equal(Color.Yellow, aviso.ForeColor)
        Assert.Equal(20.0F, aviso.Font.Size)
        Assert.Equal(1024, aviso.Left)
        Processar(400)
        Assert.InRange(aviso.Left, 0, 1019)
        forms.FrmAvisoss.Close()
        Assert.False(forms.FrmFundo.Panel1.Visible)
    End Sub

    ''' <summary>
    ''' A notice longer than the settings window keeps scrolling until its tail has left the
    ''' screen, and only then starts again from the right.
    ''' </summary>
    <Fact>
    Public Sub AvisoLongoSoRecomecaDepoisDeSairDaTela()
        Dim forms = WLShow.My.MyProject.Forms
        forms.FrmFundo.Show()
        forms.FrmAvisoss.Show()
        forms.FrmAvisoss.txtAVISOO.Text = New String("M"c, 200)
        forms.FrmAvisoss.Button4.PerformClick()
        Dim aviso As Label = forms.FrmFundo.lblTEXTO
        Assert.True(aviso.Width > forms.FrmAvisoss.Width + 20)
        aviso.Left = -forms.FrmAvisoss.Width - 5
        Processar(250)
        Assert.True(aviso.Left < -forms.FrmAvisoss.Width - 5)
        aviso.Left = -aviso.Width + 1
        Processar(250)
        Assert.InRange(aviso.Left, 900, 1024)
        forms.FrmAvisoss.Close()
    End Sub

    ''' <summary>
    ''' A pasted direct link plays through the media player over the background, and cancelling the
    ''' file dialog keeps it; closing the videos window stops and hides it.
    ''' </summary>
    <Fact>
    Public Sub VideoColadoTocaEFecharPara()
        Dim forms = WLShow.My.MyProject.Forms
        forms.FrmVideo.Show()
        forms.FrmVideo.txtLocal.Text = "http://midia.example/culto.mp4"
        forms.FrmVideo.btnExibirLocal.PerformClick()
        Assert.True(forms.FrmFundo.vid.Visible)
        Assert.Equal("http://midia.example/culto.mp4", forms.FrmFundo.vid.URL)
        Assert.Equal("Escolher Vídeo", Cancelar(AddressOf forms.FrmVideo.btnEscolher.PerformClick))
        Assert.Equal("http://midia.example/culto.mp4", forms.FrmVideo.txtLocal.Text)
        Assert.Equal("http://midia.example/culto.mp4", forms.FrmFundo.vid.URL)
        forms.FrmVideo.Close()
        Assert.False(forms.FrmFundo.vid.Visible)
        Assert.Equal("", forms.FrmFundo.vid.URL)
    End Sub

End Class
