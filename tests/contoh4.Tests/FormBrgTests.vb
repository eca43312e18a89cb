''' <summary>
''' Drives the goods form through its detail tab and its grid tab in one session, saves, then
''' reopens the form to read back what was stored. Two seeded rows, one added and one deleted leave
''' two rows: B002 with its stock changed in the grid and B003 typed into the boxes.
''' </summary>
Public Class FormBrgTests
    Inherits DatabaseTest

    <Fact>
    Public Sub LoadsAndSavesGoodsFromBothTabs()
        Execute("INSERT INTO T_Brg VALUES (?, ?, ?, ?, ?)", "B001", "Buku", "pcs", 5000.0, 10)
        Execute("INSERT INTO T_Brg VALUES (?, ?, ?, ?, ?)", "B002", "Pena", "pcs", 2500.0, 20)
        Using form As New contoh4.Form_Brg()
            form.Show()
            Assert.Equal("B001", form.Kode_BrgTextBox.Text)
            form.BindingNavigatorAddNewItem.PerformClick()
            ' Mono's BindingSource.AddNew leaves the position where it was; the new record is last.
            form.BindingNavigatorMoveLastItem.PerformClick()
            TypeInto(form.Kode_BrgTextBox, "B003")
            TypeInto(form.Nama_BrgTextBox, "Tas")
            TypeInto(form.SatuanTextBox, "buah")
            ' The typed 12500.50 comes back as the decimal 12500.5, since ItemArray holds the
            ' converted value and not the text.
            TypeInto(form.HargaTextBox, "12500.50")
            TypeInto(form.StokTextBox, "7")
            form.TabControl1.SelectedTab = form.TabPage2
            Dim grid As DataGridView = form.T_BrgDataGridView
            Assert.Equal("Pena", grid.Rows(1).Cells(1).Value)
            ' Cell 4 is the stock, so Pena goes from 20 to 15.
            grid.Rows(1).Cells(4).Value = 15
            ' Moving the current cell to row 0 commits the edit and makes B001 the record the
            ' delete button removes.
            grid.CurrentCell = grid.Rows(0).Cells(0)
            form.BindingNavigatorDeleteItem.PerformClick()
            form.T_BrgBindingNavigatorSaveItem.PerformClick()
        End Using
        ' A second form loads from the database, so the asserts see what the save wrote, not the
        ' first form's rows in memory.
        Using form As New contoh4.Form_Brg()
            form.Show()
            Dim goods = form.PenjualanDataSet.T_Brg
            Assert.Equal(2, goods.Count)
            Assert.Equal({"B002", "Pena", "pcs", 2500D, 15}, goods.FindByKode_Brg("B002").ItemArray)
            Assert.Equal({"B003", "Tas", "buah", 12500.5D, 7}, goods.FindByKode_Brg("B003").ItemArray)
        End Using
    End Sub
End Class
