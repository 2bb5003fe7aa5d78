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
    ''' The book list holds the 66 books in order, each once. Picking Salmos in it and typing 23
    ''' shows that chapter in the grid in verse order,
    ''' with no empty new row, and the bound text box that the verse handlers read holds verse 1;
    ''' typing a chapter that is not a number leaves it as it was.
    ''' </summary>
    Private Sub VerificarCapitulo(janela As Form, livros As ListBox, capitulo As TextBox, grade As DataGridView, texto As TextBox, versiculo As String)
        janela.Show()
        Assert.Equal(66, livros.Items.Count)
        Assert.Equal({"Obadias", "Jonas", "Miquéias", "Naum", "Habacuque"}, livros.Items.Cast(Of String)().Skip(30).Take(5))
        livros.SelectedItem = "Salmos"
        capitulo.Text = "23"
        Dim versiculos = Function() grade.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(CType(r.DataBoundItem, DataRowView)(versiculo))).ToArray()
        Assert.Equal({"1", "2", "3"}, versiculos())
        Assert.Equal("O Senhor é o meu pastor", texto.Text)
        capitulo.Text = "2x"
        Assert.Equal({"1", "2", "3"}, versiculos())
        janela.Close()
    End Sub

    <Fact>
    Public Sub NVI_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaNVI()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.BIBLIANVIDataGridView, w.NVITextBox, "VER")
    End Sub

    <Fact>
    Public Sub ARC_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaARA1()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.BIBLIA1DataGridView, w.TEXTOTextBox, "VER")
    End Sub

    <Fact>
    Public Sub NTLH_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaNTLH()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.BIBLIA1DataGridView, w.BIBLETEXTTextBox, "VERSE")
    End Sub

    <Fact>
    Public Sub ARA_MostraOCapituloEscolhido()
        Semear()
        Dim w As New BibliaRA()
        VerificarCapitulo(w, w.ListBox1, w.capituloNVI, w.BIBLIA1DataGridView, w.BIBLETEXTTextBox, "VERSE")
    End Sub

    ''' <summary>
    ''' Each window's translation buttons open the next translation at the same book and chapter:
    ''' NVI to ARC, ARC to NTLH, NTLH to ARA and ARA back to NVI, and close the window left.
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
        Dim arc As BibliaARA1 = forms.BibliaARA1
        arc.Button9.PerformClick()
        Assert.True(arc.IsDisposed)
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaNTLH.NTLHDataSet.Bible2, "VERSE"))
        Dim ntlh As BibliaNTLH = forms.BibliaNTLH
        ntlh.Button9.PerformClick()
        Assert.True(ntlh.IsDisposed)
        Assert.Equal("Salmos", forms.BibliaRA.txtLivroBibliaNVI.Text)
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaRA.ARADataSet.Bible3, "VERSE"))
        Dim ara As BibliaRA = forms.BibliaRA
        ara.ButtonNVI.PerformClick()
        Assert.True(ara.IsDisposed)
        Assert.Equal({"1", "2", "3"}, Coluna(forms.BibliaNVI.NVIDataSet.BIBLIA, "VER"))
        forms.BibliaNVI.Close()
    End Sub

End Class
