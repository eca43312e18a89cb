''' <summary>
''' Fills PenjualanDataSet's T_Pelg table on load, and saves its edits back through the table
''' adapter manager when the save button is clicked.
''' </summary>
Public Class Form_Browse_Pelg

    Private Sub T_PelgBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T_PelgBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row still being edited to the dataset first, so UpdateAll also writes that
        ' pending change.
        Me.T_PelgBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PenjualanDataSet)
    End Sub

    Private Sub Form_Browse_Pelg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T_PelgTableAdapter.Fill(Me.PenjualanDataSet.T_Pelg)

    End Sub
End Class
