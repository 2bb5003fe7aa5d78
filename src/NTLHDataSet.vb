''' <summary>
''' The NTLH translation: table Bible2 holds one row per verse (BOOK, CHAPTER, VERSE, BIBLETEXT).
''' </summary>
Public Class NTLHDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "NTLHDataSet"
        ' The table name given here must be the one that Bible2 looks up, because the keyed Tables
        ' lookup gives Nothing for an unknown name.
        CriarTabelaBiblia(Me, "Bible2", "BOOK", "CHAPTER", "VERSE", "BIBLETEXT")
    End Sub

    Public ReadOnly Property Bible2 As DataTable
        Get
            Return Tables("Bible2")
        End Get
    End Property

End Class

Namespace NTLHDataSetTableAdapters

    Public Class Bible2TableAdapter
        Inherits CapituloBibliaTableAdapter

        ''' <summary>
        ''' Passes the book first and the chapter second to the inherited PreencherCapitulo, which
        ''' fills the given table, and returns its count.
        ''' </summary>
        Public Function FillByNTLH(ByVal dataTable As DataTable, ByVal BOOK As Short, ByVal CHAPTER As Short) As Integer
            Return PreencherCapitulo(dataTable, BOOK, CHAPTER)
        End Function

    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        ''' <summary>
        ''' The manager holds only this adapter, and callers assign it.
        ''' </summary>
        Public Property Bible2TableAdapter As Bible2TableAdapter

    End Class

End Namespace
