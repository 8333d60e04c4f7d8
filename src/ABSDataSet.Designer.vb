'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ABSDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ABSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCustomers As CustomersDataTable
    
    Private tableInventory As InventoryDataTable
    
    Private tableInvoices As InvoicesDataTable
    
    Private tablePayments As PaymentsDataTable
    
    Private tableClosedInvoices As ClosedInvoicesDataTable
    
    Private tableDailySales As DailySalesDataTable
    
    Private tableBillingCurrent As BillingCurrentDataTable
    
    Private tableBilling30 As Billing30DataTable
    
    Private tableBilling60 As Billing60DataTable
    
    Private tableBilling90 As Billing90DataTable
    
    Private tableBilling120 As Billing120DataTable
    
    Private tableAccountsReceivable As AccountsReceivableDataTable
    
    Private tableInvoiceDetails As InvoiceDetailsDataTable
    
    Private relationFK_Invoices_Customers As Global.System.Data.DataRelation
    
    Private relationFK_Customers_ClosedInvoices As Global.System.Data.DataRelation
    
    Private relationFK_Invoices_InvoiceDetails As Global.System.Data.DataRelation
    
    Private relationBillingCurrent_InvoiceDetails As Global.System.Data.DataRelation
    
    Private relationBilling30_InvoiceDetails As Global.System.Data.DataRelation
    
    Private relationBilling60_InvoiceDetails As Global.System.Data.DataRelation
    
    Private relationBilling90_InvoiceDetails As Global.System.Data.DataRelation
    
    Private relationBilling120_InvoiceDetails As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("Invoices")) Is Nothing) Then
                MyBase.Tables.Add(New InvoicesDataTable(ds.Tables("Invoices")))
            End If
            If (Not (ds.Tables("Payments")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentsDataTable(ds.Tables("Payments")))
            End If
            If (Not (ds.Tables("ClosedInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New ClosedInvoicesDataTable(ds.Tables("ClosedInvoices")))
            End If
            If (Not (ds.Tables("DailySales")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesDataTable(ds.Tables("DailySales")))
            End If
            If (Not (ds.Tables("BillingCurrent")) Is Nothing) Then
                MyBase.Tables.Add(New BillingCurrentDataTable(ds.Tables("BillingCurrent")))
            End If
            If (Not (ds.Tables("Billing30")) Is Nothing) Then
                MyBase.Tables.Add(New Billing30DataTable(ds.Tables("Billing30")))
            End If
            If (Not (ds.Tables("Billing60")) Is Nothing) Then
                MyBase.Tables.Add(New Billing60DataTable(ds.Tables("Billing60")))
            End If
            If (Not (ds.Tables("Billing90")) Is Nothing) Then
                MyBase.Tables.Add(New Billing90DataTable(ds.Tables("Billing90")))
            End If
            If (Not (ds.Tables("Billing120")) Is Nothing) Then
                MyBase.Tables.Add(New Billing120DataTable(ds.Tables("Billing120")))
            End If
            If (Not (ds.Tables("AccountsReceivable")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsReceivableDataTable(ds.Tables("AccountsReceivable")))
            End If
            If (Not (ds.Tables("InvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDetailsDataTable(ds.Tables("InvoiceDetails")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoices() As InvoicesDataTable
        Get
            Return Me.tableInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payments() As PaymentsDataTable
        Get
            Return Me.tablePayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClosedInvoices() As ClosedInvoicesDataTable
        Get
            Return Me.tableClosedInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DailySales() As DailySalesDataTable
        Get
            Return Me.tableDailySales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BillingCurrent() As BillingCurrentDataTable
        Get
            Return Me.tableBillingCurrent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Billing30() As Billing30DataTable
        Get
            Return Me.tableBilling30
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Billing60() As Billing60DataTable
        Get
            Return Me.tableBilling60
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Billing90() As Billing90DataTable
        Get
            Return Me.tableBilling90
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Billing120() As Billing120DataTable
        Get
            Return Me.tableBilling120
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountsReceivable() As AccountsReceivableDataTable
        Get
            Return Me.tableAccountsReceivable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvoiceDetails() As InvoiceDetailsDataTable
        Get
            Return Me.tableInvoiceDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ABSDataSet = CType(MyBase.Clone,ABSDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("Invoices")) Is Nothing) Then
                MyBase.Tables.Add(New InvoicesDataTable(ds.Tables("Invoices")))
            End If
            If (Not (ds.Tables("Payments")) Is Nothing) Then
                MyBase.Tables.Add(New PaymentsDataTable(ds.Tables("Payments")))
            End If
            If (Not (ds.Tables("ClosedInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New ClosedInvoicesDataTable(ds.Tables("ClosedInvoices")))
            End If
            If (Not (ds.Tables("DailySales")) Is Nothing) Then
                MyBase.Tables.Add(New DailySalesDataTable(ds.Tables("DailySales")))
            End If
            If (Not (ds.Tables("BillingCurrent")) Is Nothing) Then
                MyBase.Tables.Add(New BillingCurrentDataTable(ds.Tables("BillingCurrent")))
            End If
            If (Not (ds.Tables("Billing30")) Is Nothing) Then
                MyBase.Tables.Add(New Billing30DataTable(ds.Tables("Billing30")))
            End If
            If (Not (ds.Tables("Billing60")) Is Nothing) Then
                MyBase.Tables.Add(New Billing60DataTable(ds.Tables("Billing60")))
            End If
            If (Not (ds.Tables("Billing90")) Is Nothing) Then
                MyBase.Tables.Add(New Billing90DataTable(ds.Tables("Billing90")))
            End If
            If (Not (ds.Tables("Billing120")) Is Nothing) Then
                MyBase.Tables.Add(New Billing120DataTable(ds.Tables("Billing120")))
            End If
            If (Not (ds.Tables("AccountsReceivable")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsReceivableDataTable(ds.Tables("AccountsReceivable")))
            End If
            If (Not (ds.Tables("InvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDetailsDataTable(ds.Tables("InvoiceDetails")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomers = CType(MyBase.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableInventory = CType(MyBase.Tables("Inventory"),InventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventory) Is Nothing) Then
                Me.tableInventory.InitVars
            End If
        End If
        Me.tableInvoices = CType(MyBase.Tables("Invoices"),InvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoices) Is Nothing) Then
                Me.tableInvoices.InitVars
            End If
        End If
        Me.tablePayments = CType(MyBase.Tables("Payments"),PaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayments) Is Nothing) Then
                Me.tablePayments.InitVars
            End If
        End If
        Me.tableClosedInvoices = CType(MyBase.Tables("ClosedInvoices"),ClosedInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClosedInvoices) Is Nothing) Then
                Me.tableClosedInvoices.InitVars
            End If
        End If
        Me.tableDailySales = CType(MyBase.Tables("DailySales"),DailySalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDailySales) Is Nothing) Then
                Me.tableDailySales.InitVars
            End If
        End If
        Me.tableBillingCurrent = CType(MyBase.Tables("BillingCurrent"),BillingCurrentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBillingCurrent) Is Nothing) Then
                Me.tableBillingCurrent.InitVars
            End If
        End If
        Me.tableBilling30 = CType(MyBase.Tables("Billing30"),Billing30DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling30) Is Nothing) Then
                Me.tableBilling30.InitVars
            End If
        End If
        Me.tableBilling60 = CType(MyBase.Tables("Billing60"),Billing60DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling60) Is Nothing) Then
                Me.tableBilling60.InitVars
            End If
        End If
        Me.tableBilling90 = CType(MyBase.Tables("Billing90"),Billing90DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling90) Is Nothing) Then
                Me.tableBilling90.InitVars
            End If
        End If
        Me.tableBilling120 = CType(MyBase.Tables("Billing120"),Billing120DataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling120) Is Nothing) Then
                Me.tableBilling120.InitVars
            End If
        End If
        Me.tableAccountsReceivable = CType(MyBase.Tables("AccountsReceivable"),AccountsReceivableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountsReceivable) Is Nothing) Then
                Me.tableAccountsReceivable.InitVars
            End If
        End If
        Me.tableInvoiceDetails = CType(MyBase.Tables("InvoiceDetails"),InvoiceDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceDetails) Is Nothing) Then
                Me.tableInvoiceDetails.InitVars
            End If
        End If
        Me.relationFK_Invoices_Customers = Me.Relations("FK_Invoices_Customers")
        Me.relationFK_Customers_ClosedInvoices = Me.Relations("FK_Customers_ClosedInvoices")
        Me.relationFK_Invoices_InvoiceDetails = Me.Relations("FK_Invoices_InvoiceDetails")
        Me.relationBillingCurrent_InvoiceDetails = Me.Relations("BillingCurrent_InvoiceDetails")
        Me.relationBilling30_InvoiceDetails = Me.Relations("Billing30_InvoiceDetails")
        Me.relationBilling60_InvoiceDetails = Me.Relations("Billing60_InvoiceDetails")
        Me.relationBilling90_InvoiceDetails = Me.Relations("Billing90_InvoiceDetails")
        Me.relationBilling120_InvoiceDetails = Me.Relations("Billing120_InvoiceDetails")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ABSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ABSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomers = New CustomersDataTable()
        MyBase.Tables.Add(Me.tableCustomers)
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableInvoices = New InvoicesDataTable()
        MyBase.Tables.Add(Me.tableInvoices)
        Me.tablePayments = New PaymentsDataTable()
        MyBase.Tables.Add(Me.tablePayments)
        Me.tableClosedInvoices = New ClosedInvoicesDataTable()
        MyBase.Tables.Add(Me.tableClosedInvoices)
        Me.tableDailySales = New DailySalesDataTable()
        MyBase.Tables.Add(Me.tableDailySales)
        Me.tableBillingCurrent = New BillingCurrentDataTable()
        MyBase.Tables.Add(Me.tableBillingCurrent)
        Me.tableBilling30 = New Billing30DataTable()
        MyBase.Tables.Add(Me.tableBilling30)
        Me.tableBilling60 = New Billing60DataTable()
        MyBase.Tables.Add(Me.tableBilling60)
        Me.tableBilling90 = New Billing90DataTable()
        MyBase.Tables.Add(Me.tableBilling90)
        Me.tableBilling120 = New Billing120DataTable()
        MyBase.Tables.Add(Me.tableBilling120)
        Me.tableAccountsReceivable = New AccountsReceivableDataTable()
        MyBase.Tables.Add(Me.tableAccountsReceivable)
        Me.tableInvoiceDetails = New InvoiceDetailsDataTable(false)
        MyBase.Tables.Add(Me.tableInvoiceDetails)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Invoices_Customers", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoices.CustomerIDColumn})
        Me.tableInvoices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Customers_ClosedInvoices", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableClosedInvoices.CustomerIDColumn})
        Me.tableClosedInvoices.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Invoices_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableInvoices.InvoiceIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.InvoiceIDColumn})
        Me.tableInvoiceDetails.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Invoices_Customers = New Global.System.Data.DataRelation("FK_Invoices_Customers", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoices.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Invoices_Customers)
        Me.relationFK_Customers_ClosedInvoices = New Global.System.Data.DataRelation("FK_Customers_ClosedInvoices", New Global.System.Data.DataColumn() {Me.tableCustomers.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableClosedInvoices.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Customers_ClosedInvoices)
        Me.relationFK_Invoices_InvoiceDetails = New Global.System.Data.DataRelation("FK_Invoices_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableInvoices.InvoiceIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.InvoiceIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Invoices_InvoiceDetails)
        Me.relationBillingCurrent_InvoiceDetails = New Global.System.Data.DataRelation("BillingCurrent_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableBillingCurrent.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationBillingCurrent_InvoiceDetails)
        Me.relationBilling30_InvoiceDetails = New Global.System.Data.DataRelation("Billing30_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableBilling30.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationBilling30_InvoiceDetails)
        Me.relationBilling60_InvoiceDetails = New Global.System.Data.DataRelation("Billing60_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableBilling60.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationBilling60_InvoiceDetails)
        Me.relationBilling90_InvoiceDetails = New Global.System.Data.DataRelation("Billing90_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableBilling90.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationBilling90_InvoiceDetails)
        Me.relationBilling120_InvoiceDetails = New Global.System.Data.DataRelation("Billing120_InvoiceDetails", New Global.System.Data.DataColumn() {Me.tableBilling120.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableInvoiceDetails.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationBilling120_InvoiceDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePayments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClosedInvoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDailySales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBillingCurrent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBilling30() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBilling60() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBilling90() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBilling120() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccountsReceivable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInvoiceDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ABSDataSet = New ABSDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.InvoiceDetails.LineTotalColumn.Expression = "Price*Qty"
    End Sub
End Class
