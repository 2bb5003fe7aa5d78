Public Class BibliaTests

    ''' <summary>
    ''' Salmos 23 (book 19) in every translation, stored out of order, beside a verse of another
    ''' chapter and another book that the chapter must leave out.
    ''' </summary>
    Private Sub Semear()
        NovaPasta()
        For Each tabela As String In {"BIBLIA", "BIBLIA1", "Bible2", "Bible3"}
            Dim sql As String = If(tabela.StartsWith("BIBLIA"), "INSERT INTO {0} (LIVRO, CAP, VER, TEXTO) VALUES (@p0, @p1, @p2, @p3)", "INSERT INTO {0} (BOOK, CHAPTER, VERSE, BIBLETEXT) VALUES (@p0, @p1, @p2, @p3)")
            For Each v In {({19, 23, 3, "Refrigera a minha alma"}), ({19, 23, 1, "O Senhor é o meu pastor"}), ({19, 22, 1, "Deus meu, Deus meu"}), ({19, 23, 2, "Deitar-me faz em verdes pastos"}), ({1, 23, 1, "Foi a vida de Sara"})}
                Executar(String.Format(sql, tabela), v)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Picking Salmos in the book list and typing 23 fills the grid's table with that chapter in
    ''' verse order; typing a chapter that is not a number leaves it as it was. (Mono's DataGridView
    ''' does not redraw bound rows reliably, so the table the grid binds to is read.)
    ''' </summary>
    Private Sub VerificarCapitulo(janela As Form, livros As ListBox, capitulo As TextBox, tabela As DataTable, versiculo As String, texto As String)
        janela.Show()
        livros.SelectedItem = "Salmos"
        capitulo.Text = "23"
        Assert.Equal({"1", "2", "3"}, Coluna(tabela, versiculo))
        Assert.Equal("O Senhor é o meu pastor", Coluna(tabela, texto)(0))
        capitulo.Text = "2x"
        Assert.Equal({"1", "2", "3"}, Coluna(tabela, versiculo))
        janela.Close()
    End Sub

    <Fact>
    Public Sub NVI_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaNVI()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.NVIDataSet.BIBLIA, "VER", "TEXTO")
    End Sub

    <Fact>
    Public Sub ARC_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaARA1()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.ARCDataSet.BIBLIA1, "VER", "TEXTO")
    End Sub

    <Fact>
    Public Sub NTLH_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaNTLH()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.NTLHDataSet.Bible2, "VERSE", "BIBLETEXT")
    End Sub

    <Fact>
    Public Sub ARA_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaRA()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.ARADataSet.Bible3, "VERSE", "BIBLETEXT")
    End Sub

    ''' <summary>
    ''' Each window's translation buttons open the next translation at the same book and chapter:
    ''' NVI to ARC, ARC to NTLH, NTLH to ARA and ARA back to NVI.
    ''' </summary>
    <Fact>
    Public Sub BotoesDeTraducaoAbremOMesmoCapitulo()
        Semear()
        Dim forms = WLShow.My.MyProject.Forms
        forms.BibliaNVI.Show()
        forms.BibliaNVI.ListBox1.SelectedItem = "Salmos"
        forms.BibliaNVI.capituloNVI.Text = "23"
        forms.BibliaNVI.BIBLIA_ARC.PerformClick()
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaARA1.ARCDataSet.BIBLIA1, "VER"))
        forms.BibliaARA1.Button9.PerformClick()
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaNTLH.NTLHDataSet.Bible2, "VERSE"))
        forms.BibliaNTLH.Button9.PerformClick()
        Assert.Equal("Salmos", forms.BibliaRA.txtLivroBibliaNVI.Text)
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaRA.ARADataSet.Bible3, "VERSE"))
        forms.BibliaRA.ButtonNVI.PerformClick()
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaNVI.NVIDataSet.BIBLIA, "VER"))
        forms.BibliaNVI.Close()
    End Sub

End Class
