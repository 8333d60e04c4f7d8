''' <summary>
''' Tests the inventory screens: listing, adding, and the edit and delete flows. The edit and delete
''' flows search a list screen by item number, click a grid cell to open a details screen and act
''' there. Items are seeded through db, and results are read back from the database to check that
''' only the found item changes.
''' </summary>
Public Class InventoryTests
    Inherits ScreenTest

    Public Sub New(ByVal db As StandIn)
        MyBase.New(db)
    End Sub

    Private Sub AddItem(ByVal number As String, ByVal description As String)
        ' Seeds an item with fixed stock, units and price; only the number and the description
        ' vary.
        db.Query("INSERT INTO Inventory (ItemNumber, Description, InStock, Units, Price) VALUES (@p0, @p1, @p2, @p3, @p4)", number, description, 3D, "box", 2.5D)
    End Sub

    ''' <summary>
    ''' Fills the list's search box, clicks its search button and returns the item numbers the grid
    ''' then holds.
    ''' </summary>
    Private Function Search(ByVal grid As DataGridView, ByVal box As ToolStripTextBox, ByVal button As ToolStripButton, ByVal number As String) As List(Of Object)
        Assert.InRange(box.TextBox.Width, 100, Integer.MaxValue) ' the designed width, so a typed number can be read
        box.Text = number
        button.PerformClick()
        Application.DoEvents()
        Return Column(grid, "ItemNumber")
    End Function

    <Fact>
    Public Sub InventoryListsTheStoredItems()
        AddItem("L-1", "Listed")
        Click(MainMenu().LinkLabel3)
        Assert.Contains("L-1", Column(Opened(Of AdvancedBusinessSolution.MainInventoryMenu)().InventoryDataGridView, "ItemNumber"))
    End Sub

    <Fact>
    Public Sub AddNewItemStoresTheItem()
        Click(MainMenu().LinkLabel8)
        Dim screen = Opened(Of AdvancedBusinessSolution.AddInventory)()
        ' Starts a new record so the typed fields fill a fresh row.
        screen.BindingNavigatorAddNewItem.PerformClick()
        Type(screen.ItemNumberTextBox, "A-1")
        Type(screen.DescriptionTextBox, "Added")
        Type(screen.InStockComboBox, "7")
        Type(screen.UnitsTextBox, "each")
        Type(screen.PriceComboBox, "4.25")
        Assert.Equal("Saved", AnswerMessage(Sub() screen.InventoryBindingNavigatorSaveItem.PerformClick()))
        ' A successful save closes the add screen.
        Assert.True(screen.IsDisposed)
        Dim row As DataRow = db.Query("SELECT Description, InStock, Units, Price FROM Inventory WHERE ItemNumber = @p0", "A-1").Rows(0)
        ' Values are read in invariant culture. The stock typed as 7 reads back as 7.00, so it is
        ' kept with two decimals.
        Assert.Equal({"Added", "7.00", "each", "4.25"}, row.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
    End Sub

    <Fact>
    Public Sub EditItemChangesTheItemFoundByItsNumberOnly()
        AddItem("E-1", "First")
        AddItem("E-2", "Second")
        Click(MainMenu().LinkLabel9)
        Dim list = Opened(Of AdvancedBusinessSolution.EditInventoryItem)()
        Assert.Equal({"E-2"}, Search(list.InventoryDataGridView, list.SearchToolStripTextBox, list.FillByitemnumbersearchToolStripButton, "E-2"))
        ' Clicks the content of row 0, column 1, which is the only row after the search and opens
        ' the details screen for that item.
        ClickCell(list.InventoryDataGridView, 0, 1)
        Dim details = Opened(Of AdvancedBusinessSolution.EditInventoryDetails)()
        Assert.Equal("E-2", details.ItemNumberTextBox.Text)
        Type(details.DescriptionTextBox, "Changed")
        Assert.Equal("Saved", AnswerMessage(Sub() Press(details.Button1)))
        Assert.Equal("Changed", db.Scalar("SELECT Description FROM Inventory WHERE ItemNumber = @p0", "E-2"))
        ' The other item, whose number differs only in its last digit, is left as it was.
        Assert.Equal("First", db.Scalar("SELECT Description FROM Inventory WHERE ItemNumber = @p0", "E-1"))
    End Sub

    <Fact>
    Public Sub DeleteItemRemovesTheItemFoundByItsNumberOnly()
        AddItem("D-1", "Kept")
        AddItem("D-2", "Removed")
        Click(MainMenu().LinkLabel10)
        Dim list = Opened(Of AdvancedBusinessSolution.DeleteInventory)()
        Assert.Equal({"D-2"}, Search(list.InventoryDataGridView, list.SearchToolStripTextBox, list.FillByitemnumbersearchToolStripButton, "D-2"))
        ClickCell(list.InventoryDataGridView, 0, 1)
        Dim details = Opened(Of AdvancedBusinessSolution.DeleteInventoryDetails)()
        Assert.Equal("D-2", details.ItemNumberTextBox.Text)
        Assert.Equal("Deleted", AnswerMessage(Sub() Press(details.Button1)))
        Assert.Equal(0L, Convert.ToInt64(db.Scalar("SELECT COUNT(*) FROM Inventory WHERE ItemNumber = @p0", "D-2")))
        Assert.Equal("Kept", db.Scalar("SELECT Description FROM Inventory WHERE ItemNumber = @p0", "D-1"))
        ' A delete the database does not carry out, as when the item is already gone, says why and takes the item back, so pressing again tries again.
        Click(MainMenu().LinkLabel10)
        list = Opened(Of AdvancedBusinessSolution.DeleteInventory)()
        Search(list.InventoryDataGridView, list.SearchToolStripTextBox, list.FillByitemnumbersearchToolStripButton, "D-1")
        ClickCell(list.InventoryDataGridView, 0, 1)
        details = Opened(Of AdvancedBusinessSolution.DeleteInventoryDetails)()
        ' Deletes the item behind the open details screen, so the screen's delete matches no row.
        db.Query("DELETE FROM Inventory WHERE ItemNumber = @p0", "D-1")
        Assert.Contains("Concurrency", AnswerMessage(Sub() Press(details.Button1)))
        ' The screen stays open after the failed delete, and a second press gives the same
        ' message, so the item was taken back for another try.
        Assert.False(details.IsDisposed)
        Assert.Contains("Concurrency", AnswerMessage(Sub() Press(details.Button1)))
    End Sub

    <Fact>
    Public Sub SearchForAnUnknownNumberLeavesTheGridEmpty()
        AddItem("S-1", "Present")
        Click(MainMenu().LinkLabel9)
        Dim list = Opened(Of AdvancedBusinessSolution.EditInventoryItem)()
        ' Searching for a number that no item has leaves the grid with no rows.
        Assert.Empty(Search(list.InventoryDataGridView, list.SearchToolStripTextBox, list.FillByitemnumbersearchToolStripButton, "NO-SUCH"))
    End Sub
End Class
