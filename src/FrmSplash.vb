''' <summary>
''' Splash window that shows the application's title and full four-part version when it loads.
''' </summary>
Public NotInheritable Class FrmSplash

    Private Sub FrmSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LblTitulo.Text = My.Application.Info.Title
        LblVersao.Text = "Versão " & My.Application.Info.Version.ToString()
    End Sub

End Class
