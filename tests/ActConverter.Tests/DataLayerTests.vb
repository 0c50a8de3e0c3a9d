Imports ActConverter.actconvertDataSetTableAdapters

Public Class DataLayerTests

    <Fact>
    Public Sub AdapterSavesAndFillsThroughTheStandIn()
        StartDatabase()
        ' Removes a DATA1 row left by an earlier run, so the added row does not clash with an
        ' existing one.
        Sql("DELETE FROM jdl_tbl WHERE patern_id = @p0", "DATA1")
        Dim adapter As New jdl_tblTableAdapter()
        Dim ds As New actconvertDataSet()
        adapter.Fill(ds.jdl_tbl)
        Dim row = ds.jdl_tbl.Newjdl_tblRow()
        row.patern_id = "DATA1"
        row.j_1 = "ソート"
        ds.jdl_tbl.Addjdl_tblRow(row)
        ' Update inserts the Added row, with only j_1 set.
        adapter.Update(ds.jdl_tbl)

        Dim again As New actconvertDataSet()
        ' A second, fresh dataset shows the row comes back from the database and not from memory.
        adapter.Fill(again.jdl_tbl)
        Dim saved = again.jdl_tbl.FindBypatern_id("DATA1")
        Assert.Equal("ソート", saved.j_1.Trim())
        ' j_2 was never set, so it is saved and read back as null.
        Assert.True(saved.Isj_2Null())
    End Sub

    <Fact>
    Public Sub SavingARowChangedMeanwhileRaisesConcurrencyException()
        StartDatabase()
        Sql("DELETE FROM icnv_tbl WHERE patern_id = @p0", "DATA2")
        Sql("INSERT INTO icnv_tbl (patern_id, i_position_no, i_item_no, i_item_name, i_item_type, sum_sort_key, sort_order) VALUES (@p0, 1, 1, 'a', 0, 0, 0)", "DATA2")
        Dim first As New actconvertDataSet(), second As New actconvertDataSet()
        Dim adapter As New icnv_tblTableAdapter()
        adapter.FillBy(first.icnv_tbl, "DATA2")
        ' Both datasets now hold the original value "a".
        adapter.FillBy(second.icnv_tbl, "DATA2")
        first.icnv_tbl(0).i_item_name = "b"
        adapter.Update(first.icnv_tbl)
        second.icnv_tbl(0).i_item_name = "c"
        ' The second Update still expects "a"; the row now holds "b", so no row matches and the
        ' adapter raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(second.icnv_tbl))
        ' The first change is the one kept.
        Assert.Equal("b", Sql("SELECT i_item_name FROM icnv_tbl WHERE patern_id = @p0", "DATA2"))
    End Sub

End Class
