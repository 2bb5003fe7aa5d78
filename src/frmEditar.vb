Public Class frmEditar

    ''' <summary>
    ''' Writes the edited lyrics over the hymn's file, in UTF-8 as FrmAdicionarHino writes new
    ''' hymns, then hides the editor and refreshes the operator's lists.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            My.Computer.FileSystem.WriteAllText("C:\WLShow\HINOS\" & Txtnomedamusica.Text, TxtMusica1.Text, False, System.Text.Encoding.UTF8)
            Me.Hide()
            AtualizarListas()
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Refreshes FrmMonitor's hymn list the way FrmAdicionarHino does after saving.
    ''' </summary>
    Private Sub AtualizarListas()
        FrmMonitor.listbusca.Hide()
        FrmMonitor.AddListaDeMusicas()
    End Sub

End Class
