''' <summary>
''' Checks that saving in the song editor replaces the whole song file named by the title box.
''' </summary>
Public Class FrmEditarTests

    <Fact>
    Public Sub SalvarSubstituiALetraDoHino()
        Dim pasta As String = NovaPasta()
        Dim arquivo As String = Path.Combine(pasta, "C:", "WLShow", "HINOS", "Hino 1")
        ' The old text is longer than the new one, so any leftover tail of it in the file makes
        ' the final comparison fail.
        File.WriteAllText(arquivo, "Letra antiga, bem mais longa que a nova")
        Using editor As New frmEditar()
            editor.Show()
            editor.Txtnomedamusica.Text = "Hino 1"
            editor.TxtMusica1.Text = "Letra nova"
            editor.btnSalvar.PerformClick()
        End Using
        Assert.Equal("Letra nova", File.ReadAllText(arquivo))
    End Sub

End Class
