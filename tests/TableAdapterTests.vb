Imports WindowsApplication141.testDataSetTableAdapters

''' <summary>
''' xUnit builds a new instance for each test, so every test starts with an empty dataset and its
''' own adapters.
''' </summary>
Public Class TableAdapterTests
    Private ReadOnly DataSet As New WindowsApplication141.testDataSet()
    Private ReadOnly Items As New itemsTableAdapter()
    Private ReadOnly Vals As New valsTableAdapter()
    ''' <summary>
    ''' The manager holds both adapters so UpdateAll can order inserts, updates and deletes across
    ''' the two tables.
    ''' </summary>
    Private ReadOnly Manager As New TableAdapterManager() With {.itemsTableAdapter = Items, .valsTableAdapter = Vals}

    Private Sub Load()
        Items.Fill(DataSet.items)
        Vals.Fill(DataSet.vals)
    End Sub

    <Fact>
    Public Sub FillLoadsWhatTheDatabaseHolds()
        Dim itm = NewName()
        Dim ky = AddVal("held", itm)
        Load()
        Assert.NotNull(DataSet.items.FindByitm(itm))
        Assert.Equal("held", DataSet.vals.FindByky(ky).val)
        Assert.Equal(itm, DataSet.vals.FindByky(ky).itm)
        ' count(*) is bigint, so the table's Integer count is compared as a Long.
        Assert.Equal(CLng(Scalar("SELECT count(*) FROM vals")), DataSet.vals.Count)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesNewItemsBeforeTheirValsThenChangesAndDeletes()
        Dim old = NewName()
        Dim changed = AddVal("before", old)
        Dim deleted = AddVal("gone", old)
        Load()
        Dim itm = NewName()
        ' The items row is passed as the parent, so the new val takes its itm.
        Dim added = DataSet.vals.AddvalsRow("new", DataSet.items.AdditemsRow(itm))
        DataSet.vals.FindByky(changed).val = "after"
        DataSet.vals.FindByky(deleted).Delete()

        ' Four rows are written: one item insert, one val insert, one update and one delete.
        Assert.Equal(4, Manager.UpdateAll(DataSet))

        ' added.ky here is the key the database returned during UpdateAll.
        Assert.Equal(itm, Scalar("SELECT itm FROM vals WHERE ky = @p0 AND val = @p1", added.ky, "new"))
        Assert.Equal("after", Scalar("SELECT val FROM vals WHERE ky = @p0", changed))
        Assert.Null(Scalar("SELECT ky FROM vals WHERE ky = @p0", deleted))
        Assert.False(DataSet.HasChanges())
    End Sub

    <Fact>
    Public Sub RowSavedOnceIsChangedAndDeletedWithoutReload()
        Load()
        Dim row = DataSet.vals.AddvalsRow("first", Nothing)
        Manager.UpdateAll(DataSet)
        ' A positive ky shows the insert copied the database's key back into the row.
        Assert.True(row.ky > 0)
        row.val = "second"
        ' Only the changed row is written, so the same row object can be updated and later deleted
        ' without calling Load again.
        Assert.Equal(1, Manager.UpdateAll(DataSet))
        Assert.Equal("second", Scalar("SELECT val FROM vals WHERE ky = @p0", row.ky))
        Dim ky = row.ky
        row.Delete()
        Assert.Equal(1, Manager.UpdateAll(DataSet))
        Assert.Null(Scalar("SELECT ky FROM vals WHERE ky = @p0", ky))
    End Sub
End Class
