Imports contoh4.penjualanDataSetTableAdapters

Public Class TableAdapterManagerTests
    Inherits DatabaseTest

    ''' <summary>
    ''' Joins each customer's code and name, ordered by code, so one string compares the whole
    ''' table.
    ''' </summary>
    Private Function Customers() As String
        Dim rows As New List(Of String)
        For Each row As DataRow In Query("SELECT Kode_Pelg, Nama_Pelg FROM T_Pelg ORDER BY Kode_Pelg").Rows
            rows.Add(row(0) & " " & row(1))
        Next
        Return String.Join(", ", rows)
    End Function

    <Fact>
    Public Sub ACustomerWithoutOrWithATakenKodeIsRefusedAndNothingIsWritten()
        Execute("INSERT INTO T_Pelg (Kode_Pelg, Nama_Pelg) VALUES (?, ?)", "P001", "Ani")
        ' A null code and the code Ani already holds are each tried with a fresh DataSet and
        ' adapter.
        For Each refusedKode As String In {Nothing, "P001"}
            Dim data As New contoh4.penjualanDataSet()
            Dim adapter As New T_PelgTableAdapter()
            adapter.Fill(data.T_Pelg)
            ' A modified row goes along with the two added ones, so the update mixes an edit with
            ' inserts.
            data.T_Pelg(0).Nama_Pelg = "Ana"
            ' The DataSet stops both customers itself; here they reach the database.
            data.EnforceConstraints = False
            data.T_Pelg.AddT_PelgRow("P002", "Budi", Nothing, Nothing, Nothing)
            data.T_Pelg.AddT_PelgRow(refusedKode, "Citra", Nothing, Nothing, Nothing)
            Dim manager As New TableAdapterManager With {.T_PelgTableAdapter = adapter}

            ' Budi's insert is valid on its own, so the asserts below show the whole batch is
            ' undone: the table keeps only Ani, and the three rows keep their states and edited
            ' value.
            Assert.ThrowsAny(Of Exception)(Function() manager.UpdateAll(data))

            Assert.Equal("P001 Ani", Customers())
            Assert.Equal(New DataRowState() {DataRowState.Modified, DataRowState.Added, DataRowState.Added},
                         data.T_Pelg.Select(Function(row) row.RowState).ToArray())
            Assert.Equal("Ana", data.T_Pelg(0).Nama_Pelg)
        Next
    End Sub

    <Fact>
    Public Sub ATableWithoutAnAdapterIsLeftAlone()
        Dim data As New contoh4.penjualanDataSet()
        ' Rows are added to both tables, but the manager is given only a customer adapter.
        Dim customer = data.T_Pelg.AddT_PelgRow("P001", "Ani", Nothing, Nothing, Nothing)
        Dim goods = data.T_Brg.AddT_BrgRow("B001", "Buku", "pcs", 5000D, 3)
        Dim manager As New TableAdapterManager With {.T_PelgTableAdapter = New T_PelgTableAdapter()}

        ' One row is written, the customer; the goods row stays Added and its table stays empty.
        Assert.Equal(1, manager.UpdateAll(data))

        Assert.Equal("P001 Ani", Customers())
        Assert.Equal(0, Query("SELECT * FROM T_Brg").Rows.Count)
        Assert.Equal(DataRowState.Unchanged, customer.RowState)
        Assert.Equal(DataRowState.Added, goods.RowState)
    End Sub
End Class
