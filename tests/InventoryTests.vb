Public Class InventoryTests
    Implements IClassFixture(Of StandIn)

    Private ReadOnly db As StandIn

    Public Sub New(ByVal db As StandIn)
        Me.db = db
    End Sub

    <Fact>
    Public Sub InventoryListsTheStoredItems()
        db.Query("INSERT INTO Inventory (ItemNumber, Description, InStock, Units, Price) VALUES (@p0, @p1, @p2, @p3, @p4)", "L-1", "Listed", 3D, "box", 2.5D)
        Click(MainMenu().LinkLabel3)
        Dim grid As DataGridView = Opened(Of AdvancedBusinessSolution.MainInventoryMenu)().InventoryDataGridView
        Assert.Contains("L-1", Column(grid, "ItemNumber"))
    End Sub
End Class
