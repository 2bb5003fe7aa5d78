Public Class RepositorioTests

    Private Shared Sub Digitar(caixa As TextBox, texto As String)
        caixa.Text = texto
        caixa.DataBindings("Text").WriteValue()
    End Sub

    Private Shared Function Linhas() As String()
        Using r As New REPOSITORIOBIBLIS()
            r.Show()
            Return r.HISTORICOBIBLIADataSet.historico.Rows.Cast(Of DataRow)().Select(Function(l) CStr(l("Tradução") & " " & l("Livro") & " " & l("Capitulo"))).ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Rows added, changed and deleted with the navigator are written back by Save, and a new load
    ''' shows them; a row added and saved can be changed and saved again in the same window.
    ''' </summary>
    <Fact>
    Public Sub SalvarGravaAsLinhasNovasAlteradasEApagadas()
        NovaPasta()
        Executar("INSERT INTO historico (""Tradução"", Livro, Capitulo) VALUES (@p0, @p1, @p2)", "NVI", "Salmos", "23")
        Executar("INSERT INTO historico (""Tradução"", Livro, Capitulo) VALUES (@p0, @p1, @p2)", "ARC", "João", "3")
        Using r As New REPOSITORIOBIBLIS()
            r.Show()
            Assert.Equal(2, r.HistoricoBindingSource.Count)
            r.HistoricoBindingSource.Position = 0
            Digitar(r.CapituloTextBox, "24")
            r.HistoricoBindingSource.Position = 1
            r.BindingNavigatorDeleteItem.PerformClick()
            r.BindingNavigatorAddNewItem.PerformClick()
            ' Mono's BindingSource stays on the old row after AddNew, where Windows moves to the new one.
            r.HistoricoBindingSource.MoveLast()
            Digitar(r.TraduçãoTextBox, "NTLH")
            Digitar(r.LivroTextBox, "Romanos")
            Digitar(r.CapituloTextBox, "8")
            r.HistoricoBindingNavigatorSaveItem.PerformClick()
            Assert.Equal({"NVI Salmos 24", "NTLH Romanos 8"}, Linhas())
            Digitar(r.CapituloTextBox, "12")
            r.HistoricoBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"NVI Salmos 24", "NTLH Romanos 12"}, Linhas())
    End Sub

End Class
