''' <summary>
''' The ARA translation: table Bible3 holds one row per verse (BOOK, CHAPTER, VERSE, BIBLETEXT).
''' </summary>
Public Class ARADataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "ARADataSet"
        ' PreencherCapitulo builds its query from the table name and the first four columns in
        ' this order. Renaming or reordering them here changes which SQLite table and columns are
        ' read.
        CriarTabelaBiblia(Me, "Bible3", "BOOK", "CHAPTER", "VERSE", "BIBLETEXT")
    End Sub

    Public ReadOnly Property Bible3 As DataTable
        Get
            Return Tables("Bible3")
        End Get
    End Property

End Class

Namespace ARADataSetTableAdapters

    Public Class Bible3TableAdapter
        Inherits CapituloBibliaTableAdapter

        ''' <summary>
        ''' Returns the number of rows added, ordered by VERSE, or 0 when the chapter has no rows.
        ''' While ClearBeforeFill stays True, earlier rows are removed first.
        ''' </summary>
        Public Function FillByARA(ByVal dataTable As DataTable, ByVal BOOK As Short, ByVal CHAPTER As Short) As Integer
            Return PreencherCapitulo(dataTable, BOOK, CHAPTER)
        End Function

    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property Bible3TableAdapter As Bible3TableAdapter

    End Class

End Namespace
