Public Class FrmVideo

    'BOTÃO CLICAR PARA EXIBIR VIDEO YOUTUBE
    Private Sub BtnYoutube_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYoutube.Click
        FrmFundo.Show()
        FrmFundo.VIDEO.Movie = txtURL.Text
        FrmFundo.VIDEO.Play()
        FrmFundo.VIDEO.Show()
        FrmFundo.IMG.Hide()
    End Sub

    'BOTÃO PESQUISAR ARQUIVO LOCAL
    Private Sub btnEscolher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEscolher.Click
        ' Cancelling the dialog keeps the file already chosen. Errors from the dialog or the
        ' player are ignored without any message.
        Try
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
            txtLocal.Text = OpenFileDialog1.FileName
            Try
                FrmFundo.Show()
                FrmFundo.vid.Show()
                FrmFundo.vid.URL = OpenFileDialog1.FileName
            Catch
            End Try
        Catch
        End Try

    End Sub

    'BOTÃO EXIBIR NO PROJETOR VIDEO LOCAL
    Private Sub btnExibirLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExibirLocal.Click
        FrmFundo.Show()
        FrmFundo.vid.Show()
        FrmFundo.vid.URL = txtLocal.Text
    End Sub
    'SE FECHAR O FORMULÁRIO DE VIDEOS
    Private Sub FrmVideo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmFundo.vid.Hide()
        ' Clearing URL stops playback; hiding the player alone would leave the sound running.
        FrmFundo.vid.URL = ""

    End Sub

    'TEXTBOX URL DO YOUTUBE
    Private Sub txtURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtURL.TextChanged
        ' Setting Text here raises TextChanged again; the second pass finds no "watch?v=" and
        ' stops. For example, "watch?v=abc" becomes "v/abc".
        txtURL.Text = txtURL.Text.Replace("watch?v=", "v/")
    End Sub

End Class
