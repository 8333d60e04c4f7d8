<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.Label3 = New System.Windows.Forms.Label
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AbsDataSet = New AdvancedBusinessSolution.ABSDataSet
        Me.CustomersTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.CustomersTableAdapter
        Me.InventoryTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter
        Me.DailySalesTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.DailySalesTableAdapter
        Me.AccountsReceivableTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.AccountsReceivableTableAdapter
        Me.Billing30TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing30TableAdapter
        Me.Billing60TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing60TableAdapter
        Me.Billing90TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing90TableAdapter
        Me.Billing120TableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing120TableAdapter
        Me.InvoiceDetailsTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.InvoiceDetailsTableAdapter
        Me.BillingCurrentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingCurrentTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.BillingCurrentTableAdapter
        Me.Billing30BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing60BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing90BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Billing120BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingCurrentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing30BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing60BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing90BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Billing120BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(91, 506)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Copyright Brightfield Labs 2007"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(458, 324)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(105, 29)
        Me.LinkLabel4.TabIndex = 13
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Reports"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(458, 185)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(118, 29)
        Me.LinkLabel3.TabIndex = 12
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Inventory"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(275, 324)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(109, 29)
        Me.LinkLabel2.TabIndex = 11
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Invoices"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(275, 185)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(138, 29)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Customers"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Rage Italic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(602, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 21)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Brightfield Labs"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(270, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(435, 43)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Advanced Business Solutions"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(277, 225)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(98, 13)
        Me.LinkLabel5.TabIndex = 16
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Add New Customer"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(277, 251)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel6.TabIndex = 17
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Edit Customer Info"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(277, 277)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel7.TabIndex = 18
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Delete Customer"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(463, 225)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel8.TabIndex = 19
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Add New Item"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(463, 251)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel9.TabIndex = 20
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Edit Item"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(463, 277)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(61, 13)
        Me.LinkLabel10.TabIndex = 21
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Delete Item"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Location = New System.Drawing.Point(466, 371)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(56, 13)
        Me.LinkLabel11.TabIndex = 22
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Customers"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Location = New System.Drawing.Point(466, 394)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel12.TabIndex = 23
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Inventory"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Location = New System.Drawing.Point(466, 421)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(59, 13)
        Me.LinkLabel13.TabIndex = 24
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Daily Sales"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Location = New System.Drawing.Point(466, 446)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel14.TabIndex = 25
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Monthly Billing"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Location = New System.Drawing.Point(466, 473)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(109, 13)
        Me.LinkLabel15.TabIndex = 26
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Accounts Receivable"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Location = New System.Drawing.Point(277, 371)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(89, 13)
        Me.LinkLabel16.TabIndex = 27
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "Add New Invoice"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.Location = New System.Drawing.Point(277, 394)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel17.TabIndex = 28
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Edit Invoice"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Location = New System.Drawing.Point(277, 419)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(76, 13)
        Me.LinkLabel18.TabIndex = 29
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "Delete Invoice"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(123, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(127, 122)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'AbsDataSet
        '
        Me.AbsDataSet.DataSetName = "ABSDataSet"
        Me.AbsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'DailySalesTableAdapter
        '
        Me.DailySalesTableAdapter.ClearBeforeFill = True
        '
        'AccountsReceivableTableAdapter
        '
        Me.AccountsReceivableTableAdapter.ClearBeforeFill = True
        '
        'Billing30TableAdapter
        '
        Me.Billing30TableAdapter.ClearBeforeFill = True
        '
        'Billing60TableAdapter
        '
        Me.Billing60TableAdapter.ClearBeforeFill = True
        '
        'Billing90TableAdapter
        '
        Me.Billing90TableAdapter.ClearBeforeFill = True
        '
        'Billing120TableAdapter
        '
        Me.Billing120TableAdapter.ClearBeforeFill = True
        '
        'InvoiceDetailsTableAdapter
        '
        Me.InvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'BillingCurrentBindingSource
        '
        Me.BillingCurrentBindingSource.DataMember = "BillingCurrent"
        Me.BillingCurrentBindingSource.DataSource = Me.AbsDataSet
        '
        'BillingCurrentTableAdapter
        '
        Me.BillingCurrentTableAdapter.ClearBeforeFill = True
        '
        'Billing30BindingSource
        '
        Me.Billing30BindingSource.DataMember = "Billing30"
        Me.Billing30BindingSource.DataSource = Me.AbsDataSet
        '
        'Billing60BindingSource
        '
        Me.Billing60BindingSource.DataMember = "Billing60"
        Me.Billing60BindingSource.DataSource = Me.AbsDataSet
        '
        'Billing90BindingSource
        '
        Me.Billing90BindingSource.DataMember = "Billing90"
        Me.Billing90BindingSource.DataSource = Me.AbsDataSet
        '
        'Billing120BindingSource
        '
        Me.Billing120BindingSource.DataMember = "Billing120"
        Me.Billing120BindingSource.DataSource = Me.AbsDataSet
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(938, 539)
        Me.Controls.Add(Me.LinkLabel18)
        Me.Controls.Add(Me.LinkLabel17)
        Me.Controls.Add(Me.LinkLabel16)
        Me.Controls.Add(Me.LinkLabel15)
        Me.Controls.Add(Me.LinkLabel14)
        Me.Controls.Add(Me.LinkLabel13)
        Me.Controls.Add(Me.LinkLabel12)
        Me.Controls.Add(Me.LinkLabel11)
        Me.Controls.Add(Me.LinkLabel10)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "MainMenu"
        Me.ShowIcon = False
        Me.Text = "Main Menu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingCurrentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing30BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing60BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing90BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Billing120BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents AbsDataSet As AdvancedBusinessSolution.ABSDataSet
    Friend WithEvents CustomersTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents InventoryTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents DailySalesTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.DailySalesTableAdapter
    Friend WithEvents AccountsReceivableTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.AccountsReceivableTableAdapter
    Friend WithEvents Billing30TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing30TableAdapter
    Friend WithEvents Billing60TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing60TableAdapter
    Friend WithEvents Billing90TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing90TableAdapter
    Friend WithEvents Billing120TableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.Billing120TableAdapter
    Friend WithEvents InvoiceDetailsTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.InvoiceDetailsTableAdapter
    Friend WithEvents BillingCurrentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingCurrentTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.BillingCurrentTableAdapter
    Friend WithEvents Billing30BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing60BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing90BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Billing120BindingSource As System.Windows.Forms.BindingSource
End Class
