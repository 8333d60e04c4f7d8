''' <summary>
''' Tests the customer, invoice and payment screens end to end. Each test seeds its own rows through
''' db, opens a screen by a main-menu link, works the screen's controls with the Screens helpers and
''' answers its message box, then reads the database back. The db fixture is shared by every test of
''' the class, so tests find rows by the ids or names they seeded, never by position.
''' </summary>
Public Class CustomerTests
    Inherits ScreenTest

    Public Sub New(ByVal db As StandIn)
        MyBase.New(db)
    End Sub

    Private Function Customer(ByVal name As String) As Integer
        ' Inserts a customer with a fixed city and returns its new CustomerID. SCOPE_IDENTITY
        ' comes back as a decimal, hence the Int32 conversion.
        Return Convert.ToInt32(db.Scalar("INSERT INTO Customers (Name, City) VALUES (@p0, 'Springfield'); SELECT SCOPE_IDENTITY()", name))
    End Function

    Private Function Invoice(ByVal customerID As Integer) As Integer
        ' Adds an invoice dated today with zero totals for the customer and returns its InvoiceID,
        ' so the customer has a row that references it.
        Return Convert.ToInt32(db.Scalar("INSERT INTO Invoices (CustomerID, [Date], SubTotal, Tax, InvoiceTotal) VALUES (@p0, @p1, 0, 0, 0); SELECT SCOPE_IDENTITY()", customerID, Date.Today))
    End Function

    Private Function Count(ByVal sql As String, ParamArray values() As Object) As Long
        ' COUNT(*) comes back as an Integer; widening it to Long lets the asserts compare it with
        ' 1L and 0L.
        Return Convert.ToInt64(db.Scalar(sql, values))
    End Function

    ''' <summary>Makes the row of the grid whose column holds the value current, as a click on it does.</summary>
    Private Sub Pick(ByVal grid As DataGridView, ByVal column As String, ByVal value As Object)
        ' Column skips the grid's new row, so the index matches grid rows. IndexOf compares with
        ' Equals, so the value must be of the column's own type. A value that no row holds gives
        ' -1, and the next line then throws.
        Dim row As Integer = Screens.Column(grid, column).IndexOf(value)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub CustomersListsTheStoredCustomers()
        Customer("Listed Person")
        Click(MainMenu().LinkLabel1)
        Assert.Contains("Listed Person", Column(Opened(Of AdvancedBusinessSolution.MainCustomerMenu)().CustomersDataGridView, "Name"))
    End Sub

    <Fact>
    Public Sub AddNewCustomerStoresTheCustomer()
        Customer("Existing")
        Click(MainMenu().LinkLabel5)
        Dim screen = Opened(Of AdvancedBusinessSolution.AddCustomer)()
        ' Starts a new record first, so the typed fields fill a fresh row instead of overwriting
        ' the current customer, as the Existing check below confirms.
        screen.BindingNavigatorAddNewItem.PerformClick()
        Type(screen.NameTextBox, "Dave Brown")
        Type(screen.CityTextBox, "Shelbyville")
        Type(screen.StateTextBox, "IL")
        Type(screen.ZipTextBox, "62565")
        Assert.Equal("Saved", AnswerMessage(Sub() screen.CustomersBindingNavigatorSaveItem.PerformClick()))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Customers WHERE Name = @p0 AND City = @p1 AND State = @p2 AND Zip = 62565", "Dave Brown", "Shelbyville", "IL"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Customers WHERE Name = @p0", "Existing"))
    End Sub

    <Fact>
    Public Sub EditCustomerSavesTheChangedCell()
        Dim id As Integer = Customer("Before")
        Click(MainMenu().LinkLabel6)
        Dim screen = Opened(Of AdvancedBusinessSolution.EditCustomer)()
        Dim grid As DataGridView = screen.CustomersDataGridView
        Pick(grid, "CustomerID", id)
        ' Moves to the Name cell of the picked row and edits it through the editing control.
        ' EndEdit commits the edit, so the bound row holds the new name before the save.
        grid.CurrentCell = grid.CurrentRow.Cells("Name")
        grid.BeginEdit(True)
        grid.EditingControl.Text = "After"
        grid.EndEdit()
        Assert.Equal("Saved", AnswerMessage(Sub() Press(screen.Button1)))
        Assert.Equal("After", db.Scalar("SELECT Name FROM Customers WHERE CustomerID = @p0", id))
    End Sub

    <Fact>
    Public Sub DeleteCustomerDeletesTheChosenCustomerButNotOneWithInvoices()
        ' This customer gets an invoice, so deleting it breaks the invoice's foreign key and must
        ' fail.
        Dim kept As Integer = Customer("Has Invoice")
        Invoice(kept)
        Dim removed As Integer = Customer("No Invoice")
        Click(MainMenu().LinkLabel7)
        Dim screen = Opened(Of AdvancedBusinessSolution.DeleteCustomer)()
        Pick(screen.CustomersDataGridView, "CustomerID", kept)
        Assert.Contains("FOREIGN KEY", AnswerMessage(Sub() Press(screen.Button1)))
        ' A failed delete leaves the screen open and the customer stored, and the next steps prove
        ' that a later delete on the same screen still works.
        Assert.False(screen.IsDisposed)
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Customers WHERE CustomerID = @p0", kept))
        Pick(screen.CustomersDataGridView, "CustomerID", removed)
        Assert.Equal("Deleted", AnswerMessage(Sub() Press(screen.Button1)))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM Customers WHERE CustomerID = @p0", removed))
    End Sub

    <Fact>
    Public Sub AddNewInvoiceMakesAnInvoiceForTheChosenCustomerAndOpensIt()
        ' A second customer makes the pick matter, because the invoice must belong to the chosen
        ' row.
        Customer("Other")
        Dim id As Integer = Customer("Buyer")
        Click(MainMenu().LinkLabel16)
        Dim screen = Opened(Of AdvancedBusinessSolution.MainCustomerMenu)()
        Pick(screen.CustomersDataGridView, "CustomerID", id)
        Press(screen.Button1)
        Dim details = Opened(Of AdvancedBusinessSolution.EditInvoiceDetails)()
        Dim row As DataRow = db.Query("SELECT InvoiceID, [Date], InvoiceTotal FROM Invoices WHERE CustomerID = @p0", id).Rows(0)
        Assert.Equal(CStr(row("InvoiceID")), details.InvoiceIDTextBox.Text)
        Assert.Equal(Date.Today, CDate(row("Date")).Date)
        Assert.Equal(0D, Convert.ToDecimal(row("InvoiceTotal")))
    End Sub

    <Fact>
    Public Sub InvoiceListShowsTheInvoicesAndEnterPaymentStoresAPayment()
        Dim buyer As Integer = Customer("Payer")
        Dim id As Integer = Invoice(buyer)
        Click(MainMenu().LinkLabel2)
        Dim list = Opened(Of AdvancedBusinessSolution.InvoiceList)()
        Assert.Contains(CObj(id), Column(list.InvoicesDataGridView, "InvoiceID"))
        Press(list.Button1)
        Dim payment = Opened(Of AdvancedBusinessSolution.EnterPayment)()
        payment.BindingNavigatorAddNewItem.PerformClick()
        Type(payment.InvoiceIDTextBox, CStr(id))
        Type(payment.CustomerIDTextBox, CStr(buyer))
        Type(payment.PaymentTextBox, "12.50")
        Type(payment.PaymentTypeTextBox, "Check")
        Assert.Equal("Saved", AnswerMessage(Sub() payment.PaymentsBindingNavigatorSaveItem.PerformClick()))
        Dim row As DataRow = db.Query("SELECT CustomerID, Payment, PaymentType FROM Payments WHERE InvoiceID = @p0", id).Rows(0)
        ' Each column is converted to a fixed type before the comparison, so the database's
        ' numeric types do not upset the Equals check on boxed values.
        Assert.Equal({CObj(buyer), CObj(12.5D), CObj("Check")}, {CObj(Convert.ToInt32(row(0))), CObj(Convert.ToDecimal(row(1))), row(2)})
    End Sub
End Class
