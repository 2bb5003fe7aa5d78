''' <summary>
''' The ARC translation: table BIBLIA1 holds one row per verse (LIVRO, CAP, VER, TEXTO).
''' </summary>
Public Class ARCDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "ARCDataSet"
        ' The table name BIBLIA1 and the order LIVRO, CAP, VER, TEXTO must match the SQLite table,
        ' because PreencherCapitulo builds its query from them.
        CriarTabelaBiblia(Me, "BIBLIA1", "LIVRO", "CAP", "VER", "TEXTO")
    End Sub

    Public ReadOnly Property BIBLIA1 As DataTable
        Get
            Return Tables("BIBLIA1")
        End Get
    End Property

End Class

Namespace ARCDataSetTableAdapters

    Public Class BIBLIA1TableAdapter
        Inherits CapituloBibliaTableAdapter

        ''' <summary>
        ''' Returns the number of rows added, sorted by VER, or 0 for a chapter with no rows. Rows
        ''' from an earlier chapter are cleared first unless ClearBeforeFill is False.
        ''' </summary>
        Public Function FillByARC(ByVal dataTable As DataTable, ByVal LIVRO As Short, ByVal CAP As Short) As Integer
            Return PreencherCapitulo(dataTable, LIVRO, CAP)
        End Function

    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property BIBLIA1TableAdapter As BIBLIA1TableAdapter

    End Class

End Namespace
