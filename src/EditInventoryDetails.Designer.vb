<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditInventoryDetails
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
        Me.components = New System.ComponentModel.Container()
        Dim ItemIDLabel As System.Windows.Forms.Label
        Dim ItemNumberLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim InStockLabel As System.Windows.Forms.Label
        Dim UnitsLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Me.ABSDataSet = New AdvancedBusinessSolution.ABSDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter()
        Me.ItemIDTextBox = New System.Windows.Forms.TextBox()
        Me.ItemNumberTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.InStockComboBox = New System.Windows.Forms.ComboBox()
        Me.UnitsTextBox = New System.Windows.Forms.TextBox()
        Me.PriceComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        ItemIDLabel = New System.Windows.Forms.Label()
        ItemNumberLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        InStockLabel = New System.Windows.Forms.Label()
        UnitsLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ItemIDLabel
        '
        ItemIDLabel.AutoSize = True
        ItemIDLabel.Location = New System.Drawing.Point(26, 43)
        ItemIDLabel.Name = "ItemIDLabel"
        ItemIDLabel.Size = New System.Drawing.Size(44, 13)
        ItemIDLabel.TabIndex = 5
        ItemIDLabel.Text = "Item ID:"
        '
        'ItemNumberLabel
        '
        ItemNumberLabel.AutoSize = True
        ItemNumberLabel.Location = New System.Drawing.Point(26, 69)
        ItemNumberLabel.Name = "ItemNumberLabel"
        ItemNumberLabel.Size = New System.Drawing.Size(70, 13)
        ItemNumberLabel.TabIndex = 7
        ItemNumberLabel.Text = "Item Number:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(26, 95)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 9
        DescriptionLabel.Text = "Description:"
        '
        'InStockLabel
        '
        InStockLabel.AutoSize = True
        InStockLabel.Location = New System.Drawing.Point(26, 121)
        InStockLabel.Name = "InStockLabel"
        InStockLabel.Size = New System.Drawing.Size(50, 13)
        InStockLabel.TabIndex = 11
        InStockLabel.Text = "In Stock:"
        '
        'UnitsLabel
        '
        UnitsLabel.AutoSize = True
        UnitsLabel.Location = New System.Drawing.Point(26, 148)
        UnitsLabel.Name = "UnitsLabel"
        UnitsLabel.Size = New System.Drawing.Size(34, 13)
        UnitsLabel.TabIndex = 13
        UnitsLabel.Text = "Units:"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(26, 174)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(34, 13)
        PriceLabel.TabIndex = 15
        PriceLabel.Text = "Price:"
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
        'ItemIDTextBox
        '
        Me.ItemIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemID", True))
        Me.ItemIDTextBox.Location = New System.Drawing.Point(102, 40)
        Me.ItemIDTextBox.Name = "ItemIDTextBox"
        Me.ItemIDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemIDTextBox.TabIndex = 6
        '
        'ItemNumberTextBox
        '
        Me.ItemNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ItemNumber", True))
        Me.ItemNumberTextBox.Location = New System.Drawing.Point(102, 66)
        Me.ItemNumberTextBox.Name = "ItemNumberTextBox"
        Me.ItemNumberTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ItemNumberTextBox.TabIndex = 8
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(102, 92)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(121, 20)
        Me.DescriptionTextBox.TabIndex = 10
        '
        'InStockComboBox
        '
        Me.InStockComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "InStock", True))
        Me.InStockComboBox.FormattingEnabled = True
        Me.InStockComboBox.Location = New System.Drawing.Point(102, 118)
        Me.InStockComboBox.Name = "InStockComboBox"
        Me.InStockComboBox.Size = New System.Drawing.Size(121, 21)
        Me.InStockComboBox.TabIndex = 12
        '
        'UnitsTextBox
        '
        Me.UnitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Units", True))
        Me.UnitsTextBox.Location = New System.Drawing.Point(102, 145)
        Me.UnitsTextBox.Name = "UnitsTextBox"
        Me.UnitsTextBox.Size = New System.Drawing.Size(121, 20)
        Me.UnitsTextBox.TabIndex = 14
        '
        'PriceComboBox
        '
        Me.PriceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Price", True))
        Me.PriceComboBox.FormattingEnabled = True
        Me.PriceComboBox.Location = New System.Drawing.Point(102, 171)
        Me.PriceComboBox.Name = "PriceComboBox"
        Me.PriceComboBox.Size = New System.Drawing.Size(121, 21)
        Me.PriceComboBox.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(102, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Save Changes"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'EditInventoryDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 276)
        Me.Controls.Add(Me.Button1)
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
        Me.Name = "EditInventoryDetails"
        Me.ShowIcon = False
        Me.Text = "Edit Inventory Details"
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ABSDataSet As AdvancedBusinessSolution.ABSDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents ItemIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InStockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UnitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
