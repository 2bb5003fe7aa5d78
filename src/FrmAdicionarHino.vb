''' <summary>
''' Saves the typed lyrics as a UTF-8 text file in a fixed hymn folder, named by the title alone or
''' by singer and title, then hides itself and calls FrmMonitor.AddListaDeMusicas.
''' </summary>
Public Class FrmAdicionarHino

    Private Sub FrmAdicionarHino_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click

        ' Called here before the write and again after a successful one, so it runs even when
        ' saving fails.
        FrmMonitor.AddListaDeMusicas()

        ' With a singer A and title B the path becomes C:\WLShow\HINOS\A - B.
        If cantor.Text = "" Then
            ' Any exception from the write shows one message and leaves the form visible.
            Try
                Dim arq As String = "C:\WLShow\HINOS\" & txtNomeDaMusica.Text
                ' Append is False, so reusing an existing title replaces that file's lyrics.
                My.Computer.FileSystem.WriteAllText(arq, TxtMusica1.Text, False, System.Text.Encoding.UTF8)
                Me.Hide()
                FrmMonitor.listbusca.Hide()
                FrmMonitor.AddListaDeMusicas()
            Catch : MsgBox("Erro - Use apenas letras e números") : End Try
        Else
            Try
                Dim arq As String = "C:\WLShow\HINOS\" & cantor.Text & " - " & txtNomeDaMusica.Text
                My.Computer.FileSystem.WriteAllText(arq, TxtMusica1.Text, False, System.Text.Encoding.UTF8)
                Me.Hide()
                FrmMonitor.listbusca.Hide()
                FrmMonitor.AddListaDeMusicas()
            Catch : MsgBox("Erro - Use apenas letras e números") : End Try
        End If
    End Sub

    Private Sub txtNomeDaMusica_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNomeDaMusica.TextChanged
        ' Setting Text raises this handler again, but the second pass finds no "?" and changes
        ' nothing.
        txtNomeDaMusica.Text = txtNomeDaMusica.Text.Replace("?", "")
    End Sub

    Private Sub btnProcNaNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcNaNet.Click
        frmBusca.ShowDialog()
    End Sub

    Private Sub TxtMusica1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMusica1.TextChanged

    End Sub
End Class
