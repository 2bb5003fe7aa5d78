Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a fresh working folder that holds C:/WLShow/HINOS (MONO_IOMAP=all maps the
''' program's C:\WLShow\ paths there) and its own Bible database.
''' </summary>
Friend Module Ambiente

    Friend Function NovaPasta() As String
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "wlshow-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(pasta, "C:", "WLShow", "HINOS"))
        Environment.CurrentDirectory = pasta
        WLShow.My.MySettings.Default("BibliaConnectionString") = "Data Source=" & Path.Combine(pasta, "Biblia.db")
        Return pasta
    End Function

    Friend Sub Executar(sql As String, ParamArray valores() As Object)
        Using conexao As SqliteConnection = BancoDeDados.AbrirConexao(), comando As New SqliteCommand(sql, conexao)
            For i As Integer = 0 To valores.Length - 1
                comando.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            comando.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs the message loop for a while, so that timers tick.</summary>
    Friend Sub Processar(milissegundos As Integer)
        Dim fim As Date = Now.AddMilliseconds(milissegundos)
        Do While Now < fim
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Friend Function Coluna(tabela As DataTable, nome As String) As String()
        Return tabela.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(nome))).ToArray()
    End Function

    ''' <summary>
    ''' Runs a step that opens a modal dialog and closes that dialog as its Cancel button does;
    ''' returns the dialog's caption, or Nothing when none opened. Messages left by earlier windows
    ''' are handled first, or under Mono the dialog can return at once.
    ''' </summary>
    Friend Function Cancelar(passo As Action) As String
        Dim titulo As String = Nothing
        Using relogio As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler relogio.Tick, Sub()
                                         For Each dialogo As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                                             titulo = dialogo.Text
                                             dialogo.Close()
                                         Next
                                     End Sub
            Processar(100)
            relogio.Start()
            passo()
        End Using
        Return titulo
    End Function

    ''' <summary>Raises a key press on a control, as the operator's typing does.</summary>
    Friend Sub Tecla(controle As Control, tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controle, {New KeyEventArgs(tecla)})
    End Sub

End Module
