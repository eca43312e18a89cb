''' <summary>
''' Edits, adds and deletes customers directly in the browse form's grid, saves, then checks the
''' table with a separate query.
''' </summary>
Public Class FormBrowsePelgTests
    Inherits DatabaseTest

    <Fact>
    Public Sub SavesCellsEditedAddedAndDeletedInTheGrid()
        Execute("INSERT INTO T_Pelg VALUES (?, ?, ?, ?, ?)", "P001", "Ani", "Jl. Merdeka 1", "Bandung", "022-1")
        Execute("INSERT INTO T_Pelg VALUES (?, ?, ?, ?, ?)", "P002", "Budi", "Jl. Asia 2", "Jakarta", "021-2")
        Using form As New contoh4.Form_Browse_Pelg()
            form.Show()
            Dim grid As DataGridView = form.T_PelgDataGridView
            Assert.Equal("Budi", grid.Rows(1).Cells(1).Value)
            grid.Rows(1).Cells(3).Value = "Bogor"
            form.BindingNavigatorAddNewItem.PerformClick()
            ' The added row is third, after the two seeded ones; only its code and name are set,
            ' so its city stays null.
            grid.Rows(2).Cells(0).Value = "P003"
            grid.Rows(2).Cells(1).Value = "Citra"
            ' Moving to row 0 commits the pending cell edits and makes P001 the row that delete
            ' removes.
            grid.CurrentCell = grid.Rows(0).Cells(0)
            form.BindingNavigatorDeleteItem.PerformClick()
            form.T_PelgBindingNavigatorSaveItem.PerformClick()
        End Using
        Dim rows As DataRowCollection = Query("SELECT Kode_Pelg, Nama_Pelg, Kota_Pelg FROM T_Pelg ORDER BY Kode_Pelg").Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({"P002", "Budi", "Bogor"}, rows(0).ItemArray)
        Assert.Equal({"P003", "Citra", DBNull.Value}, rows(1).ItemArray)
    End Sub
End Class
