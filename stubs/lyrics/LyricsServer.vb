' Stand-in for the online lyrics service that frmBusca calls, which cannot be reached here.
' It runs on 127.0.0.1 as an HTTP proxy: the program keeps the service's address and reaches this
' server through the http_proxy setting. It answers the two requests frmBusca sends from a folder
' of lyric files named "Band - Title.txt":
'   .../search.mus?q=TEXT           the songs whose band or title hold every word of TEXT
'   .../search.php?mus=TITLE&art=BAND  the lyrics of that song
' in the shape that frmBusca's own parsing reads (EXPRESOES, txtURL_TextChanged, caracteresEspeciais).
Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class LyricsServer

    Private ReadOnly pasta As String
    Private ReadOnly ouvinte As TcpListener

    Public Sub New(pasta As String, porta As Integer)
        Me.pasta = pasta
        ouvinte = New TcpListener(IPAddress.Loopback, porta)
    End Sub

    Public ReadOnly Property Porta As Integer
        Get
            Return CType(ouvinte.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        ouvinte.Start()
        Dim atendente As New Thread(AddressOf Atender) With {.IsBackground = True}
        atendente.Start()
    End Sub

    Private Sub Atender()
        Do
            Using cliente As TcpClient = ouvinte.AcceptTcpClient(), fluxo As NetworkStream = cliente.GetStream()
                Responder(fluxo)
            End Using
        Loop
    End Sub

    Private Sub Responder(fluxo As Stream)
        Dim leitor As New StreamReader(fluxo, Encoding.ASCII)
        Dim pedido As String = leitor.ReadLine()
        Dim cabecalho As String = leitor.ReadLine()
        Do While Not String.IsNullOrEmpty(cabecalho)
            cabecalho = leitor.ReadLine()
        Loop
        Dim estado As String = "200 OK"
        Dim corpo As String = ""
        Dim alvo As New Uri(New Uri("http://localhost/"), If(pedido, "").Split(" "c).ElementAtOrDefault(1))
        Dim campos As Dictionary(Of String, String) = LerConsulta(alvo.Query)
        Select Case alvo.AbsolutePath.ToLowerInvariant()
            Case "/search.mus"
                corpo = Buscar(Valor(campos, "q"))
            Case "/search.php"
                corpo = Letra(Valor(campos, "mus"), Valor(campos, "art"))
            Case Else
                estado = "404 Not Found"
        End Select
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(corpo)
        Dim inicio As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & estado & vbCrLf &
            "Content-Type: application/json; charset=utf-8" & vbCrLf &
            "Content-Length: " & bytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        fluxo.Write(inicio, 0, inicio.Length)
        fluxo.Write(bytes, 0, bytes.Length)
    End Sub

    Private Shared Function LerConsulta(consulta As String) As Dictionary(Of String, String)
        Dim campos As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each par As String In consulta.TrimStart("?"c).Split("&"c)
            Dim partes As String() = par.Split(New Char() {"="c}, 2)
            If partes.Length = 2 Then campos(partes(0)) = Uri.UnescapeDataString(partes(1).Replace("+", " ")).Trim()
        Next
        Return campos
    End Function

    Private Shared Function Valor(campos As Dictionary(Of String, String), nome As String) As String
        Dim resultado As String = Nothing
        Return If(campos.TryGetValue(nome, resultado), resultado, "")
    End Function

    ''' <summary>Each song file as (band, title, path).</summary>
    Private Iterator Function Musicas() As IEnumerable(Of Tuple(Of String, String, String))
        For Each arquivo As String In Directory.GetFiles(pasta, "*.txt")
            Dim partes As String() = Path.GetFileNameWithoutExtension(arquivo).Split(New String() {" - "}, 2, StringSplitOptions.None)
            If partes.Length = 2 Then Yield Tuple.Create(partes(0).Trim(), partes(1).Trim(), arquivo)
        Next
    End Function

    Private Shared Function Contem(texto As String, parte As String) As Boolean
        Return CultureInfo.InvariantCulture.CompareInfo.IndexOf(texto, parte, CompareOptions.IgnoreCase Or CompareOptions.IgnoreNonSpace) >= 0
    End Function

    Private Shared Function Igual(a As String, b As String) As Boolean
        Return String.Compare(a, b, CultureInfo.InvariantCulture, CompareOptions.IgnoreCase Or CompareOptions.IgnoreNonSpace) = 0
    End Function

    ''' <summary>
    ''' Quoted fields separated by commas, with title directly followed by band, as frmBusca turns
    ''' each title into a "+Title - Band" line.
    ''' </summary>
    Private Function Buscar(consulta As String) As String
        Dim palavras As String() = consulta.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim achadas = Musicas().Where(Function(m) palavras.Length > 0 AndAlso palavras.All(Function(p) Contem(m.Item1 & " " & m.Item2, p))).ToList()
        Dim docs = achadas.Select(Function(m, i) String.Format("{{""id"":""{0}"",""url"":""/{1}/{2}.html"",""title"":""{3}"",""band"":""{4}""}}",
                                                               i + 1, Endereco(m.Item1), Endereco(m.Item2), m.Item2, m.Item1))
        Return "{""response"":{""numFound"":" & achadas.Count & ",""docs"":[" & String.Join(",", docs) & "]}}"
    End Function

    ''' <summary>
    ''' The lyrics as a text field that comes last, with line breaks written as \n and accented
    ''' letters as \uXXXX, ending in }],"badwords":false}.
    ''' </summary>
    Private Function Letra(titulo As String, banda As String) As String
        Dim musica = Musicas().FirstOrDefault(Function(m) Igual(m.Item1, banda) AndAlso Igual(m.Item2, titulo))
        If musica Is Nothing Then Return "{""type"":""notfound""}"
        Return String.Format("{{""type"":""exact"",""art"":{{""name"":""{0}""}},""mus"":[{{""name"":""{1}"",""text"":""{2}""}}],""badwords"":false}}",
                             Escapar(musica.Item1), Escapar(musica.Item2), Escapar(File.ReadAllText(musica.Item3, Encoding.UTF8)))
    End Function

    Private Shared Function Escapar(texto As String) As String
        Dim saida As New StringBuilder()
        For Each c As Char In texto
            Select Case c
                Case "\"c, """"c
                    saida.Append("\"c).Append(c)
                Case ChrW(10)
                    saida.Append("\n")
                Case ChrW(13)
                Case Else
                    If AscW(c) > 127 Then saida.Append("\u").Append(AscW(c).ToString("x4")) Else saida.Append(c)
            End Select
        Next
        Return saida.ToString()
    End Function

    Private Shared Function Endereco(nome As String) As String
        Return Uri.EscapeDataString(nome.ToLowerInvariant().Replace(" ", "-"))
    End Function

End Class

Public Module Program

    ''' <summary>Usage: LyricsService.exe FOLDER [PORT]; serves until stopped.</summary>
    Public Sub Main(args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: LyricsService.exe FOLDER [PORT]")
            Environment.Exit(2)
        End If
        Dim servidor As New LyricsServer(args(0), If(args.Length > 1, Integer.Parse(args(1)), 8089))
        servidor.Start()
        Console.WriteLine("Lyrics stand-in on 127.0.0.1:" & servidor.Porta & ", serving " & args(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
