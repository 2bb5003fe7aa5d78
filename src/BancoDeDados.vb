Imports System.ComponentModel
Imports Mono.Data.Sqlite

''' <summary>
''' The Bible database: a SQLite file named by My.Settings.BibliaConnectionString. Opening it
''' creates the five tables if they are missing, so a new installation starts with an empty
''' database that the Bible windows and REPOSITORIOBIBLIS can read.
''' </summary>
Friend Module BancoDeDados

    Private Const Esquema As String =
        "CREATE TABLE IF NOT EXISTS BIBLIA (LIVRO INTEGER NOT NULL, CAP INTEGER NOT NULL, VER INTEGER NOT NULL, TEXTO TEXT);" &
        "CREATE TABLE IF NOT EXISTS BIBLIA1 (LIVRO INTEGER NOT NULL, CAP INTEGER NOT NULL, VER INTEGER NOT NULL, TEXTO TEXT);" &
        "CREATE TABLE IF NOT EXISTS Bible2 (BOOK INTEGER NOT NULL, CHAPTER INTEGER NOT NULL, VERSE INTEGER NOT NULL, BIBLETEXT TEXT);" &
        "CREATE TABLE IF NOT EXISTS Bible3 (BOOK INTEGER NOT NULL, CHAPTER INTEGER NOT NULL, VERSE INTEGER NOT NULL, BIBLETEXT TEXT);" &
        "CREATE TABLE IF NOT EXISTS historico (id INTEGER PRIMARY KEY AUTOINCREMENT, ""Tradução"" TEXT, Livro TEXT, Capitulo TEXT);"

    Friend Function AbrirConexao() As SqliteConnection
        Dim conexao As New SqliteConnection(My.Settings.BibliaConnectionString)
        conexao.Open()
        Using comando As New SqliteCommand(Esquema, conexao)
            comando.ExecuteNonQuery()
        End Using
        Return conexao
    End Function

    ''' <summary>
    ''' Adds a table of a Bible translation: three whole-number columns (book, chapter, verse)
    ''' followed by the verse text.
    ''' </summary>
    Friend Sub CriarTabelaBiblia(ByVal dataSet As DataSet, ByVal nome As String, ByVal livro As String, ByVal capitulo As String, ByVal versiculo As String, ByVal texto As String)
        Dim tabela As DataTable = dataSet.Tables.Add(nome)
        tabela.Columns.Add(livro, GetType(Short))
        tabela.Columns.Add(capitulo, GetType(Short))
        tabela.Columns.Add(versiculo, GetType(Short))
        tabela.Columns.Add(texto, GetType(String))
    End Sub

End Module

''' <summary>
''' Loads one chapter of a translation into its table, in verse order. The table's name and its
''' first three columns (book, chapter, verse) name the database table and columns.
''' </summary>
Public MustInherit Class CapituloBibliaTableAdapter
    Inherits Component

    Public Property ClearBeforeFill As Boolean = True

    Protected Function PreencherCapitulo(ByVal tabela As DataTable, ByVal livro As Short, ByVal capitulo As Short) As Integer
        Dim c As DataColumnCollection = tabela.Columns
        Dim sql As String = String.Format("SELECT {1}, {2}, {3}, {4} FROM {0} WHERE {1} = @livro AND {2} = @capitulo ORDER BY {3}",
                                          tabela.TableName, c(0).ColumnName, c(1).ColumnName, c(2).ColumnName, c(3).ColumnName)
        Using conexao As SqliteConnection = AbrirConexao(), comando As New SqliteCommand(sql, conexao), adaptador As New SqliteDataAdapter(comando)
            comando.Parameters.AddWithValue("@livro", livro)
            comando.Parameters.AddWithValue("@capitulo", capitulo)
            If ClearBeforeFill Then tabela.Clear()
            Return adaptador.Fill(tabela)
        End Using
    End Function

End Class

Public Class TableAdapterManagerBase
    Inherits Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
    End Enum

    Public Property UpdateOrder As UpdateOrderOption
    Public Property BackupDataSetBeforeUpdate As Boolean

End Class
