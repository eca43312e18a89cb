''' <summary>
''' Fills the T_Brg table of PenjualanDataSet when the form loads, and on the navigator's save click
''' writes every dataset change back through the table adapter manager.
''' </summary>
Friend Class Form_Brg

    Private Sub T_BrgBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub T_BrgBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form_Brg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T_BrgTableAdapter.Fill(Me.PenjualanDataSet.T_Brg)

    End Sub

    Private Sub T_BrgBindingNavigatorSaveItem_Click_2(sender As Object, e As EventArgs) Handles T_BrgBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate and EndEdit run first so that edits still in the bound controls reach the row
        ' before UpdateAll saves it.
        Me.T_BrgBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PenjualanDataSet)

    End Sub
End Class
