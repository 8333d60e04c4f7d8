''' <summary>
''' Drives the invoice edit and delete screens as a user would, from the main menu through row
''' clicks, typed cells and button presses, then checks the database with SQL. Each test seeds its
''' own customer and invoices through the helpers, including another invoice whose lines must stay
''' out of totals or survive the delete.
''' </summary>
Public Class InvoiceTests
    Inherits ScreenTest

    Public Sub New(ByVal db As StandIn)
        MyBase.New(db)
    End Sub

    ''' <summary>
    ''' Lines come as pairs of quantity and price, and each pair's ItemID is its starting index. So
    ''' Invoice(b, 2, 2D, 3, 3D) adds ItemID 0 (2 at 2) and ItemID 2 (3 at 3). The header starts
    ''' with zero totals.
    ''' </summary>
    Private Function Invoice(ByVal customer As Integer, ByVal ParamArray lines() As Decimal) As Integer
        Dim id As Integer = Convert.ToInt32(db.Scalar("INSERT INTO Invoices (CustomerID, [Date], SubTotal, Tax, InvoiceTotal) VALUES (@p0, @p1, 0, 0, 0); SELECT SCOPE_IDENTITY()", customer, Date.Today))
        For i As Integer = 0 To lines.Length - 1 Step 2
            db.Query("INSERT INTO InvoiceDetails (CustomerID, InvoiceID, ItemID, ItemNumber, Description, Units, Qty, Price) VALUES (@p0, @p1, @p2, 'N', 'D', 'u', @p3, @p4)", customer, id, i, lines(i), lines(i + 1))
        Next
        Return id
    End Function

    Private Function Customer() As Integer
        Return Convert.ToInt32(db.Scalar("INSERT INTO Customers (Name) VALUES (@p0); SELECT SCOPE_IDENTITY()", "Buyer"))
    End Function

    Private Function Totals(ByVal id As Integer) As Decimal()
        ' Returns the stored SubTotal, Tax and InvoiceTotal in that order, matching the arrays the
        ' tests compare against.
        Return db.Query("SELECT SubTotal, Tax, InvoiceTotal FROM Invoices WHERE InvoiceID = @p0", id).Rows(0).ItemArray.Select(Function(v) Convert.ToDecimal(v)).ToArray()
    End Function

    ''' <summary>Opens the invoice from the list screen as a user clicks its row.</summary>
    Private Sub ClickInvoice(ByVal grid As DataGridView, ByVal id As Integer)
        ' Clicks the first cell of the row at which id appears in the grid's InvoiceID column.
        ClickCell(grid, Column(grid, "InvoiceID").IndexOf(id), 0)
    End Sub

    ''' <summary>Types a line into the grid's new row, cell by cell, then leaves the row.</summary>
    Private Sub TypeLine(ByVal grid As DataGridView, ByVal ParamArray cells() As String)
        ' The new row's index is taken once, because editing that row makes it an ordinary row and
        ' the grid adds a fresh new row below it.
        Dim row As Integer = grid.NewRowIndex
        For column As Integer = 0 To cells.Length - 1
            If cells(column) Is Nothing Then Continue For
            grid.CurrentCell = grid.Rows(row).Cells(column)
            grid.BeginEdit(True)
            grid.EditingControl.Text = cells(column)
            grid.EndEdit()
        Next
        ' Moving to row 0 leaves the typed row so it is committed, and DoEvents runs the events
        ' this raises.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub EditInvoiceSavesTypedLinesWithTaxAndLeavesOtherInvoicesLinesOut()
        Dim buyer As Integer = Customer()
        ' Another invoice of the same customer, with a line of 10 at 10. If its lines were
        ' counted, the subtotal would be 125.
        Invoice(buyer, 10, 10D)
        Dim id As Integer = Invoice(buyer)
        Click(MainMenu().LinkLabel17)
        ClickInvoice(Opened(Of AdvancedBusinessSolution.EditInvoice)().InvoicesDataGridView, id)
        Dim details = Opened(Of AdvancedBusinessSolution.EditInvoiceDetails)()
        TypeLine(details.InvoiceDetailsDataGridView, CStr(buyer), Nothing, "1", "W-1", "Widget", "each", "2", "10")
        TypeLine(details.InvoiceDetailsDataGridView, CStr(buyer), Nothing, "2", "G-1", "Gadget", "each", "1", "5")
        Assert.Equal("Saved", AnswerMessage(Sub() Press(details.Button1)))
        ' The subtotal is 2×10 + 1×5 = 25, the tax of 1.5 is 6% of it, and the total is 26.5.
        Assert.Equal({25D, 1.5D, 26.5D}, Totals(id))
        Assert.Equal(2L, Convert.ToInt64(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE InvoiceID = @p0", id)))
    End Sub

    <Fact>
    Public Sub EditInvoiceTaxExemptSavesNoTax()
        Dim buyer As Integer = Customer()
        ' The other invoice's line of 7 at 100 would add 700 if it leaked in. The edited invoice
        ' is 3 at 4, which is 12.
        Invoice(buyer, 7, 100D)
        Dim id As Integer = Invoice(buyer, 3, 4D)
        Click(MainMenu().LinkLabel17)
        ClickInvoice(Opened(Of AdvancedBusinessSolution.EditInvoice)().InvoicesDataGridView, id)
        Dim details = Opened(Of AdvancedBusinessSolution.EditInvoiceDetails)()
        details.TaxExemptCheck.Checked = True
        Assert.Equal("Saved", AnswerMessage(Sub() Press(details.Button1)))
        Assert.Equal({12D, 0D, 12D}, Totals(id))
    End Sub

    <Fact>
    Public Sub DeleteInvoiceRemovesTheClickedInvoiceAndItsLinesOnly()
        Dim buyer As Integer = Customer()
        Dim kept As Integer = Invoice(buyer, 1, 1D)
        ' Two lines, with ItemID 0 and 2, so the delete must remove more than one detail row.
        Dim removed As Integer = Invoice(buyer, 2, 2D, 3, 3D)
        Click(MainMenu().LinkLabel18)
        Dim list As DataGridView = Opened(Of AdvancedBusinessSolution.DeleteInvoice)().InvoicesDataGridView
        ClickInvoice(list, removed)
        Dim details = Opened(Of AdvancedBusinessSolution.DeleteInvoiceDetails)()
        Assert.Equal(CStr(removed), details.InvoiceIDTextBox.Text)
        Assert.Equal("Deleted", AnswerMessage(Sub() Press(details.Button1)))
        Assert.Equal(0L, Convert.ToInt64(db.Scalar("SELECT COUNT(*) FROM Invoices WHERE InvoiceID = @p0", removed)))
        Assert.Equal(0L, Convert.ToInt64(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE InvoiceID = @p0", removed)))
        Assert.Equal(1L, Convert.ToInt64(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE InvoiceID = @p0", kept)))
        ' A delete the database does not carry out, as when the invoice is already gone, says why and takes the invoice and its lines back, so pressing again tries again.
        ClickInvoice(list, kept)
        details = Opened(Of AdvancedBusinessSolution.DeleteInvoiceDetails)()
        ' Only the header goes and the kept invoice's line stays, so the screen's delete finds
        ' nothing to remove.
        db.Query("DELETE FROM Invoices WHERE InvoiceID = @p0", kept)
        Assert.Contains("Concurrency", AnswerMessage(Sub() Press(details.Button1)))
        Assert.False(details.IsDisposed)
        Assert.Equal(1, Column(details.InvoiceDetailsDataGridView, "ItemID").Count)
        Assert.Contains("Concurrency", AnswerMessage(Sub() Press(details.Button1)))
    End Sub
End Class
