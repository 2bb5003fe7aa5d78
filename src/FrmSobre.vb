''' <summary>
''' Fills the about dialog from the assembly's information when it loads, with the title in both the
''' caption and the heading, and closes the dialog on OK.
''' </summary>
Public NotInheritable Class FrmSobre

    Private Sub FrmSobre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Sobre " & My.Application.Info.Title
        LabelTitulo.Text = My.Application.Info.Title
        ' Version.ToString writes every part the assembly version sets, such as 1.0.0.0.
        LabelVersao.Text = "Versão " & My.Application.Info.Version.ToString()
        LabelCopyright.Text = My.Application.Info.Copyright
        TextBoxDescricao.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
