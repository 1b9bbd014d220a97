Imports EndOfSemProject.Land_Management_SystemDataSetTableAdapters

Public Class TableAdapterManagerTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test starts with an empty
    ''' dataset and, through the constructor, a fresh database.
    ''' </summary>
    Private ReadOnly _data As New Land_Management_SystemDataSet()

    ''' <summary>
    ''' The manager has only the two adapters the tests use. InsertUpdateDelete runs inserts first,
    ''' then updates, then deletes, which the two triggers check.
    ''' </summary>
    Private ReadOnly _manager As New TableAdapterManager() With {
        .General_LandsTableAdapter = New General_LandsTableAdapter(),
        .For_SaleTableAdapter = New For_SaleTableAdapter(),
        .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}

    Public Sub New()
        Database.UseFresh()
        'A child row inserted before its parent fails here, as it would where the relation is enforced.
        Database.Execute("CREATE TRIGGER ParentFirst BEFORE INSERT ON [For Sale]
                          WHEN NOT EXISTS (SELECT 1 FROM [General Lands] WHERE [Land_ID] = NEW.[Land_ID])
                          BEGIN SELECT RAISE(ABORT, 'no such land'); END")
    End Sub

    <Fact>
    Public Sub NoChangesWritesNothing()
        _data.General_Lands.AddGeneral_LandsRow("L1", "Farm", "5", "Kumasi", "West", "Ashanti", False)
        ' AcceptChanges marks the added row Unchanged, so UpdateAll finds nothing to write: it
        ' returns 0 and the table stays empty.
        _data.AcceptChanges()
        Assert.Equal(0, _manager.UpdateAll(_data))
        Assert.Equal(0L, Database.Execute("SELECT COUNT(*) FROM [General Lands]"))
    End Sub

    <Fact>
    Public Sub ChildIsInsertedWithItsNewParentAndDeletedBeforeIt()
        Dim land = _data.General_Lands.AddGeneral_LandsRow("L1", "Farm", "5", "Kumasi", "West", "Ashanti", False)
        ' Passing the land row sets the sale's Land_ID through the relation, so the ParentFirst
        ' trigger lets it through only if L1 is written first.
        Dim sale = _data.For_Sale.AddFor_SaleRow("S1", land, "Kumasi", "Yaw", "900", "Farm")
        Assert.Equal(2, _manager.UpdateAll(_data))
        Assert.False(_data.HasChanges())
        Assert.Equal("L1", Database.Execute("SELECT [Land_ID] FROM [For Sale] WHERE [Sale_ID] = 'S1'"))
        ' This trigger refuses to delete a land that still has a sale, so the sale's delete must
        ' run before the land's.
        Database.Execute("CREATE TRIGGER ChildrenFirst BEFORE DELETE ON [General Lands]
                          WHEN EXISTS (SELECT 1 FROM [For Sale] WHERE [Land_ID] = OLD.[Land_ID])
                          BEGIN SELECT RAISE(ABORT, 'land still for sale'); END")
        land.Land_Size = "6"
        sale.Delete()
        land.Delete()
        ' Two rows again: the land, modified and then deleted, counts once as a delete, and the
        ' sale as the other.
        Assert.Equal(2, _manager.UpdateAll(_data))
        Assert.Equal(0L, Database.Execute("SELECT COUNT(*) FROM [General Lands]"))
    End Sub

    <Fact>
    Public Sub FailingRowRollsBackEverythingAndKeepsTheChangesForARetry()
        Database.Execute("INSERT INTO [General Lands] ([Land_ID]) VALUES ('L0'); INSERT INTO [For Sale] ([Sale_ID], [Land_ID]) VALUES ('S1', 'L0')")
        Dim land = _data.General_Lands.AddGeneral_LandsRow("L1", "Farm", "5", "Kumasi", "West", "Ashanti", False)
        Dim sale = _data.For_Sale.AddFor_SaleRow("S1", land, "Kumasi", "Yaw", "900", "Farm")
        ' The insert of sale S1 collides with the S1 seeded above, and the whole call throws.
        Assert.ThrowsAny(Of Exception)(Function() _manager.UpdateAll(_data))
        ' Only the seeded L0 remains, so the L1 insert that ran before the failure was rolled back
        ' too.
        Assert.Equal(1L, Database.Execute("SELECT COUNT(*) FROM [General Lands]"))
        Assert.Equal(DataRowState.Added, land.RowState)
        Assert.Equal(DataRowState.Added, sale.RowState)
        ' A new key avoids the collision, and the same pending rows are written on the retry.
        sale.Sale_ID = "S2"
        Assert.Equal(2, _manager.UpdateAll(_data))
        Assert.Equal(2L, Database.Execute("SELECT COUNT(*) FROM [For Sale]"))
    End Sub
End Class
