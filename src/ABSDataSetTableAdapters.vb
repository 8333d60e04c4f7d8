Namespace ABSDataSetTableAdapters

    ''' <summary>
    ''' Shared plumbing of the table adapters: a SqlDataAdapter on My.Settings.ABSConnectionString
    ''' that selects the typed table's stored columns, and writes added, changed and deleted rows
    ''' keyed on the given columns. An identity column is left to the database and read back.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Maps a column's .NET type to the SQL type of its parameter; a column of any other type,
        ''' such as Boolean or Double, makes NewParameter throw KeyNotFoundException when the
        ''' adapter is first built.
        ''' </summary>
        Private Shared ReadOnly SqlTypes As New Dictionary(Of Type, SqlDbType) From {
            {GetType(Integer), SqlDbType.Int}, {GetType(Decimal), SqlDbType.Decimal},
            {GetType(Date), SqlDbType.DateTime}, {GetType(String), SqlDbType.NVarChar}}

        ''' <summary>
        ''' A fresh instance of the typed table, read only for its name and columns; the rows go
        ''' into whatever table each call is given.
        ''' </summary>
        Private ReadOnly template As DataTable
        ''' <summary>
        ''' Columns that pick a row in UPDATE and DELETE, compared by their original values;
        ''' Billing30 to Billing120 pass none, and with none the adapter can only read.
        ''' </summary>
        Private ReadOnly keyColumns() As String
        ''' <summary>
        ''' Built on first use by the Adapter property and then kept, so every call on this instance
        ''' shares one adapter and one connection.
        ''' </summary>
        Private _adapter As SqlClient.SqlDataAdapter

        Protected Sub New(ByVal template As DataTable, ByVal ParamArray keyColumns() As String)
            Me.template = template
            Me.keyColumns = keyColumns
        End Sub

        ''' <summary>When True, Fill empties the table before it loads the rows.</summary>
        Public Property ClearBeforeFill As Boolean = True

        Private ReadOnly Property Adapter As SqlClient.SqlDataAdapter
            Get
                If _adapter Is Nothing Then _adapter = BuildAdapter()
                Return _adapter
            End Get
        End Property

        Private Function BuildAdapter() As SqlClient.SqlDataAdapter
            ' All four commands share this connection; SqlDataAdapter opens it for each Fill or
            ' Update and closes it again when it found it closed.
            Dim connection As New SqlClient.SqlConnection(My.Settings.ABSConnectionString)
            Dim insert As New SqlClient.SqlCommand("", connection)
            Dim update As New SqlClient.SqlCommand("", connection)
            Dim delete As New SqlClient.SqlCommand("", connection)
            Dim selected As New List(Of String), inserted As New List(Of String), assignments As New List(Of String), keys As New List(Of String)
            Dim identity As String = Nothing
            For Each column As DataColumn In template.Columns
                ' A computed column exists only in the DataSet, so it is left out of every
                ' command.
                If column.Expression <> "" Then Continue For
                selected.Add("[" & column.ColumnName & "]")
                ' An identity column is read but never written, because the database assigns it;
                ' if several columns were AutoIncrement, identity would keep the last one.
                If column.AutoIncrement Then
                    identity = column.ColumnName
                Else
                    inserted.Add("[" & column.ColumnName & "]")
                    ' Every written column is assigned, key columns included, so changing a key
                    ' value in the row moves the stored row to the new key.
                    assignments.Add("[" & column.ColumnName & "] = @" & column.ColumnName)
                    ' Insert and update each get their own parameter objects, since a SqlParameter
                    ' can belong to only one collection; both send the row's current values.
                    insert.Parameters.Add(NewParameter(column.ColumnName, column, DataRowVersion.Current))
                    update.Parameters.Add(NewParameter(column.ColumnName, column, DataRowVersion.Current))
                End If
            Next
            ' This text is also the base that FillWhere appends its WHERE clause to and the
            ' refresh run after an insert.
            Dim selectSql As String = "SELECT " & String.Join(", ", selected) & " FROM [" & template.TableName & "]"
            Dim adapter As New SqlClient.SqlDataAdapter(selectSql, connection)
            ' With no key columns only the select command is set, which is all an adapter that
            ' offers just Fill needs.
            If keyColumns.Length = 0 Then Return adapter
            For Each key As String In keyColumns
                ' Keys are matched on the values the row had when it was read, so an edited key
                ' still finds the stored row; each key adds one AND term.
                keys.Add("[" & key & "] = @Original_" & key)
                update.Parameters.Add(NewParameter("Original_" & key, template.Columns(key), DataRowVersion.Original))
                delete.Parameters.Add(NewParameter("Original_" & key, template.Columns(key), DataRowVersion.Original))
            Next
            ' The VALUES list is the column list with brackets turned into parameter names:
            ' [Name], [Phone] becomes @Name, @Phone, matching the parameters added above.
            insert.CommandText = "INSERT INTO [" & template.TableName & "] (" & String.Join(", ", inserted) & ") VALUES (" &
                String.Join(", ", inserted).Replace("[", "@").Replace("]", "") & ")"
            ' The trailing select returns the new row, whose values SqlDataAdapter copies back
            ' into the DataRow, so after Update the row holds the identity the database gave;
            ' MainCustomerMenu reads InvoiceID this way.
            If identity IsNot Nothing Then insert.CommandText &= "; " & selectSql & " WHERE ([" & identity & "] = SCOPE_IDENTITY())"
            ' Only key columns are in the WHERE, so an update overwrites whatever the stored row
            ' holds; none of the other columns is checked against its original value.
            update.CommandText = "UPDATE [" & template.TableName & "] SET " & String.Join(", ", assignments) & " WHERE " & String.Join(" AND ", keys)
            delete.CommandText = "DELETE FROM [" & template.TableName & "] WHERE " & String.Join(" AND ", keys)
            adapter.InsertCommand = insert
            adapter.UpdateCommand = update
            adapter.DeleteCommand = delete
            Return adapter
        End Function

        Private Shared Function NewParameter(ByVal name As String, ByVal column As DataColumn, ByVal version As DataRowVersion) As SqlClient.SqlParameter
            Dim parameter As New SqlClient.SqlParameter("@" & name, SqlTypes(column.DataType), 0, column.ColumnName)
            parameter.SourceVersion = version
            Return parameter
        End Function

        ''' <summary>Loads the rows that the filter (a WHERE clause, or nothing) picks.</summary>
        Protected Function FillWhere(ByVal table As DataTable, ByVal filter As String, ByVal ParamArray parameters() As SqlClient.SqlParameter) As Integer
            ' A separate command on the adapter's connection keeps the shared select unchanged;
            ' FillByItemID, for instance, runs the table's select followed by WHERE ([ItemID] =
            ' @ItemID).
            Dim command As New SqlClient.SqlCommand(Adapter.SelectCommand.CommandText & filter, Adapter.SelectCommand.Connection)
            command.Parameters.AddRange(parameters)
            ' With ClearBeforeFill off, rows are loaded on top of the existing ones; if the table
            ' has a primary key, rows already present are refreshed rather than added twice.
            If ClearBeforeFill Then table.Clear()
            ' Mono's DataGridView takes the first row that reaches an empty list it shows for the
            ' user's new row and loses the rows, so the grids showing the table let go of it while
            ' it fills, and bind to it again after.
            Dim grids As List(Of DataGridView) = GridsShowing(table)
            ' The old sources are kept in the same order as the grids, so each grid gets its own
            ' back by index.
            Dim sources As List(Of Object) = grids.Select(Function(grid) grid.DataSource).ToList()
            grids.ForEach(Sub(grid) grid.DataSource = Nothing)
            Dim count As Integer = New SqlClient.SqlDataAdapter(command).Fill(table)
            For i As Integer = 0 To grids.Count - 1
                grids(i).DataSource = sources(i)
            Next
            Return count
        End Function

        ''' <summary>
        ''' Walks every control of every open form depth-first with an explicit stack, keeping grids
        ''' bound through a BindingSource whose list is a DataView of this table; a grid bound
        ''' straight to a DataTable is not found.
        ''' </summary>
        Private Shared Function GridsShowing(ByVal table As DataTable) As List(Of DataGridView)
            Dim grids As New List(Of DataGridView)
            Dim controls As New Stack(Of Control)(Application.OpenForms.Cast(Of Control)())
            Do While controls.Count > 0
                Dim control As Control = controls.Pop()
                For Each child As Control In control.Controls
                    controls.Push(child)
                Next
                Dim grid As DataGridView = TryCast(control, DataGridView)
                Dim source As BindingSource = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, BindingSource))
                Dim view As DataView = If(source Is Nothing, Nothing, TryCast(source.List, DataView))
                ' Is compares references, so a grid showing another instance of the same typed
                ' table is left alone.
                If view IsNot Nothing AndAlso view.Table Is table Then grids.Add(grid)
            Loop
            Return grids
        End Function

        ''' <summary>
        ''' Sends each added, changed or deleted row with the matching command and returns how many
        ''' rows were written; SqlDataAdapter accepts each row's changes once it succeeds.
        ''' </summary>
        Protected Function UpdateRows(ByVal table As DataTable) As Integer
            Return Adapter.Update(table)
        End Function

        ''' <summary>
        ''' Writes only this row, leaving other pending changes in its table unsent; DeleteCustomer
        ''' uses this to delete one customer.
        ''' </summary>
        Protected Function UpdateRows(ByVal row As DataRow) As Integer
            Return Adapter.Update(New DataRow() {row})
        End Function
    End Class

    Public Class CustomersTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.CustomersDataTable, "CustomerID")
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.CustomersDataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function

        Public Function Update(ByVal dataTable As ABSDataSet.CustomersDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function

        Public Function Update(ByVal dataRow As DataRow) As Integer
            Return UpdateRows(dataRow)
        End Function
    End Class

    Public Class InventoryTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.InventoryDataTable, "ItemID")
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.InventoryDataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function

        Public Function FillByItemID(ByVal dataTable As ABSDataSet.InventoryDataTable, ByVal ItemID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE ([ItemID] = @ItemID)", New SqlClient.SqlParameter("@ItemID", ItemID))
        End Function

        ''' <summary>The items whose ItemNumber equals the text.</summary>
        Public Function FillByitemnumbersearch(ByVal dataTable As ABSDataSet.InventoryDataTable, ByVal ItemNumber As String) As Integer
            ' An exact match: no wildcard is added, so part of an item number finds nothing.
            Return FillWhere(dataTable, " WHERE ([ItemNumber] = @ItemNumber)", New SqlClient.SqlParameter("@ItemNumber", ItemNumber))
        End Function

        Public Function Update(ByVal dataTable As ABSDataSet.InventoryDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function

        Public Function Update(ByVal dataRow As DataRow) As Integer
            Return UpdateRows(dataRow)
        End Function
    End Class

    Public Class InvoicesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.InvoicesDataTable, "InvoiceID")
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.InvoicesDataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function

        Public Function FillByInvoiceID(ByVal dataTable As ABSDataSet.InvoicesDataTable, ByVal InvoiceID As Integer) As Integer
            Return FillWhere(dataTable, " WHERE ([InvoiceID] = @InvoiceID)", New SqlClient.SqlParameter("@InvoiceID", InvoiceID))
        End Function

        Public Function Update(ByVal dataTable As ABSDataSet.InvoicesDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function

        Public Function Update(ByVal dataRow As DataRow) As Integer
            Return UpdateRows(dataRow)
        End Function
    End Class

    Public Class InvoiceDetailsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' The key is the pair, so a detail row is updated or deleted by its invoice and item
            ' together; two detail rows with the same pair would both be hit by either one's
            ' update or delete.
            MyBase.New(New ABSDataSet.InvoiceDetailsDataTable(True), "InvoiceID", "ItemID")
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.InvoiceDetailsDataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function

        Public Function Update(ByVal dataTable As ABSDataSet.InvoiceDetailsDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function
    End Class

    Public Class PaymentsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Every listed column is part of the key, so a payment is found by all five values;
            ' two payments with the same values would both be updated or deleted by a change to
            ' one.
            MyBase.New(New ABSDataSet.PaymentsDataTable, "InvoiceID", "CustomerID", "Payment", "PaymentDate", "PaymentType")
        End Sub

        Public Function Update(ByVal dataTable As ABSDataSet.PaymentsDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function
    End Class

    Public Class BillingCurrentTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.BillingCurrentDataTable, "InvoiceID")
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.BillingCurrentDataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function

        Public Function Update(ByVal dataTable As ABSDataSet.BillingCurrentDataTable) As Integer
            Return UpdateRows(dataTable)
        End Function
    End Class

    Public Class Billing30TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.Billing30DataTable)
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.Billing30DataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function
    End Class

    Public Class Billing60TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.Billing60DataTable)
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.Billing60DataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function
    End Class

    Public Class Billing90TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.Billing90DataTable)
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.Billing90DataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function
    End Class

    Public Class Billing120TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(New ABSDataSet.Billing120DataTable)
        End Sub

        Public Function Fill(ByVal dataTable As ABSDataSet.Billing120DataTable) As Integer
            Return FillWhere(dataTable, "")
        End Function
    End Class

    ''' <summary>No job fills the daily sales; the main menu's designer sets ClearBeforeFill.</summary>
    Public Class DailySalesTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class

    ''' <summary>No job fills accounts receivable; the main menu's designer sets ClearBeforeFill.</summary>
    Public Class AccountsReceivableTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class
End Namespace
