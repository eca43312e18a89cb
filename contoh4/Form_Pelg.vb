''' <summary>
''' Fills the T_Pelg table of PenjualanDataSet when the form loads, and saves edits back through
''' TableAdapterManager when the navigator's save button is clicked.
''' </summary>
Public Class Form_Pelg

    Private Sub T_PelgBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.T_PelgBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PenjualanDataSet)

    End Sub

    Private Sub T_PelgBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_PelgBindingNavigatorSaveItem.Click
        ' Validate and EndEdit run first so pending edits reach the dataset before UpdateAll
        ' writes them to the database.
        Me.Validate()
        Me.T_PelgBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PenjualanDataSet)

    End Sub

    Private Sub Form_Pelg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.T_PelgTableAdapter.Fill(Me.PenjualanDataSet.T_Pelg)

    End Sub
End Class
