''' <summary>
''' Loads the historico table into the form's dataset on open, and saves edited rows back when the
''' navigator's save item is clicked.
''' </summary>
Public Class REPOSITORIOBIBLIS

    Private Sub REPOSITORIOBIBLIS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.HistoricoTableAdapter.Fill(Me.HISTORICOBIBLIADataSet.historico)

    End Sub

    Private Sub txtCapBiblia1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCapBiblia1.TextChanged

    End Sub

    Private Sub HistoricoBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles HistoricoBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit pending control edits to the dataset first; otherwise
        ' UpdateAll would miss them.
        Me.Validate()
        Me.HistoricoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.HISTORICOBIBLIADataSet)

    End Sub
End Class
