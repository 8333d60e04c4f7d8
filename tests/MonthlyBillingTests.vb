''' <summary>
''' Seeds five unpaid invoices of different ages and one paid one, then opens the monthly billing
''' screen from the main menu. It checks each of the screen's five textbox-and-grid groups and the
''' five billing sources, then saves a name edit through the navigator.
''' </summary>
Public Class MonthlyBillingTests
    Inherits ScreenTest

    Public Sub New(ByVal db As StandIn)
        MyBase.New(db)
    End Sub

    ''' <summary>An invoice of a new customer, the given days old, with one line of its total.</summary>
    Private Function Invoice(ByVal daysOld As Integer, ByVal total As Decimal) As Integer
        Dim buyer As Integer = Convert.ToInt32(db.Scalar("INSERT INTO Customers (Name, Address, City, State, Zip) VALUES (@p0, 'Main St', 'Springfield', 'IL', 62701); SELECT SCOPE_IDENTITY()", "Owes " & daysOld))
        ' The date lies daysOld days back, and @p2 fills both SubTotal and InvoiceTotal, so the
        ' tax is zero.
        Dim id As Integer = Convert.ToInt32(db.Scalar("INSERT INTO Invoices (CustomerID, [Date], SubTotal, Tax, InvoiceTotal) VALUES (@p0, @p1, @p2, 0, @p2); SELECT SCOPE_IDENTITY()", buyer, Date.Today.AddDays(-daysOld), total))
        db.Query("INSERT INTO InvoiceDetails (CustomerID, InvoiceID, ItemID, ItemNumber, Description, Units, Qty, Price) VALUES (@p0, @p1, 1, 'N', 'D', 'u', 1, @p2)", buyer, id, total)
        Return id
    End Function

    <Fact>
    Public Sub MonthlyBillingShowsOwedInvoicesByAgeWithTheirLinesAndSavesCurrentEdits()
        ' Ages run youngest first, one for each group, in the order the groups array lists them.
        Dim ids As Integer() = {Invoice(5, 10D), Invoice(45, 20D), Invoice(75, 30D), Invoice(100, 40D), Invoice(150, 50D)}
        Dim paid As Integer = Invoice(10, 60D)
        ' A payment of 60 settles this invoice's total of 60, so it must appear in no group.
        db.Query("INSERT INTO Payments (InvoiceID, Payment, PaymentDate, PaymentType) VALUES (@p0, 60, @p1, 'Cash')", paid, Date.Today)
        Click(MainMenu().LinkLabel14)
        Dim screen = Opened(Of AdvancedBusinessSolution.MonthlyBilling)()
        Assert.True(screen.Visible)
        Dim groups = {Tuple.Create(screen.InvoiceIDTextBox, screen.InvoiceDetailsDataGridView), Tuple.Create(screen.InvoiceIDTextBox1, screen.InvoiceDetailsDataGridView1),
                      Tuple.Create(screen.InvoiceIDTextBox2, screen.InvoiceDetailsDataGridView2), Tuple.Create(screen.InvoiceIDTextBox3, screen.InvoiceDetailsDataGridView3),
                      Tuple.Create(screen.InvoiceIDTextBox4, screen.InvoiceDetailsDataGridView4)}
        For i As Integer = 0 To 4
            Assert.Equal(CStr(ids(i)), groups(i).Item1.Text)
            Assert.Equal({CObj(ids(i))}, Column(groups(i).Item2, "InvoiceID"))
        Next
        Dim billed = db.Query("SELECT InvoiceID FROM BillingCurrent UNION ALL SELECT InvoiceID FROM Billing30 UNION ALL SELECT InvoiceID FROM Billing60 UNION ALL SELECT InvoiceID FROM Billing90 UNION ALL SELECT InvoiceID FROM Billing120")
        ' Sorted lists are compared, so every unpaid invoice must appear exactly once across the
        ' five sources and the paid one not at all.
        Assert.Equal(ids.OrderBy(Function(id) id), billed.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToInt32(r(0))).OrderBy(Function(id) id))

        Type(screen.NameTextBox, "Renamed")
        screen.BillingCurrentBindingNavigatorSaveItem.PerformClick()
        ' The new name is read back from BillingCurrent for the 5-day invoice.
        Assert.Equal("Renamed", db.Scalar("SELECT Name FROM BillingCurrent WHERE InvoiceID = @p0", ids(0)))
    End Sub
End Class
