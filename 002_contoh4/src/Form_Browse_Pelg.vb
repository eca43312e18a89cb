Public Class Form_Browse_Pelg

    Private Sub T_PelgBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T_PelgBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run first, or the cell being edited is not saved.
        Me.Validate()
        Me.T_PelgBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PenjualanDataSet)
    End Sub

    Private Sub Form_Browse_Pelg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's grid shows none of the filled rows and adds a blank one when the first rows
        ' arrive while its new-row line is there; that line comes back after Fill.
        Me.T_PelgDataGridView.AllowUserToAddRows = False
        Me.T_PelgTableAdapter.Fill(Me.PenjualanDataSet.T_Pelg)
        Me.T_PelgDataGridView.AllowUserToAddRows = True

    End Sub
End Class
