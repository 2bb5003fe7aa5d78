' Searches an online lyrics service and shows the chosen song's lyrics, working on the raw
' response text with string replacements rather than a JSON parser. pesq downloads the search
' result into txtResposta, EXPRESOES reshapes it into one field per line, and lines holding a
' title become entries in listMUSICAS. Selecting an entry builds a lyrics URL in txtURL, and that
' text change drives the second download and cleanup into txtMusica. Button1 passes the title and
' lyrics to FrmAdicionarHino and closes this form.
Imports System.Net
Imports System.Text


Public Class frmBusca
    Dim pesquisa As String

    ''' <summary>
    ''' Downloads the raw bytes and always decodes them as UTF-8, whatever charset the server
    ''' declares. Exceptions are not caught here, so both callers wrap the call and show their own
    ''' network message.
    ''' </summary>
    Public Function pegaHTML(ByVal URL As String) As String
        'cria um objeto WebClient
        Using oCliente As New WebClient
            'cria um array de bytes com os dados retornados
            'pela URL que foi passada no método
            Dim arrHTML As Byte() = oCliente.DownloadData(URL)
            'retorna o HTML obtido
            Return New System.Text.UTF8Encoding().GetString(arrHTML)
        End Using
    End Function

    Private Sub frmBusca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Sub pesq()
        Try
            ' EscapeDataString keeps spaces and "&" in the typed text from breaking the query
            ' string. The raw response lands in txtResposta, and EXPRESOES then rewrites it in
            ' place, so it must run before the split below.
            txtResposta.Text = pegaHTML("http://api.vagalume.com.br/search.mus?apikey=YOUR_API_KEY&q=" & Uri.EscapeDataString(TXTPesquisa.Text))
            EXPRESOES()
            Try
                Dim linha As String
                ListResultados.Items.Clear()

                Dim conteudo() As String
                ' Each line from the reshaped response becomes one item in ListResultados, which
                ' the next loop scans.
                conteudo = txtResposta.Text.Split(vbCrLf)
                ListResultados.Items.Clear()

                For Each linha In conteudo


                    ListResultados.Items.Add(linha)

                Next

            Catch

            End Try
            listMUSICAS.Items.Clear()
            Dim resultado As String
            Dim qtdLinhas As Integer
            Dim IndiceTabela As Integer
            ' Using Count - 1 as the upper bound means an empty list skips the loop.
            qtdLinhas = ListResultados.Items.Count - 1
            For IndiceTabela = 0 To qtdLinhas
                resultado = ListResultados.Items.Item(IndiceTabela)

                ' InStr returns the 1-based position, or 0 when absent, so any nonzero result
                ' counts as True. After EXPRESOES only title lines start with "+", e.g. "+Song -
                ' Band".
                If InStr(resultado.ToLower(), "+") Then
                    listMUSICAS.Items.Add(resultado)
                    If listMUSICAS.Text <> "PESQUISA" Then listMUSICAS.Text = "PESQUISA"
                End If
            Next
        Catch
            ' Every exception in the search path, including ones that are not network errors, ends
            ' up with this same message.
            MsgBox("ERRO DE REDE:" & vbCrLf & "Verifique se você está conectado com a internet.")
        End Try
    End Sub

    Private Sub txtResposta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResposta.TextChanged

    End Sub
    ''' <summary>
    ''' Runs on the raw search response using the hidden boxes txtAspas, txtAbreChave,
    ''' txtFechaChave and txtVirgula, which hold a double quote, "{", "}" and ",". Quotes and braces
    ''' go first and commas become line breaks, so each field sits on its own line; "band:" can only
    ''' be joined to the title line after that split. Example: "title":"Song","band":"Band" becomes
    ''' +Song - Band.
    ''' </summary>
    Sub EXPRESOES()
        txtResposta.Text = Me.txtResposta.Text.Replace(txtAspas.Text, "")
        txtResposta.Text = Me.txtResposta.Text.Replace(txtAbreChave.Text, "")
        txtResposta.Text = Me.txtResposta.Text.Replace(txtFechaChave.Text, "")
        txtResposta.Text = Me.txtResposta.Text.Replace(txtVirgula.Text, vbCrLf)
        txtResposta.Text = Me.txtResposta.Text.Replace("url:", "#http://m.vagalume.com.br")
        txtResposta.Text = Me.txtResposta.Text.Replace("title:", "+")
        txtResposta.Text = Me.txtResposta.Text.Replace(vbCrLf & "band:", " - ")
        txtResposta.Text = Me.txtResposta.Text.Replace("]", "")
    End Sub

    Private Sub listMUSICAS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listMUSICAS.TextChanged

    End Sub

    Private Sub listMUSICAS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listMUSICAS.SelectedIndexChanged
        If listMUSICAS.SelectedItem Is Nothing Then Exit Sub
        ' Turns the display entry into query parameters: "+Song - Band" loses "+" and becomes
        ' "Song&art=Band", so the URL ends "&mus=Song&art=Band". txtTitulo keeps that form until
        ' the lyrics are assembled.
        txtTitulo.Text = listMUSICAS.SelectedItem
        txtTitulo.Text = txtTitulo.Text.Replace("+", "")
        txtTitulo.Text = txtTitulo.Text.Replace(" - ", "&art=")
        ' Changing txtURL.Text fires txtURL_TextChanged, which performs the download.
        txtURL.Text = "http://api.vagalume.com.br/search.php?apikey=YOUR_API_KEY&mus=" & txtTitulo.Text
    End Sub

    ''' <summary>
    ''' Setting txtURL in listMUSICAS_SelectedIndexChanged is what triggers this download. A failed
    ''' download shows the network message and leaves the lyrics as they were.
    ''' </summary>
    Private Sub txtURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtURL.TextChanged
        Try
            txtMusica.Text = pegaHTML(txtURL.Text)
        Catch
            MsgBox("ERRO DE REDE:" & vbCrLf & "Verifique se você está conectado com a internet.")
            Exit Sub
        End Try
        ' The response holds the two-character escape backslash-n, not real line breaks, so this
        ' turns it into CRLF before other backslashes are removed.
        txtMusica.Text = txtMusica.Text.Replace("\n", vbCrLf)

        txtMusica.Text = txtMusica.Text.Replace(txtAspas.Text, "")
        ' Marks each lyrics field start with "§" (ChrW(167)) so the text can be split on a single
        ' character.
        txtMusica.Text = txtMusica.Text.Replace("text:", "§")
        Dim s As String = txtMusica.Text
        Dim arrS() As String

        Dim i As Integer

        arrS = s.Split(Microsoft.VisualBasic.ChrW(167))
        ' Each pass overwrites txtMusica, so after the loop it holds only the piece after the last
        ' "§", or the whole text when no marker exists.
        For i = 0 To arrS.Length - 1

            txtMusica.Text = arrS(i)


        Next
        caracteresEspeciais()

        ' Prepends the stored "Song&art=Band" title; the next replace turns it into "Song - Band".
        txtMusica.Text = txtTitulo.Text & vbCrLf & vbCrLf & txtMusica.Text

        txtMusica.Text = txtMusica.Text.Replace("&art=", " - ")

        txtMusica.Text = txtMusica.Text.Replace("(2x)", "")

        txtMusica.Text = txtMusica.Text.Replace("\", "")

    End Sub

    Sub caracteresEspeciais()

        txtMusica.Text = txtMusica.Text.Replace("\u00e1", "á")
        txtMusica.Text = txtMusica.Text.Replace("\u00e0", "à")
        txtMusica.Text = txtMusica.Text.Replace("\u00e3", "ã")
        txtMusica.Text = txtMusica.Text.Replace("\u00e2", "â")
        txtMusica.Text = txtMusica.Text.Replace("\u00e4", "ä")

        txtMusica.Text = txtMusica.Text.Replace("\u00c1", "Á")
        txtMusica.Text = txtMusica.Text.Replace("\u00c0", "À")
        txtMusica.Text = txtMusica.Text.Replace("\u00c2", "Â")
        txtMusica.Text = txtMusica.Text.Replace("\u00c3", "Ã")
        txtMusica.Text = txtMusica.Text.Replace("\u00c4", "Ä")

        txtMusica.Text = txtMusica.Text.Replace("\u00e9", "é")
        txtMusica.Text = txtMusica.Text.Replace("\u00e8", "è")
        txtMusica.Text = txtMusica.Text.Replace("\u00ea", "ê")

        txtMusica.Text = txtMusica.Text.Replace("\u00c9", "É")
        txtMusica.Text = txtMusica.Text.Replace("\u00c8", "È")
        txtMusica.Text = txtMusica.Text.Replace("\u00ca", "Ê")
        txtMusica.Text = txtMusica.Text.Replace("\u00cb", "Ë")

        txtMusica.Text = txtMusica.Text.Replace("\u00ed", "í")
        txtMusica.Text = txtMusica.Text.Replace("\u00ec", "ì")
        txtMusica.Text = txtMusica.Text.Replace("\u00ee", "î")

        txtMusica.Text = txtMusica.Text.Replace("\u00cd", "Í")
        txtMusica.Text = txtMusica.Text.Replace("\u00cc", "Ì")

        txtMusica.Text = txtMusica.Text.Replace("\u00f3", "ó")
        txtMusica.Text = txtMusica.Text.Replace("\u00f2", "ò")
        txtMusica.Text = txtMusica.Text.Replace("\u00f4", "ô")
        txtMusica.Text = txtMusica.Text.Replace("\u00f5", "õ")

        txtMusica.Text = txtMusica.Text.Replace("\u00d3", "Ó")
        txtMusica.Text = txtMusica.Text.Replace("\u00d2", "Ò")
        txtMusica.Text = txtMusica.Text.Replace("\u00d4", "Ô")
        txtMusica.Text = txtMusica.Text.Replace("\u00d5", "Õ")

        txtMusica.Text = txtMusica.Text.Replace("\u00fa", "ú")
        txtMusica.Text = txtMusica.Text.Replace("\u00f9", "ù")
        txtMusica.Text = txtMusica.Text.Replace("\u00da", "Ú")

        txtMusica.Text = txtMusica.Text.Replace("\u00e7", "ç")
        txtMusica.Text = txtMusica.Text.Replace("\u00c7", "Ç")

        txtMusica.Text = txtMusica.Text.Replace("\u00f1", "ñ")
        txtMusica.Text = txtMusica.Text.Replace("\u00d1", "Ñ")

        txtMusica.Text = txtMusica.Text.Replace("\u0026", "&")
        txtMusica.Text = txtMusica.Text.Replace("\u0027", "ʼ")

        txtMusica.Text = txtMusica.Text.Replace("}],badwords:false}", "")
        txtMusica.Text = txtMusica.Text.Replace("}],badwords:true}", "")

    End Sub

    Private Sub TXTPesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTPesquisa.KeyDown
        ' Pressing Enter in the search box runs the same search as the search picture.
        If e.KeyCode = Keys.Enter Then
            pesq()

        End If
    End Sub

    Private Sub PicPesquisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicPesquisa.Click
        pesq()

    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Opens the service's site in the default browser.
        System.Diagnostics.Process.Start("http://www.vagalume.com.br/")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' Writes into the default instance of FrmAdicionarHino; any failure shows a generic
            ' message and keeps this form open.
            FrmAdicionarHino.TxtMusica1.Text = txtMusica.Text

            FrmAdicionarHino.txtNomeDaMusica.Text = txtTitulo.Text
            FrmAdicionarHino.txtNomeDaMusica.Text = Mid(txtTitulo.Text, 2, Len(txtTitulo.Text) - 1)
            FrmAdicionarHino.txtNomeDaMusica.Text = FrmAdicionarHino.txtNomeDaMusica.Text.Replace("&art=", " - ")
            ' Closes the form only after both fields have been copied.
            Me.Close()
        Catch
            MsgBox("ERRO")
        End Try
    End Sub

    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
        ' Label2 hides on either mouse down or hover, so it disappears as soon as the pointer
        ' reaches it.
        Label2.Hide()
    End Sub
    Private Sub Label2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseHover
        Label2.Hide()
    End Sub
End Class
