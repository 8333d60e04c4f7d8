<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddInventory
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
        Dim ItemIDLabel As System.Windows.Forms.Label
        Dim ItemNumberLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim InStockLabel As System.Windows.Forms.Label
        Dim UnitsLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddInventory))
        Me.ABSDataSet = New AdvancedBusinessSolution.ABSDataSet
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter
        Me.InventoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.InventoryBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ItemIDTextBox = New System.Windows.Forms.TextBox
        Me.ItemNumberTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.InStockComboBox = New System.Windows.Forms.ComboBox
        Me.UnitsTextBox = New System.Windows.Forms.TextBox
        Me.PriceComboBox = New System.Windows.Forms.ComboBox
        ItemIDLabel = New System.Windows.Forms.Label
        ItemNumberLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        InStockLabel = New System.Windows.Forms.Label
        UnitsLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InventoryBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ABSDataSet
        '
        Me.ABSDataSet.DataSetName = "ABSDataSet"
        Me.ABSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.ABSDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'InventoryBindingNavigator
        '
        Me.InventoryBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.InventoryBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.InventoryBindingNavigator.CountItem = Nothing
        Me.InventoryBindingNavigator.DeleteItem = Nothing
        Me.InventoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorSeparator1, Me.BindingNavigatorSeparator2, Me.InventoryBindingNavigatorSaveItem})
        Me.InventoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InventoryBindingNavigator.MoveFirstItem = Nothing
        Me.InventoryBindingNavigator.MoveLastItem = Nothing
        Me.InventoryBindingNavigator.MoveNextItem = Nothing
        Me.InventoryBindingNavigator.MovePreviousItem = Nothing
        Me.InventoryBindingNavigator.Name = "InventoryBindingNavigator"
        Me.InventoryBindingNavigator.PositionItem = Nothing
        Me.InventoryBindingNavigator.Size = New System.Drawing.Size(292, 25)
        Me.InventoryBindingNavigator.TabIndex = 0
        Me.InventoryBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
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
        'InventoryBindingNavigatorSaveItem
        '
        Me.InventoryBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InventoryBindingNavigatorSaveItem.Image = CType(resources.GetObject("InventoryBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.InventoryBindingNavigatorSaveItem.Name = "InventoryBindingNavigatorSaveItem"
        Me.InventoryBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.InventoryBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemIDLabel
        '
        ItemIDLabel.AutoSize = True
        ItemIDLabel.Location = New System.Drawing.Point(31, 64)
        ItemIDLabel.Name = "ItemIDLabel"
        ItemIDLabel.Size = New System.Drawing.Size(44, 13)
        ItemIDLabel.TabIndex = 5
        ItemIDLabel.Text = "Item ID:"
        '
        'ItemIDTextBox
        '
        Me.ItemIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemID", True))
        Me.ItemIDTextBox.Location = New System.Drawing.Point(107, 61)
        Me.ItemIDTextBox.Name = "ItemIDTextBox"
        Me.ItemIDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemIDTextBox.TabIndex = 6
        '
        'ItemNumberLabel
        '
        ItemNumberLabel.AutoSize = True
        ItemNumberLabel.Location = New System.Drawing.Point(31, 90)
        ItemNumberLabel.Name = "ItemNumberLabel"
        ItemNumberLabel.Size = New System.Drawing.Size(70, 13)
        ItemNumberLabel.TabIndex = 7
        ItemNumberLabel.Text = "Item Number:"
        '
        'ItemNumberTextBox
        '
        Me.ItemNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNumber", True))
        Me.ItemNumberTextBox.Location = New System.Drawing.Point(107, 87)
        Me.ItemNumberTextBox.Name = "ItemNumberTextBox"
        Me.ItemNumberTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemNumberTextBox.TabIndex = 8
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(31, 116)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 9
        DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(107, 113)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(121, 20)
        Me.DescriptionTextBox.TabIndex = 10
        '
        'InStockLabel
        '
        InStockLabel.AutoSize = True
        InStockLabel.Location = New System.Drawing.Point(31, 142)
        InStockLabel.Name = "InStockLabel"
        InStockLabel.Size = New System.Drawing.Size(50, 13)
        InStockLabel.TabIndex = 11
        InStockLabel.Text = "In Stock:"
        '
        'InStockComboBox
        '
        Me.InStockComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockComboBox.FormattingEnabled = True
        Me.InStockComboBox.Location = New System.Drawing.Point(107, 139)
        Me.InStockComboBox.Name = "InStockComboBox"
        Me.InStockComboBox.Size = New System.Drawing.Size(121, 21)
        Me.InStockComboBox.TabIndex = 12
        '
        'UnitsLabel
        '
        UnitsLabel.AutoSize = True
        UnitsLabel.Location = New System.Drawing.Point(31, 169)
        UnitsLabel.Name = "UnitsLabel"
        UnitsLabel.Size = New System.Drawing.Size(34, 13)
        UnitsLabel.TabIndex = 13
        UnitsLabel.Text = "Units:"
        '
        'UnitsTextBox
        '
        Me.UnitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Units", True))
        Me.UnitsTextBox.Location = New System.Drawing.Point(107, 166)
        Me.UnitsTextBox.Name = "UnitsTextBox"
        Me.UnitsTextBox.Size = New System.Drawing.Size(121, 20)
        Me.UnitsTextBox.TabIndex = 14
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(31, 195)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(34, 13)
        PriceLabel.TabIndex = 15
        PriceLabel.Text = "Price:"
        '
        'PriceComboBox
        '
        Me.PriceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Price", True))
        Me.PriceComboBox.FormattingEnabled = True
        Me.PriceComboBox.Location = New System.Drawing.Point(107, 192)
        Me.PriceComboBox.Name = "PriceComboBox"
        Me.PriceComboBox.Size = New System.Drawing.Size(121, 21)
        Me.PriceComboBox.TabIndex = 16
        '
        'AddInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 309)
        Me.Controls.Add(ItemIDLabel)
        Me.Controls.Add(Me.ItemIDTextBox)
        Me.Controls.Add(ItemNumberLabel)
        Me.Controls.Add(Me.ItemNumberTextBox)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(InStockLabel)
        Me.Controls.Add(Me.InStockComboBox)
        Me.Controls.Add(UnitsLabel)
        Me.Controls.Add(Me.UnitsTextBox)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(Me.PriceComboBox)
        Me.Controls.Add(Me.InventoryBindingNavigator)
        Me.Name = "AddInventory"
        Me.ShowIcon = False
        Me.Text = "Add Inventory Item"
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InventoryBindingNavigator.ResumeLayout(False)
        Me.InventoryBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ABSDataSet As AdvancedBusinessSolution.ABSDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InventoryBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InventoryBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ItemIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InStockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UnitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceComboBox As System.Windows.Forms.ComboBox
End Class
