''' <summary>
''' Checks the data layer directly, without screens. The first test checks that the inventory
''' adapter raises a concurrency error for a row deleted underneath it. The second checks that
''' spBilling sorts unpaid invoices into age groups the same way on repeated runs.
''' </summary>
Public Class DatabaseTests
    Inherits ScreenTest

    Public Sub New(ByVal db As StandIn)
        MyBase.New(db)
    End Sub

    <Fact>
    Public Sub ChangingOrDeletingAnItemThatIsGoneFails()
        Dim items As New AdvancedBusinessSolution.ABSDataSet.InventoryDataTable
        Dim adapter As New AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter
        items.AddInventoryRow(items.NewInventoryRow())
        adapter.Update(items)
        ' Removes the row behind the adapter, so the next update and the delete match no row and
        ' ADO.NET raises DBConcurrencyException.
        db.Query("DELETE FROM Inventory WHERE ItemID = @p0", items(0).ItemID)
        items(0).ItemNumber = "Gone"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(items(0)))
        ' Undoes the failed edit so the same row can be tried again as a delete.
        items.RejectChanges()
        items(0).Delete()
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(items))
    End Sub

    <Fact>
    Public Sub SpBillingPutsEachAgeInOneGroupAndRunsTheSameTwice()
        Dim buyer As Integer = Convert.ToInt32(db.Scalar("INSERT INTO Customers (Name) VALUES ('Aged'); SELECT SCOPE_IDENTITY()"))
        ' Ages sit on both sides of each 30-day boundary, such as 29 and 30 or 59 and 60, with 400
        ' far past the last one.
        Dim ages As Integer() = {0, 29, 30, 59, 60, 89, 90, 119, 120, 400}
        Dim ids As New Dictionary(Of Integer, Integer)
        For Each age As Integer In ages.Concat({1, 2})
            ids(age) = Convert.ToInt32(db.Scalar("INSERT INTO Invoices (CustomerID, [Date], SubTotal, Tax, InvoiceTotal) VALUES (@p0, @p1, 30.30, 0, 30.30); SELECT SCOPE_IDENTITY()", buyer, Date.Now.AddDays(-age)))
        Next
        ' Invoice 1 is paid 10.10 plus 20.20, the full 30.30, so it appears in no group. Invoice 2
        ' is paid 30.29 and still owes 0.01, so it stays in BillingCurrent.
        db.Query("INSERT INTO Payments (InvoiceID, Payment) VALUES (@p0, 10.10), (@p0, 20.20), (@p1, 30.29)", ids(1), ids(2))
        Dim groups As String() = {"BillingCurrent", "Billing30", "Billing60", "Billing90", "Billing120"}
        Dim expected As Integer()() = {New Integer() {ids(0), ids(29), ids(2)}, New Integer() {ids(30), ids(59)}, New Integer() {ids(60), ids(89)}, New Integer() {ids(90), ids(119)}, New Integer() {ids(120), ids(400)}}
        ' Running spBilling twice and getting the same groups shows that a rerun neither
        ' duplicates nor drops rows.
        For run As Integer = 1 To 2
            db.Query("spBilling")
            For i As Integer = 0 To 4
                Dim billed = db.Query("SELECT InvoiceID FROM " & groups(i)).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToInt32(r(0)))
                Assert.Equal(expected(i).OrderBy(Function(id) id), billed.OrderBy(Function(id) id))
            Next
        Next
    End Sub
End Class
