''' <summary>
''' Walks the customer detail form with its navigator: reads the first record, moves to Budi and
''' changes his city, deletes Ani, adds Citra and saves. A direct query then checks the two rows
''' left.
''' </summary>
Public Class FormPelgTests
    Inherits DatabaseTest

    <Fact>
    Public Sub LoadsNavigatesAndSavesCustomers()
        Execute("INSERT INTO T_Pelg VALUES (?, ?, ?, ?, ?)", "P001", "Ani", "Jl. Merdeka 1", "Bandung", "022-1")
        Execute("INSERT INTO T_Pelg VALUES (?, ?, ?, ?, ?)", "P002", "Budi", "Jl. Asia 2", "Jakarta", "021-2")
        Using form As New contoh4.Form_Pelg()
            form.Show()
            Assert.Equal("P001", form.Kode_PelgTextBox.Text)
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("Budi", form.Nama_PelgTextBox.Text)
            ' TypeInto moves the focus on, so Bogor is written to Budi's row before navigation
            ' leaves it.
            TypeInto(form.Kota_PelgTextBox, "Bogor")
            form.BindingNavigatorMoveFirstItem.PerformClick()
            ' Delete acts on the current record, which is Ani after the move to first.
            form.BindingNavigatorDeleteItem.PerformClick()
            form.BindingNavigatorAddNewItem.PerformClick()
            ' Mono's BindingSource.AddNew leaves the position where it was; the new record is last.
            form.BindingNavigatorMoveLastItem.PerformClick()
            TypeInto(form.Kode_PelgTextBox, "P003")
            TypeInto(form.Nama_PelgTextBox, "Citra")
            ' Only code and name are typed for P003, so Kota_Pelg comes back as DBNull.
            form.T_PelgBindingNavigatorSaveItem.PerformClick()
        End Using
        Dim rows As DataRowCollection = Query("SELECT Kode_Pelg, Nama_Pelg, Kota_Pelg FROM T_Pelg ORDER BY Kode_Pelg").Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({"P002", "Budi", "Bogor"}, rows(0).ItemArray)
        Assert.Equal({"P003", "Citra", DBNull.Value}, rows(1).ItemArray)
    End Sub
End Class
