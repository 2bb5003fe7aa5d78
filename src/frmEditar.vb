Public Class frmEditar

    ''' <summary>
    ''' Writes the edited lyrics over the hymn's file, in UTF-8 as FrmAdicionarHino writes new
    ''' hymns, then refreshes the operator's lists the same way.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            My.Computer.FileSystem.WriteAllText("C:\WLShow\HINOS\" & Txtnomedamusica.Text, TxtMusica1.Text, False, System.Text.Encoding.UTF8)
            Me.Hide()
            FrmMonitor.listbusca.Hide()
            FrmMonitor.AddListaDeMusicas()
        Catch : End Try
    End Sub

End Class
