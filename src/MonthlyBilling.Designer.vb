<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonthlyBilling
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim InvoiceIDLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim InvoiceTotalLabel As System.Windows.Forms.Label
        Dim NameLabel1 As System.Windows.Forms.Label
        Dim AddressLabel1 As System.Windows.Forms.Label
        Dim CityLabel1 As System.Windows.Forms.Label
        Dim StateLabel1 As System.Windows.Forms.Label
        Dim ZipLabel1 As System.Windows.Forms.Label
        Dim InvoiceIDLabel1 As System.Windows.Forms.Label
        Dim CustomerIDLabel1 As System.Windows.Forms.Label
        Dim DateLabel1 As System.Windows.Forms.Label
        Dim InvoiceTotalLabel1 As System.Windows.Forms.Label
        Dim NameLabel2 As System.Windows.Forms.Label
        Dim AddressLabel2 As System.Windows.Forms.Label
        Dim CityLabel2 As System.Windows.Forms.Label
        Dim StateLabel2 As System.Windows.Forms.Label
        Dim ZipLabel2 As System.Windows.Forms.Label
        Dim InvoiceIDLabel2 As System.Windows.Forms.Label
        Dim CustomerIDLabel2 As System.Windows.Forms.Label
        Dim DateLabel2 As System.Windows.Forms.Label
        Dim InvoiceTotalLabel2 As System.Windows.Forms.Label
        Dim NameLabel3 As System.Windows.Forms.Label
        Dim AddressLabel3 As System.Windows.Forms.Label
        Dim CityLabel3 As System.Windows.Forms.Label
        Dim StateLabel3 As System.Windows.Forms.Label
        Dim ZipLabel3 As System.Windows.Forms.Label
        Dim InvoiceIDLabel3 As System.Windows.Forms.Label
        Dim CustomerIDLabel3 As System.Windows.Forms.Label
        Dim DateLabel3 As System.Windows.Forms.Label
        Dim InvoiceTotalLabel3 As System.Windows.Forms.Label
        Dim NameLabel4 As System.Windows.Forms.Label
        Dim AddressLabel4 As System.Windows.Forms.Label
        Dim CityLabel4 As System.Windows.Forms.Label
        Dim StateLabel4 As System.Windows.Forms.Label
        Dim ZipLabel4 As System.Windows.Forms.Label
        Dim InvoiceIDLabel4 As System.Windows.Forms.Label
        Dim CustomerIDLabel4 As System.Windows.Forms.Label
        Dim DateLabel4 As System.Windows.Forms.Label
        Dim InvoiceTotalLabel4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonthlyBilling))
        Me.ABSDataSet = New AdvancedBusinessSolution.ABSDataSet
        Me.BillingCurrentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingCurrentTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.BillingCurrentTableAdapter
        Me.BillingCurrentBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BillingCurrentBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.InvoiceIDTextBox = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox
        Me.DateTextBox = New System.Windows.Forms.TextBox
        Me.InvoiceTotalTextBox = New System.Windows.Forms.TextBox
        Me.InvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetailsTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.InvoiceDetailsTableAdapter
        Me.InvoiceDetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Billing30BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing30TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing30TableAdapter
        Me.NameTextBox1 = New System.Windows.Forms.TextBox
        Me.AddressTextBox1 = New System.Windows.Forms.TextBox
        Me.CityTextBox1 = New System.Windows.Forms.TextBox
        Me.StateTextBox1 = New System.Windows.Forms.TextBox
        Me.ZipTextBox1 = New System.Windows.Forms.TextBox
        Me.InvoiceIDTextBox1 = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox1 = New System.Windows.Forms.TextBox
        Me.DateTextBox1 = New System.Windows.Forms.TextBox
        Me.InvoiceTotalTextBox1 = New System.Windows.Forms.TextBox
        Me.InvoiceDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetailsDataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Billing60BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing60TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing60TableAdapter
        Me.NameTextBox2 = New System.Windows.Forms.TextBox
        Me.AddressTextBox2 = New System.Windows.Forms.TextBox
        Me.CityTextBox2 = New System.Windows.Forms.TextBox
        Me.StateTextBox2 = New System.Windows.Forms.TextBox
        Me.ZipTextBox2 = New System.Windows.Forms.TextBox
        Me.InvoiceIDTextBox2 = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox2 = New System.Windows.Forms.TextBox
        Me.DateTextBox2 = New System.Windows.Forms.TextBox
        Me.InvoiceTotalTextBox2 = New System.Windows.Forms.TextBox
        Me.InvoiceDetailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetailsDataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Billing90BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing90TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing90TableAdapter
        Me.NameTextBox3 = New System.Windows.Forms.TextBox
        Me.AddressTextBox3 = New System.Windows.Forms.TextBox
        Me.CityTextBox3 = New System.Windows.Forms.TextBox
        Me.StateTextBox3 = New System.Windows.Forms.TextBox
        Me.ZipTextBox3 = New System.Windows.Forms.TextBox
        Me.InvoiceIDTextBox3 = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox3 = New System.Windows.Forms.TextBox
        Me.DateTextBox3 = New System.Windows.Forms.TextBox
        Me.InvoiceTotalTextBox3 = New System.Windows.Forms.TextBox
        Me.InvoiceDetailsBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetailsDataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Billing120BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing120TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing120TableAdapter
        Me.NameTextBox4 = New System.Windows.Forms.TextBox
        Me.AddressTextBox4 = New System.Windows.Forms.TextBox
        Me.CityTextBox4 = New System.Windows.Forms.TextBox
        Me.StateTextBox4 = New System.Windows.Forms.TextBox
        Me.ZipTextBox4 = New System.Windows.Forms.TextBox
        Me.InvoiceIDTextBox4 = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox4 = New System.Windows.Forms.TextBox
        Me.DateTextBox4 = New System.Windows.Forms.TextBox
        Me.InvoiceTotalTextBox4 = New System.Windows.Forms.TextBox
        Me.InvoiceDetailsBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDetailsDataGridView4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        NameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        ZipLabel = New System.Windows.Forms.Label
        InvoiceIDLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        DateLabel = New System.Windows.Forms.Label
        InvoiceTotalLabel = New System.Windows.Forms.Label
        NameLabel1 = New System.Windows.Forms.Label
        AddressLabel1 = New System.Windows.Forms.Label
        CityLabel1 = New System.Windows.Forms.Label
        StateLabel1 = New System.Windows.Forms.Label
        ZipLabel1 = New System.Windows.Forms.Label
        InvoiceIDLabel1 = New System.Windows.Forms.Label
        CustomerIDLabel1 = New System.Windows.Forms.Label
        DateLabel1 = New System.Windows.Forms.Label
        InvoiceTotalLabel1 = New System.Windows.Forms.Label
        NameLabel2 = New System.Windows.Forms.Label
        AddressLabel2 = New System.Windows.Forms.Label
        CityLabel2 = New System.Windows.Forms.Label
        StateLabel2 = New System.Windows.Forms.Label
        ZipLabel2 = New System.Windows.Forms.Label
        InvoiceIDLabel2 = New System.Windows.Forms.Label
        CustomerIDLabel2 = New System.Windows.Forms.Label
        DateLabel2 = New System.Windows.Forms.Label
        InvoiceTotalLabel2 = New System.Windows.Forms.Label
        NameLabel3 = New System.Windows.Forms.Label
        AddressLabel3 = New System.Windows.Forms.Label
        CityLabel3 = New System.Windows.Forms.Label
        StateLabel3 = New System.Windows.Forms.Label
        ZipLabel3 = New System.Windows.Forms.Label
        InvoiceIDLabel3 = New System.Windows.Forms.Label
        CustomerIDLabel3 = New System.Windows.Forms.Label
        DateLabel3 = New System.Windows.Forms.Label
        InvoiceTotalLabel3 = New System.Windows.Forms.Label
        NameLabel4 = New System.Windows.Forms.Label
        AddressLabel4 = New System.Windows.Forms.Label
        CityLabel4 = New System.Windows.Forms.Label
        StateLabel4 = New System.Windows.Forms.Label
        ZipLabel4 = New System.Windows.Forms.Label
        InvoiceIDLabel4 = New System.Windows.Forms.Label
        CustomerIDLabel4 = New System.Windows.Forms.Label
        DateLabel4 = New System.Windows.Forms.Label
        InvoiceTotalLabel4 = New System.Windows.Forms.Label
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingCurrentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingCurrentBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BillingCurrentBindingNavigator.SuspendLayout()
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing30BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing60BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing90BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing120BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDetailsDataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ABSDataSet
        '
        Me.ABSDataSet.DataSetName = "ABSDataSet"
        Me.ABSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillingCurrentBindingSource
        '
        Me.BillingCurrentBindingSource.DataMember = "BillingCurrent"
        Me.BillingCurrentBindingSource.DataSource = Me.ABSDataSet
        '
        'BillingCurrentTableAdapter
        '
        Me.BillingCurrentTableAdapter.ClearBeforeFill = True
        '
        'BillingCurrentBindingNavigator
        '
        Me.BillingCurrentBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BillingCurrentBindingNavigator.BindingSource = Me.BillingCurrentBindingSource
        Me.BillingCurrentBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BillingCurrentBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BillingCurrentBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BillingCurrentBindingNavigatorSaveItem})
        Me.BillingCurrentBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BillingCurrentBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BillingCurrentBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BillingCurrentBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BillingCurrentBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BillingCurrentBindingNavigator.Name = "BillingCurrentBindingNavigator"
        Me.BillingCurrentBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BillingCurrentBindingNavigator.Size = New System.Drawing.Size(939, 25)
        Me.BillingCurrentBindingNavigator.TabIndex = 0
        Me.BillingCurrentBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BillingCurrentBindingNavigatorSaveItem
        '
        Me.BillingCurrentBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BillingCurrentBindingNavigatorSaveItem.Image = CType(resources.GetObject("BillingCurrentBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BillingCurrentBindingNavigatorSaveItem.Name = "BillingCurrentBindingNavigatorSaveItem"
        Me.BillingCurrentBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.BillingCurrentBindingNavigatorSaveItem.Text = "Save Data"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(14, 31)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 1
        NameLabel.Text = "Name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(92, 28)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NameTextBox.TabIndex = 2
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(14, 57)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(48, 13)
        AddressLabel.TabIndex = 3
        AddressLabel.Text = "Address:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(92, 54)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox.TabIndex = 4
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(14, 83)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 5
        CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(92, 80)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox.TabIndex = 6
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(14, 109)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 7
        StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(92, 106)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox.TabIndex = 8
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(14, 135)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(25, 13)
        ZipLabel.TabIndex = 9
        ZipLabel.Text = "Zip:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(92, 132)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox.TabIndex = 10
        '
        'InvoiceIDLabel
        '
        InvoiceIDLabel.AutoSize = True
        InvoiceIDLabel.Location = New System.Drawing.Point(14, 161)
        InvoiceIDLabel.Name = "InvoiceIDLabel"
        InvoiceIDLabel.Size = New System.Drawing.Size(59, 13)
        InvoiceIDLabel.TabIndex = 11
        InvoiceIDLabel.Text = "Invoice ID:"
        '
        'InvoiceIDTextBox
        '
        Me.InvoiceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "InvoiceID", True))
        Me.InvoiceIDTextBox.Location = New System.Drawing.Point(92, 158)
        Me.InvoiceIDTextBox.Name = "InvoiceIDTextBox"
        Me.InvoiceIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceIDTextBox.TabIndex = 12
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(14, 187)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel.TabIndex = 13
        CustomerIDLabel.Text = "Customer ID:"
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(92, 184)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDTextBox.TabIndex = 14
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(14, 213)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(33, 13)
        DateLabel.TabIndex = 15
        DateLabel.Text = "Date:"
        '
        'DateTextBox
        '
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "Date", True))
        Me.DateTextBox.Location = New System.Drawing.Point(92, 210)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DateTextBox.TabIndex = 16
        '
        'InvoiceTotalLabel
        '
        InvoiceTotalLabel.AutoSize = True
        InvoiceTotalLabel.Location = New System.Drawing.Point(14, 239)
        InvoiceTotalLabel.Name = "InvoiceTotalLabel"
        InvoiceTotalLabel.Size = New System.Drawing.Size(72, 13)
        InvoiceTotalLabel.TabIndex = 17
        InvoiceTotalLabel.Text = "Invoice Total:"
        '
        'InvoiceTotalTextBox
        '
        Me.InvoiceTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingCurrentBindingSource, "InvoiceTotal", True))
        Me.InvoiceTotalTextBox.Location = New System.Drawing.Point(92, 236)
        Me.InvoiceTotalTextBox.Name = "InvoiceTotalTextBox"
        Me.InvoiceTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTotalTextBox.TabIndex = 18
        '
        'InvoiceDetailsBindingSource
        '
        Me.InvoiceDetailsBindingSource.DataSource = Me.BillingCurrentBindingSource
        Me.InvoiceDetailsBindingSource.DataMember = "BillingCurrent_InvoiceDetails"
        '
        'InvoiceDetailsTableAdapter
        '
        Me.InvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceDetailsDataGridView
        '
        Me.InvoiceDetailsDataGridView.AutoGenerateColumns = False
        Me.InvoiceDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.InvoiceDetailsDataGridView.DataSource = Me.InvoiceDetailsBindingSource
        Me.InvoiceDetailsDataGridView.Location = New System.Drawing.Point(272, 28)
        Me.InvoiceDetailsDataGridView.Name = "InvoiceDetailsDataGridView"
        Me.InvoiceDetailsDataGridView.Size = New System.Drawing.Size(300, 228)
        Me.InvoiceDetailsDataGridView.TabIndex = 19
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CustomerID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "InvoiceID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "InvoiceID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LineTotal"
        Me.DataGridViewTextBoxColumn9.HeaderText = "LineTotal"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'Billing30BindingSource
        '
        Me.Billing30BindingSource.DataMember = "Billing30"
        Me.Billing30BindingSource.DataSource = Me.ABSDataSet
        '
        'Billing30TableAdapter
        '
        Me.Billing30TableAdapter.ClearBeforeFill = True
        '
        'NameLabel1
        '
        NameLabel1.AutoSize = True
        NameLabel1.Location = New System.Drawing.Point(12, 312)
        NameLabel1.Name = "NameLabel1"
        NameLabel1.Size = New System.Drawing.Size(38, 13)
        NameLabel1.TabIndex = 20
        NameLabel1.Text = "Name:"
        '
        'NameTextBox1
        '
        Me.NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "Name", True))
        Me.NameTextBox1.Location = New System.Drawing.Point(90, 309)
        Me.NameTextBox1.Name = "NameTextBox1"
        Me.NameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.NameTextBox1.TabIndex = 21
        '
        'AddressLabel1
        '
        AddressLabel1.AutoSize = True
        AddressLabel1.Location = New System.Drawing.Point(12, 338)
        AddressLabel1.Name = "AddressLabel1"
        AddressLabel1.Size = New System.Drawing.Size(48, 13)
        AddressLabel1.TabIndex = 22
        AddressLabel1.Text = "Address:"
        '
        'AddressTextBox1
        '
        Me.AddressTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "Address", True))
        Me.AddressTextBox1.Location = New System.Drawing.Point(90, 335)
        Me.AddressTextBox1.Name = "AddressTextBox1"
        Me.AddressTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox1.TabIndex = 23
        '
        'CityLabel1
        '
        CityLabel1.AutoSize = True
        CityLabel1.Location = New System.Drawing.Point(12, 364)
        CityLabel1.Name = "CityLabel1"
        CityLabel1.Size = New System.Drawing.Size(27, 13)
        CityLabel1.TabIndex = 24
        CityLabel1.Text = "City:"
        '
        'CityTextBox1
        '
        Me.CityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "City", True))
        Me.CityTextBox1.Location = New System.Drawing.Point(90, 361)
        Me.CityTextBox1.Name = "CityTextBox1"
        Me.CityTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox1.TabIndex = 25
        '
        'StateLabel1
        '
        StateLabel1.AutoSize = True
        StateLabel1.Location = New System.Drawing.Point(12, 390)
        StateLabel1.Name = "StateLabel1"
        StateLabel1.Size = New System.Drawing.Size(35, 13)
        StateLabel1.TabIndex = 26
        StateLabel1.Text = "State:"
        '
        'StateTextBox1
        '
        Me.StateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "State", True))
        Me.StateTextBox1.Location = New System.Drawing.Point(90, 387)
        Me.StateTextBox1.Name = "StateTextBox1"
        Me.StateTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox1.TabIndex = 27
        '
        'ZipLabel1
        '
        ZipLabel1.AutoSize = True
        ZipLabel1.Location = New System.Drawing.Point(12, 416)
        ZipLabel1.Name = "ZipLabel1"
        ZipLabel1.Size = New System.Drawing.Size(25, 13)
        ZipLabel1.TabIndex = 28
        ZipLabel1.Text = "Zip:"
        '
        'ZipTextBox1
        '
        Me.ZipTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "Zip", True))
        Me.ZipTextBox1.Location = New System.Drawing.Point(90, 413)
        Me.ZipTextBox1.Name = "ZipTextBox1"
        Me.ZipTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox1.TabIndex = 29
        '
        'InvoiceIDLabel1
        '
        InvoiceIDLabel1.AutoSize = True
        InvoiceIDLabel1.Location = New System.Drawing.Point(12, 442)
        InvoiceIDLabel1.Name = "InvoiceIDLabel1"
        InvoiceIDLabel1.Size = New System.Drawing.Size(59, 13)
        InvoiceIDLabel1.TabIndex = 30
        InvoiceIDLabel1.Text = "Invoice ID:"
        '
        'InvoiceIDTextBox1
        '
        Me.InvoiceIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "InvoiceID", True))
        Me.InvoiceIDTextBox1.Location = New System.Drawing.Point(90, 439)
        Me.InvoiceIDTextBox1.Name = "InvoiceIDTextBox1"
        Me.InvoiceIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceIDTextBox1.TabIndex = 31
        '
        'CustomerIDLabel1
        '
        CustomerIDLabel1.AutoSize = True
        CustomerIDLabel1.Location = New System.Drawing.Point(12, 468)
        CustomerIDLabel1.Name = "CustomerIDLabel1"
        CustomerIDLabel1.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel1.TabIndex = 32
        CustomerIDLabel1.Text = "Customer ID:"
        '
        'CustomerIDTextBox1
        '
        Me.CustomerIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "CustomerID", True))
        Me.CustomerIDTextBox1.Location = New System.Drawing.Point(90, 465)
        Me.CustomerIDTextBox1.Name = "CustomerIDTextBox1"
        Me.CustomerIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDTextBox1.TabIndex = 33
        '
        'DateLabel1
        '
        DateLabel1.AutoSize = True
        DateLabel1.Location = New System.Drawing.Point(12, 494)
        DateLabel1.Name = "DateLabel1"
        DateLabel1.Size = New System.Drawing.Size(33, 13)
        DateLabel1.TabIndex = 34
        DateLabel1.Text = "Date:"
        '
        'DateTextBox1
        '
        Me.DateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "Date", True))
        Me.DateTextBox1.Location = New System.Drawing.Point(90, 491)
        Me.DateTextBox1.Name = "DateTextBox1"
        Me.DateTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.DateTextBox1.TabIndex = 35
        '
        'InvoiceTotalLabel1
        '
        InvoiceTotalLabel1.AutoSize = True
        InvoiceTotalLabel1.Location = New System.Drawing.Point(12, 520)
        InvoiceTotalLabel1.Name = "InvoiceTotalLabel1"
        InvoiceTotalLabel1.Size = New System.Drawing.Size(72, 13)
        InvoiceTotalLabel1.TabIndex = 36
        InvoiceTotalLabel1.Text = "Invoice Total:"
        '
        'InvoiceTotalTextBox1
        '
        Me.InvoiceTotalTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing30BindingSource, "InvoiceTotal", True))
        Me.InvoiceTotalTextBox1.Location = New System.Drawing.Point(90, 517)
        Me.InvoiceTotalTextBox1.Name = "InvoiceTotalTextBox1"
        Me.InvoiceTotalTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTotalTextBox1.TabIndex = 37
        '
        'InvoiceDetailsBindingSource1
        '
        Me.InvoiceDetailsBindingSource1.DataSource = Me.Billing30BindingSource
        Me.InvoiceDetailsBindingSource1.DataMember = "Billing30_InvoiceDetails"
        '
        'InvoiceDetailsDataGridView1
        '
        Me.InvoiceDetailsDataGridView1.AutoGenerateColumns = False
        Me.InvoiceDetailsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.InvoiceDetailsDataGridView1.DataSource = Me.InvoiceDetailsBindingSource1
        Me.InvoiceDetailsDataGridView1.Location = New System.Drawing.Point(272, 309)
        Me.InvoiceDetailsDataGridView1.Name = "InvoiceDetailsDataGridView1"
        Me.InvoiceDetailsDataGridView1.Size = New System.Drawing.Size(300, 228)
        Me.InvoiceDetailsDataGridView1.TabIndex = 38
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CustomerID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "InvoiceID"
        Me.DataGridViewTextBoxColumn11.HeaderText = "InvoiceID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LineTotal"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LineTotal"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'Billing60BindingSource
        '
        Me.Billing60BindingSource.DataMember = "Billing60"
        Me.Billing60BindingSource.DataSource = Me.ABSDataSet
        '
        'Billing60TableAdapter
        '
        Me.Billing60TableAdapter.ClearBeforeFill = True
        '
        'NameLabel2
        '
        NameLabel2.AutoSize = True
        NameLabel2.Location = New System.Drawing.Point(11, 585)
        NameLabel2.Name = "NameLabel2"
        NameLabel2.Size = New System.Drawing.Size(38, 13)
        NameLabel2.TabIndex = 39
        NameLabel2.Text = "Name:"
        '
        'NameTextBox2
        '
        Me.NameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "Name", True))
        Me.NameTextBox2.Location = New System.Drawing.Point(89, 582)
        Me.NameTextBox2.Name = "NameTextBox2"
        Me.NameTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.NameTextBox2.TabIndex = 40
        '
        'AddressLabel2
        '
        AddressLabel2.AutoSize = True
        AddressLabel2.Location = New System.Drawing.Point(11, 611)
        AddressLabel2.Name = "AddressLabel2"
        AddressLabel2.Size = New System.Drawing.Size(48, 13)
        AddressLabel2.TabIndex = 41
        AddressLabel2.Text = "Address:"
        '
        'AddressTextBox2
        '
        Me.AddressTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "Address", True))
        Me.AddressTextBox2.Location = New System.Drawing.Point(89, 608)
        Me.AddressTextBox2.Name = "AddressTextBox2"
        Me.AddressTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox2.TabIndex = 42
        '
        'CityLabel2
        '
        CityLabel2.AutoSize = True
        CityLabel2.Location = New System.Drawing.Point(11, 637)
        CityLabel2.Name = "CityLabel2"
        CityLabel2.Size = New System.Drawing.Size(27, 13)
        CityLabel2.TabIndex = 43
        CityLabel2.Text = "City:"
        '
        'CityTextBox2
        '
        Me.CityTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "City", True))
        Me.CityTextBox2.Location = New System.Drawing.Point(89, 634)
        Me.CityTextBox2.Name = "CityTextBox2"
        Me.CityTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox2.TabIndex = 44
        '
        'StateLabel2
        '
        StateLabel2.AutoSize = True
        StateLabel2.Location = New System.Drawing.Point(11, 663)
        StateLabel2.Name = "StateLabel2"
        StateLabel2.Size = New System.Drawing.Size(35, 13)
        StateLabel2.TabIndex = 45
        StateLabel2.Text = "State:"
        '
        'StateTextBox2
        '
        Me.StateTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "State", True))
        Me.StateTextBox2.Location = New System.Drawing.Point(89, 660)
        Me.StateTextBox2.Name = "StateTextBox2"
        Me.StateTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox2.TabIndex = 46
        '
        'ZipLabel2
        '
        ZipLabel2.AutoSize = True
        ZipLabel2.Location = New System.Drawing.Point(11, 689)
        ZipLabel2.Name = "ZipLabel2"
        ZipLabel2.Size = New System.Drawing.Size(25, 13)
        ZipLabel2.TabIndex = 47
        ZipLabel2.Text = "Zip:"
        '
        'ZipTextBox2
        '
        Me.ZipTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "Zip", True))
        Me.ZipTextBox2.Location = New System.Drawing.Point(89, 686)
        Me.ZipTextBox2.Name = "ZipTextBox2"
        Me.ZipTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox2.TabIndex = 48
        '
        'InvoiceIDLabel2
        '
        InvoiceIDLabel2.AutoSize = True
        InvoiceIDLabel2.Location = New System.Drawing.Point(11, 715)
        InvoiceIDLabel2.Name = "InvoiceIDLabel2"
        InvoiceIDLabel2.Size = New System.Drawing.Size(59, 13)
        InvoiceIDLabel2.TabIndex = 49
        InvoiceIDLabel2.Text = "Invoice ID:"
        '
        'InvoiceIDTextBox2
        '
        Me.InvoiceIDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "InvoiceID", True))
        Me.InvoiceIDTextBox2.Location = New System.Drawing.Point(89, 712)
        Me.InvoiceIDTextBox2.Name = "InvoiceIDTextBox2"
        Me.InvoiceIDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceIDTextBox2.TabIndex = 50
        '
        'CustomerIDLabel2
        '
        CustomerIDLabel2.AutoSize = True
        CustomerIDLabel2.Location = New System.Drawing.Point(11, 741)
        CustomerIDLabel2.Name = "CustomerIDLabel2"
        CustomerIDLabel2.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel2.TabIndex = 51
        CustomerIDLabel2.Text = "Customer ID:"
        '
        'CustomerIDTextBox2
        '
        Me.CustomerIDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "CustomerID", True))
        Me.CustomerIDTextBox2.Location = New System.Drawing.Point(89, 738)
        Me.CustomerIDTextBox2.Name = "CustomerIDTextBox2"
        Me.CustomerIDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDTextBox2.TabIndex = 52
        '
        'DateLabel2
        '
        DateLabel2.AutoSize = True
        DateLabel2.Location = New System.Drawing.Point(11, 767)
        DateLabel2.Name = "DateLabel2"
        DateLabel2.Size = New System.Drawing.Size(33, 13)
        DateLabel2.TabIndex = 53
        DateLabel2.Text = "Date:"
        '
        'DateTextBox2
        '
        Me.DateTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "Date", True))
        Me.DateTextBox2.Location = New System.Drawing.Point(89, 764)
        Me.DateTextBox2.Name = "DateTextBox2"
        Me.DateTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.DateTextBox2.TabIndex = 54
        '
        'InvoiceTotalLabel2
        '
        InvoiceTotalLabel2.AutoSize = True
        InvoiceTotalLabel2.Location = New System.Drawing.Point(11, 793)
        InvoiceTotalLabel2.Name = "InvoiceTotalLabel2"
        InvoiceTotalLabel2.Size = New System.Drawing.Size(72, 13)
        InvoiceTotalLabel2.TabIndex = 55
        InvoiceTotalLabel2.Text = "Invoice Total:"
        '
        'InvoiceTotalTextBox2
        '
        Me.InvoiceTotalTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing60BindingSource, "InvoiceTotal", True))
        Me.InvoiceTotalTextBox2.Location = New System.Drawing.Point(89, 790)
        Me.InvoiceTotalTextBox2.Name = "InvoiceTotalTextBox2"
        Me.InvoiceTotalTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTotalTextBox2.TabIndex = 56
        '
        'InvoiceDetailsBindingSource2
        '
        Me.InvoiceDetailsBindingSource2.DataSource = Me.Billing60BindingSource
        Me.InvoiceDetailsBindingSource2.DataMember = "Billing60_InvoiceDetails"
        '
        'InvoiceDetailsDataGridView2
        '
        Me.InvoiceDetailsDataGridView2.AutoGenerateColumns = False
        Me.InvoiceDetailsDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.InvoiceDetailsDataGridView2.DataSource = Me.InvoiceDetailsBindingSource2
        Me.InvoiceDetailsDataGridView2.Location = New System.Drawing.Point(301, 576)
        Me.InvoiceDetailsDataGridView2.Name = "InvoiceDetailsDataGridView2"
        Me.InvoiceDetailsDataGridView2.Size = New System.Drawing.Size(300, 220)
        Me.InvoiceDetailsDataGridView2.TabIndex = 57
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CustomerID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "InvoiceID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "InvoiceID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LineTotal"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LineTotal"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'Billing90BindingSource
        '
        Me.Billing90BindingSource.DataMember = "Billing90"
        Me.Billing90BindingSource.DataSource = Me.ABSDataSet
        '
        'Billing90TableAdapter
        '
        Me.Billing90TableAdapter.ClearBeforeFill = True
        '
        'NameLabel3
        '
        NameLabel3.AutoSize = True
        NameLabel3.Location = New System.Drawing.Point(11, 832)
        NameLabel3.Name = "NameLabel3"
        NameLabel3.Size = New System.Drawing.Size(38, 13)
        NameLabel3.TabIndex = 58
        NameLabel3.Text = "Name:"
        '
        'NameTextBox3
        '
        Me.NameTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "Name", True))
        Me.NameTextBox3.Location = New System.Drawing.Point(89, 829)
        Me.NameTextBox3.Name = "NameTextBox3"
        Me.NameTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.NameTextBox3.TabIndex = 59
        '
        'AddressLabel3
        '
        AddressLabel3.AutoSize = True
        AddressLabel3.Location = New System.Drawing.Point(11, 858)
        AddressLabel3.Name = "AddressLabel3"
        AddressLabel3.Size = New System.Drawing.Size(48, 13)
        AddressLabel3.TabIndex = 60
        AddressLabel3.Text = "Address:"
        '
        'AddressTextBox3
        '
        Me.AddressTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "Address", True))
        Me.AddressTextBox3.Location = New System.Drawing.Point(89, 855)
        Me.AddressTextBox3.Name = "AddressTextBox3"
        Me.AddressTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox3.TabIndex = 61
        '
        'CityLabel3
        '
        CityLabel3.AutoSize = True
        CityLabel3.Location = New System.Drawing.Point(11, 884)
        CityLabel3.Name = "CityLabel3"
        CityLabel3.Size = New System.Drawing.Size(27, 13)
        CityLabel3.TabIndex = 62
        CityLabel3.Text = "City:"
        '
        'CityTextBox3
        '
        Me.CityTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "City", True))
        Me.CityTextBox3.Location = New System.Drawing.Point(89, 881)
        Me.CityTextBox3.Name = "CityTextBox3"
        Me.CityTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox3.TabIndex = 63
        '
        'StateLabel3
        '
        StateLabel3.AutoSize = True
        StateLabel3.Location = New System.Drawing.Point(11, 910)
        StateLabel3.Name = "StateLabel3"
        StateLabel3.Size = New System.Drawing.Size(35, 13)
        StateLabel3.TabIndex = 64
        StateLabel3.Text = "State:"
        '
        'StateTextBox3
        '
        Me.StateTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "State", True))
        Me.StateTextBox3.Location = New System.Drawing.Point(89, 907)
        Me.StateTextBox3.Name = "StateTextBox3"
        Me.StateTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox3.TabIndex = 65
        '
        'ZipLabel3
        '
        ZipLabel3.AutoSize = True
        ZipLabel3.Location = New System.Drawing.Point(11, 936)
        ZipLabel3.Name = "ZipLabel3"
        ZipLabel3.Size = New System.Drawing.Size(25, 13)
        ZipLabel3.TabIndex = 66
        ZipLabel3.Text = "Zip:"
        '
        'ZipTextBox3
        '
        Me.ZipTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "Zip", True))
        Me.ZipTextBox3.Location = New System.Drawing.Point(89, 933)
        Me.ZipTextBox3.Name = "ZipTextBox3"
        Me.ZipTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox3.TabIndex = 67
        '
        'InvoiceIDLabel3
        '
        InvoiceIDLabel3.AutoSize = True
        InvoiceIDLabel3.Location = New System.Drawing.Point(11, 962)
        InvoiceIDLabel3.Name = "InvoiceIDLabel3"
        InvoiceIDLabel3.Size = New System.Drawing.Size(59, 13)
        InvoiceIDLabel3.TabIndex = 68
        InvoiceIDLabel3.Text = "Invoice ID:"
        '
        'InvoiceIDTextBox3
        '
        Me.InvoiceIDTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "InvoiceID", True))
        Me.InvoiceIDTextBox3.Location = New System.Drawing.Point(89, 959)
        Me.InvoiceIDTextBox3.Name = "InvoiceIDTextBox3"
        Me.InvoiceIDTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceIDTextBox3.TabIndex = 69
        '
        'CustomerIDLabel3
        '
        CustomerIDLabel3.AutoSize = True
        CustomerIDLabel3.Location = New System.Drawing.Point(11, 988)
        CustomerIDLabel3.Name = "CustomerIDLabel3"
        CustomerIDLabel3.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel3.TabIndex = 70
        CustomerIDLabel3.Text = "Customer ID:"
        '
        'CustomerIDTextBox3
        '
        Me.CustomerIDTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "CustomerID", True))
        Me.CustomerIDTextBox3.Location = New System.Drawing.Point(89, 985)
        Me.CustomerIDTextBox3.Name = "CustomerIDTextBox3"
        Me.CustomerIDTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDTextBox3.TabIndex = 71
        '
        'DateLabel3
        '
        DateLabel3.AutoSize = True
        DateLabel3.Location = New System.Drawing.Point(11, 1014)
        DateLabel3.Name = "DateLabel3"
        DateLabel3.Size = New System.Drawing.Size(33, 13)
        DateLabel3.TabIndex = 72
        DateLabel3.Text = "Date:"
        '
        'DateTextBox3
        '
        Me.DateTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "Date", True))
        Me.DateTextBox3.Location = New System.Drawing.Point(89, 1011)
        Me.DateTextBox3.Name = "DateTextBox3"
        Me.DateTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.DateTextBox3.TabIndex = 73
        '
        'InvoiceTotalLabel3
        '
        InvoiceTotalLabel3.AutoSize = True
        InvoiceTotalLabel3.Location = New System.Drawing.Point(11, 1040)
        InvoiceTotalLabel3.Name = "InvoiceTotalLabel3"
        InvoiceTotalLabel3.Size = New System.Drawing.Size(72, 13)
        InvoiceTotalLabel3.TabIndex = 74
        InvoiceTotalLabel3.Text = "Invoice Total:"
        '
        'InvoiceTotalTextBox3
        '
        Me.InvoiceTotalTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing90BindingSource, "InvoiceTotal", True))
        Me.InvoiceTotalTextBox3.Location = New System.Drawing.Point(89, 1037)
        Me.InvoiceTotalTextBox3.Name = "InvoiceTotalTextBox3"
        Me.InvoiceTotalTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTotalTextBox3.TabIndex = 75
        '
        'InvoiceDetailsBindingSource3
        '
        Me.InvoiceDetailsBindingSource3.DataSource = Me.Billing90BindingSource
        Me.InvoiceDetailsBindingSource3.DataMember = "Billing90_InvoiceDetails"
        '
        'InvoiceDetailsDataGridView3
        '
        Me.InvoiceDetailsDataGridView3.AutoGenerateColumns = False
        Me.InvoiceDetailsDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.InvoiceDetailsDataGridView3.DataSource = Me.InvoiceDetailsBindingSource3
        Me.InvoiceDetailsDataGridView3.Location = New System.Drawing.Point(301, 832)
        Me.InvoiceDetailsDataGridView3.Name = "InvoiceDetailsDataGridView3"
        Me.InvoiceDetailsDataGridView3.Size = New System.Drawing.Size(300, 220)
        Me.InvoiceDetailsDataGridView3.TabIndex = 76
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "CustomerID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "InvoiceID"
        Me.DataGridViewTextBoxColumn29.HeaderText = "InvoiceID"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "LineTotal"
        Me.DataGridViewTextBoxColumn36.HeaderText = "LineTotal"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'Billing120BindingSource
        '
        Me.Billing120BindingSource.DataMember = "Billing120"
        Me.Billing120BindingSource.DataSource = Me.ABSDataSet
        '
        'Billing120TableAdapter
        '
        Me.Billing120TableAdapter.ClearBeforeFill = True
        '
        'NameLabel4
        '
        NameLabel4.AutoSize = True
        NameLabel4.Location = New System.Drawing.Point(11, 1088)
        NameLabel4.Name = "NameLabel4"
        NameLabel4.Size = New System.Drawing.Size(38, 13)
        NameLabel4.TabIndex = 77
        NameLabel4.Text = "Name:"
        '
        'NameTextBox4
        '
        Me.NameTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "Name", True))
        Me.NameTextBox4.Location = New System.Drawing.Point(89, 1085)
        Me.NameTextBox4.Name = "NameTextBox4"
        Me.NameTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.NameTextBox4.TabIndex = 78
        '
        'AddressLabel4
        '
        AddressLabel4.AutoSize = True
        AddressLabel4.Location = New System.Drawing.Point(11, 1114)
        AddressLabel4.Name = "AddressLabel4"
        AddressLabel4.Size = New System.Drawing.Size(48, 13)
        AddressLabel4.TabIndex = 79
        AddressLabel4.Text = "Address:"
        '
        'AddressTextBox4
        '
        Me.AddressTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "Address", True))
        Me.AddressTextBox4.Location = New System.Drawing.Point(89, 1111)
        Me.AddressTextBox4.Name = "AddressTextBox4"
        Me.AddressTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.AddressTextBox4.TabIndex = 80
        '
        'CityLabel4
        '
        CityLabel4.AutoSize = True
        CityLabel4.Location = New System.Drawing.Point(11, 1140)
        CityLabel4.Name = "CityLabel4"
        CityLabel4.Size = New System.Drawing.Size(27, 13)
        CityLabel4.TabIndex = 81
        CityLabel4.Text = "City:"
        '
        'CityTextBox4
        '
        Me.CityTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "City", True))
        Me.CityTextBox4.Location = New System.Drawing.Point(89, 1137)
        Me.CityTextBox4.Name = "CityTextBox4"
        Me.CityTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox4.TabIndex = 82
        '
        'StateLabel4
        '
        StateLabel4.AutoSize = True
        StateLabel4.Location = New System.Drawing.Point(11, 1166)
        StateLabel4.Name = "StateLabel4"
        StateLabel4.Size = New System.Drawing.Size(35, 13)
        StateLabel4.TabIndex = 83
        StateLabel4.Text = "State:"
        '
        'StateTextBox4
        '
        Me.StateTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "State", True))
        Me.StateTextBox4.Location = New System.Drawing.Point(89, 1163)
        Me.StateTextBox4.Name = "StateTextBox4"
        Me.StateTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox4.TabIndex = 84
        '
        'ZipLabel4
        '
        ZipLabel4.AutoSize = True
        ZipLabel4.Location = New System.Drawing.Point(11, 1192)
        ZipLabel4.Name = "ZipLabel4"
        ZipLabel4.Size = New System.Drawing.Size(25, 13)
        ZipLabel4.TabIndex = 85
        ZipLabel4.Text = "Zip:"
        '
        'ZipTextBox4
        '
        Me.ZipTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "Zip", True))
        Me.ZipTextBox4.Location = New System.Drawing.Point(89, 1189)
        Me.ZipTextBox4.Name = "ZipTextBox4"
        Me.ZipTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox4.TabIndex = 86
        '
        'InvoiceIDLabel4
        '
        InvoiceIDLabel4.AutoSize = True
        InvoiceIDLabel4.Location = New System.Drawing.Point(11, 1218)
        InvoiceIDLabel4.Name = "InvoiceIDLabel4"
        InvoiceIDLabel4.Size = New System.Drawing.Size(59, 13)
        InvoiceIDLabel4.TabIndex = 87
        InvoiceIDLabel4.Text = "Invoice ID:"
        '
        'InvoiceIDTextBox4
        '
        Me.InvoiceIDTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "InvoiceID", True))
        Me.InvoiceIDTextBox4.Location = New System.Drawing.Point(89, 1215)
        Me.InvoiceIDTextBox4.Name = "InvoiceIDTextBox4"
        Me.InvoiceIDTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceIDTextBox4.TabIndex = 88
        '
        'CustomerIDLabel4
        '
        CustomerIDLabel4.AutoSize = True
        CustomerIDLabel4.Location = New System.Drawing.Point(11, 1244)
        CustomerIDLabel4.Name = "CustomerIDLabel4"
        CustomerIDLabel4.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel4.TabIndex = 89
        CustomerIDLabel4.Text = "Customer ID:"
        '
        'CustomerIDTextBox4
        '
        Me.CustomerIDTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "CustomerID", True))
        Me.CustomerIDTextBox4.Location = New System.Drawing.Point(89, 1241)
        Me.CustomerIDTextBox4.Name = "CustomerIDTextBox4"
        Me.CustomerIDTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.CustomerIDTextBox4.TabIndex = 90
        '
        'DateLabel4
        '
        DateLabel4.AutoSize = True
        DateLabel4.Location = New System.Drawing.Point(11, 1270)
        DateLabel4.Name = "DateLabel4"
        DateLabel4.Size = New System.Drawing.Size(33, 13)
        DateLabel4.TabIndex = 91
        DateLabel4.Text = "Date:"
        '
        'DateTextBox4
        '
        Me.DateTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "Date", True))
        Me.DateTextBox4.Location = New System.Drawing.Point(89, 1267)
        Me.DateTextBox4.Name = "DateTextBox4"
        Me.DateTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.DateTextBox4.TabIndex = 92
        '
        'InvoiceTotalLabel4
        '
        InvoiceTotalLabel4.AutoSize = True
        InvoiceTotalLabel4.Location = New System.Drawing.Point(11, 1296)
        InvoiceTotalLabel4.Name = "InvoiceTotalLabel4"
        InvoiceTotalLabel4.Size = New System.Drawing.Size(72, 13)
        InvoiceTotalLabel4.TabIndex = 93
        InvoiceTotalLabel4.Text = "Invoice Total:"
        '
        'InvoiceTotalTextBox4
        '
        Me.InvoiceTotalTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Billing120BindingSource, "InvoiceTotal", True))
        Me.InvoiceTotalTextBox4.Location = New System.Drawing.Point(89, 1293)
        Me.InvoiceTotalTextBox4.Name = "InvoiceTotalTextBox4"
        Me.InvoiceTotalTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTotalTextBox4.TabIndex = 94
        '
        'InvoiceDetailsBindingSource4
        '
        Me.InvoiceDetailsBindingSource4.DataSource = Me.Billing120BindingSource
        Me.InvoiceDetailsBindingSource4.DataMember = "Billing120_InvoiceDetails"
        '
        'InvoiceDetailsDataGridView4
        '
        Me.InvoiceDetailsDataGridView4.AutoGenerateColumns = False
        Me.InvoiceDetailsDataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.InvoiceDetailsDataGridView4.DataSource = Me.InvoiceDetailsBindingSource4
        Me.InvoiceDetailsDataGridView4.Location = New System.Drawing.Point(301, 1085)
        Me.InvoiceDetailsDataGridView4.Name = "InvoiceDetailsDataGridView4"
        Me.InvoiceDetailsDataGridView4.Size = New System.Drawing.Size(300, 220)
        Me.InvoiceDetailsDataGridView4.TabIndex = 95
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "CustomerID"
        Me.DataGridViewTextBoxColumn37.HeaderText = "CustomerID"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "InvoiceID"
        Me.DataGridViewTextBoxColumn38.HeaderText = "InvoiceID"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn39.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "ItemNumber"
        Me.DataGridViewTextBoxColumn40.HeaderText = "ItemNumber"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Units"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "LineTotal"
        Me.DataGridViewTextBoxColumn45.HeaderText = "LineTotal"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'MonthlyBilling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(956, 778)
        Me.Controls.Add(Me.InvoiceDetailsDataGridView4)
        Me.Controls.Add(NameLabel4)
        Me.Controls.Add(Me.NameTextBox4)
        Me.Controls.Add(AddressLabel4)
        Me.Controls.Add(Me.AddressTextBox4)
        Me.Controls.Add(CityLabel4)
        Me.Controls.Add(Me.CityTextBox4)
        Me.Controls.Add(StateLabel4)
        Me.Controls.Add(Me.StateTextBox4)
        Me.Controls.Add(ZipLabel4)
        Me.Controls.Add(Me.ZipTextBox4)
        Me.Controls.Add(InvoiceIDLabel4)
        Me.Controls.Add(Me.InvoiceIDTextBox4)
        Me.Controls.Add(CustomerIDLabel4)
        Me.Controls.Add(Me.CustomerIDTextBox4)
        Me.Controls.Add(DateLabel4)
        Me.Controls.Add(Me.DateTextBox4)
        Me.Controls.Add(InvoiceTotalLabel4)
        Me.Controls.Add(Me.InvoiceTotalTextBox4)
        Me.Controls.Add(Me.InvoiceDetailsDataGridView3)
        Me.Controls.Add(NameLabel3)
        Me.Controls.Add(Me.NameTextBox3)
        Me.Controls.Add(AddressLabel3)
        Me.Controls.Add(Me.AddressTextBox3)
        Me.Controls.Add(CityLabel3)
        Me.Controls.Add(Me.CityTextBox3)
        Me.Controls.Add(StateLabel3)
        Me.Controls.Add(Me.StateTextBox3)
        Me.Controls.Add(ZipLabel3)
        Me.Controls.Add(Me.ZipTextBox3)
        Me.Controls.Add(InvoiceIDLabel3)
        Me.Controls.Add(Me.InvoiceIDTextBox3)
        Me.Controls.Add(CustomerIDLabel3)
        Me.Controls.Add(Me.CustomerIDTextBox3)
        Me.Controls.Add(DateLabel3)
        Me.Controls.Add(Me.DateTextBox3)
        Me.Controls.Add(InvoiceTotalLabel3)
        Me.Controls.Add(Me.InvoiceTotalTextBox3)
        Me.Controls.Add(Me.InvoiceDetailsDataGridView2)
        Me.Controls.Add(NameLabel2)
        Me.Controls.Add(Me.NameTextBox2)
        Me.Controls.Add(AddressLabel2)
        Me.Controls.Add(Me.AddressTextBox2)
        Me.Controls.Add(CityLabel2)
        Me.Controls.Add(Me.CityTextBox2)
        Me.Controls.Add(StateLabel2)
        Me.Controls.Add(Me.StateTextBox2)
        Me.Controls.Add(ZipLabel2)
        Me.Controls.Add(Me.ZipTextBox2)
        Me.Controls.Add(InvoiceIDLabel2)
        Me.Controls.Add(Me.InvoiceIDTextBox2)
        Me.Controls.Add(CustomerIDLabel2)
        Me.Controls.Add(Me.CustomerIDTextBox2)
        Me.Controls.Add(DateLabel2)
        Me.Controls.Add(Me.DateTextBox2)
        Me.Controls.Add(InvoiceTotalLabel2)
        Me.Controls.Add(Me.InvoiceTotalTextBox2)
        Me.Controls.Add(Me.InvoiceDetailsDataGridView1)
        Me.Controls.Add(NameLabel1)
        Me.Controls.Add(Me.NameTextBox1)
        Me.Controls.Add(AddressLabel1)
        Me.Controls.Add(Me.AddressTextBox1)
        Me.Controls.Add(CityLabel1)
        Me.Controls.Add(Me.CityTextBox1)
        Me.Controls.Add(StateLabel1)
        Me.Controls.Add(Me.StateTextBox1)
        Me.Controls.Add(ZipLabel1)
        Me.Controls.Add(Me.ZipTextBox1)
        Me.Controls.Add(InvoiceIDLabel1)
        Me.Controls.Add(Me.InvoiceIDTextBox1)
        Me.Controls.Add(CustomerIDLabel1)
        Me.Controls.Add(Me.CustomerIDTextBox1)
        Me.Controls.Add(DateLabel1)
        Me.Controls.Add(Me.DateTextBox1)
        Me.Controls.Add(InvoiceTotalLabel1)
        Me.Controls.Add(Me.InvoiceTotalTextBox1)
        Me.Controls.Add(Me.InvoiceDetailsDataGridView)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(ZipLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(InvoiceIDLabel)
        Me.Controls.Add(Me.InvoiceIDTextBox)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CustomerIDTextBox)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.DateTextBox)
        Me.Controls.Add(InvoiceTotalLabel)
        Me.Controls.Add(Me.InvoiceTotalTextBox)
        Me.Controls.Add(Me.BillingCurrentBindingNavigator)
        Me.Name = "MonthlyBilling"
        Me.ShowIcon = False
        Me.Text = "Monthly Billing"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingCurrentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingCurrentBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BillingCurrentBindingNavigator.ResumeLayout(False)
        Me.BillingCurrentBindingNavigator.PerformLayout()
        CType(Me.InvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing30BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing60BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing90BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing120BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDetailsDataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ABSDataSet As AdvancedBusinessSolution.ABSDataSet
    Friend WithEvents BillingCurrentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingCurrentTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.BillingCurrentTableAdapter
    Friend WithEvents BillingCurrentBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BillingCurrentBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.InvoiceDetailsTableAdapter
    Friend WithEvents InvoiceDetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Billing30BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing30TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing30TableAdapter
    Friend WithEvents NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTotalTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Billing60BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing60TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing60TableAdapter
    Friend WithEvents NameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceIDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTotalTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceDetailsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Billing90BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing90TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing90TableAdapter
    Friend WithEvents NameTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceIDTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DateTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTotalTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceDetailsBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsDataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Billing120BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing120TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing120TableAdapter
    Friend WithEvents NameTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceIDTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DateTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTotalTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceDetailsBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceDetailsDataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
