''' <summary>
''' The NVI translation: table BIBLIA holds one row per verse (LIVRO, CAP, VER, TEXTO).
''' </summary>
Public Class NVIDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "NVIDataSet"
        ' BIBLIA reads the table back under this same name, so renaming the table here would make
        ' that property return Nothing.
        CriarTabelaBiblia(Me, "BIBLIA", "LIVRO", "CAP", "VER", "TEXTO")
    End Sub

    Public ReadOnly Property BIBLIA As DataTable
        Get
            Return Tables("BIBLIA")
        End Get
    End Property

End Class

Namespace NVIDataSetTableAdapters

    Public Class BIBLIATableAdapter
        Inherits CapituloBibliaTableAdapter

        ''' <summary>
        ''' NVI's LIVRO and CAP go to the inherited PreencherCapitulo in the same book-then-chapter
        ''' order as NTLH's BOOK and CHAPTER, so both translations share the one fill.
        ''' </summary>
        Public Function FillByNVI(ByVal dataTable As DataTable, ByVal LIVRO As Short, ByVal CAP As Short) As Integer
            Return PreencherCapitulo(dataTable, LIVRO, CAP)
        End Function

    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        ''' <summary>
        ''' The only adapter this manager carries, and it is set by whoever builds the manager.
        ''' </summary>
        Public Property BIBLIATableAdapter As BIBLIATableAdapter

    End Class

End Namespace
