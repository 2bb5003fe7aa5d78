Imports Mono.Data.Sqlite

''' <summary>
''' The Bible-history repository: table historico holds one row per translation, book and chapter
''' kept by the operator, with the key id that the database gives each row.
''' </summary>
Public Class HISTORICOBIBLIADataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "HISTORICOBIBLIADataSet"
        Dim tabela As DataTable = Tables.Add("historico")
        Dim id As DataColumn = tabela.Columns.Add("id", GetType(Long))
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        tabela.PrimaryKey = New DataColumn() {id}
        tabela.Columns.Add("Tradução", GetType(String))
        tabela.Columns.Add("Livro", GetType(String))
        tabela.Columns.Add("Capitulo", GetType(String))
    End Sub

    Public ReadOnly Property historico As DataTable
        Get
            Return Tables("historico")
        End Get
    End Property

End Class

Namespace HISTORICOBIBLIADataSetTableAdapters

    Public Class historicoTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using conexao As SqliteConnection = AbrirConexao(), adaptador As New SqliteDataAdapter("SELECT id, ""Tradução"", Livro, Capitulo FROM historico ORDER BY id", conexao)
                If ClearBeforeFill Then dataTable.Clear()
                Return adaptador.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Writes the given rows back: added rows are inserted (and take the id the database
        ''' gives them), changed rows updated and deleted rows deleted, by id.
        ''' </summary>
        Public Function Update(ByVal rows As DataRow()) As Integer
            If rows.Length = 0 Then Return 0
            Using conexao As SqliteConnection = AbrirConexao(), adaptador As New SqliteDataAdapter()
                adaptador.InsertCommand = Comando(conexao, "INSERT INTO historico (""Tradução"", Livro, Capitulo) VALUES (@traducao, @livro, @capitulo); SELECT last_insert_rowid() AS id")
                adaptador.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
                adaptador.UpdateCommand = Comando(conexao, "UPDATE historico SET ""Tradução"" = @traducao, Livro = @livro, Capitulo = @capitulo WHERE id = @id")
                adaptador.DeleteCommand = Comando(conexao, "DELETE FROM historico WHERE id = @id")
                Return adaptador.Update(rows)
            End Using
        End Function

        ''' <summary>A command with a parameter for each of the row's columns that its SQL names.</summary>
        Private Shared Function Comando(ByVal conexao As SqliteConnection, ByVal sql As String) As SqliteCommand
            Dim resultado As New SqliteCommand(sql, conexao)
            For Each parametro As SqliteParameter In {New SqliteParameter("@traducao", DbType.String) With {.SourceColumn = "Tradução"},
                                                     New SqliteParameter("@livro", DbType.String) With {.SourceColumn = "Livro"},
                                                     New SqliteParameter("@capitulo", DbType.String) With {.SourceColumn = "Capitulo"},
                                                     New SqliteParameter("@id", DbType.Int64) With {.SourceColumn = "id", .SourceVersion = DataRowVersion.Original}}
                If sql.Contains(parametro.ParameterName) Then resultado.Parameters.Add(parametro)
            Next
            Return resultado
        End Function

    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property historicoTableAdapter As historicoTableAdapter

        ''' <summary>
        ''' Writes the data set's pending changes in the order InsertUpdateDelete names, then
        ''' accepts them.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As HISTORICOBIBLIADataSet) As Integer
            Dim tabela As DataTable = dataSet.historico
            Dim total As Integer = 0
            For Each estado As DataViewRowState In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                total += historicoTableAdapter.Update(tabela.Select(Nothing, Nothing, estado))
            Next
            Return total
        End Function

    End Class

End Namespace
