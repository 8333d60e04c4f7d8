<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnterPayment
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
        Dim InvoiceIDLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim PaymentLabel As System.Windows.Forms.Label
        Dim PaymentDateLabel As System.Windows.Forms.Label
        Dim PaymentTypeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnterPayment))
        Me.ABSDataSet = New AdvancedBusinessSolution.ABSDataSet()
        Me.PaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentsTableAdapter = New AdvancedBusinessSolution.ABSDataSetTableAdapters.PaymentsTableAdapter()
        Me.PaymentsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PaymentsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.InvoiceIDTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PaymentTypeTextBox = New System.Windows.Forms.TextBox()
        InvoiceIDLabel = New System.Windows.Forms.Label()
        CustomerIDLabel = New System.Windows.Forms.Label()
        PaymentLabel = New System.Windows.Forms.Label()
        PaymentDateLabel = New System.Windows.Forms.Label()
        PaymentTypeLabel = New System.Windows.Forms.Label()
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'InvoiceIDLabel
        '
        InvoiceIDLabel.AutoSize = True
        InvoiceIDLabel.Location = New System.Drawing.Point(29, 53)
        InvoiceIDLabel.Name = "InvoiceIDLabel"
        InvoiceIDLabel.Size = New System.Drawing.Size(59, 13)
        InvoiceIDLabel.TabIndex = 1
        InvoiceIDLabel.Text = "Invoice ID:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(29, 79)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(68, 13)
        CustomerIDLabel.TabIndex = 3
        CustomerIDLabel.Text = "Customer ID:"
        '
        'PaymentLabel
        '
        PaymentLabel.AutoSize = True
        PaymentLabel.Location = New System.Drawing.Point(29, 105)
        PaymentLabel.Name = "PaymentLabel"
        PaymentLabel.Size = New System.Drawing.Size(51, 13)
        PaymentLabel.TabIndex = 5
        PaymentLabel.Text = "Payment:"
        '
        'PaymentDateLabel
        '
        PaymentDateLabel.AutoSize = True
        PaymentDateLabel.Location = New System.Drawing.Point(29, 132)
        PaymentDateLabel.Name = "PaymentDateLabel"
        PaymentDateLabel.Size = New System.Drawing.Size(77, 13)
        PaymentDateLabel.TabIndex = 7
        PaymentDateLabel.Text = "Payment Date:"
        '
        'PaymentTypeLabel
        '
        PaymentTypeLabel.AutoSize = True
        PaymentTypeLabel.Location = New System.Drawing.Point(29, 157)
        PaymentTypeLabel.Name = "PaymentTypeLabel"
        PaymentTypeLabel.Size = New System.Drawing.Size(78, 13)
        PaymentTypeLabel.TabIndex = 9
        PaymentTypeLabel.Text = "Payment Type:"
        '
        'ABSDataSet
        '
        Me.ABSDataSet.DataSetName = "ABSDataSet"
        Me.ABSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PaymentsBindingSource
        '
        Me.PaymentsBindingSource.DataMember = "Payments"
        Me.PaymentsBindingSource.DataSource = Me.ABSDataSet
        '
        'PaymentsTableAdapter
        '
        Me.PaymentsTableAdapter.ClearBeforeFill = True
        '
        'PaymentsBindingNavigator
        '
        Me.PaymentsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PaymentsBindingNavigator.BindingSource = Me.PaymentsBindingSource
        Me.PaymentsBindingNavigator.CountItem = Nothing
        Me.PaymentsBindingNavigator.DeleteItem = Nothing
        Me.PaymentsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorSeparator1, Me.BindingNavigatorSeparator2, Me.PaymentsBindingNavigatorSaveItem})
        Me.PaymentsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PaymentsBindingNavigator.MoveFirstItem = Nothing
        Me.PaymentsBindingNavigator.MoveLastItem = Nothing
        Me.PaymentsBindingNavigator.MoveNextItem = Nothing
        Me.PaymentsBindingNavigator.MovePreviousItem = Nothing
        Me.PaymentsBindingNavigator.Name = "PaymentsBindingNavigator"
        Me.PaymentsBindingNavigator.PositionItem = Nothing
        Me.PaymentsBindingNavigator.Size = New System.Drawing.Size(333, 25)
        Me.PaymentsBindingNavigator.TabIndex = 0
        Me.PaymentsBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PaymentsBindingNavigatorSaveItem
        '
        Me.PaymentsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PaymentsBindingNavigatorSaveItem.Image = CType(resources.GetObject("PaymentsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PaymentsBindingNavigatorSaveItem.Name = "PaymentsBindingNavigatorSaveItem"
        Me.PaymentsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PaymentsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'InvoiceIDTextBox
        '
        Me.InvoiceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentsBindingSource, "InvoiceID", True))
        Me.InvoiceIDTextBox.Location = New System.Drawing.Point(113, 50)
        Me.InvoiceIDTextBox.Name = "InvoiceIDTextBox"
        Me.InvoiceIDTextBox.Size = New System.Drawing.Size(141, 20)
        Me.InvoiceIDTextBox.TabIndex = 2
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentsBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(113, 76)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(141, 20)
        Me.CustomerIDTextBox.TabIndex = 4
        '
        'PaymentTextBox
        '
        Me.PaymentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentsBindingSource, "Payment", True))
        Me.PaymentTextBox.Location = New System.Drawing.Point(113, 102)
        Me.PaymentTextBox.Name = "PaymentTextBox"
        Me.PaymentTextBox.Size = New System.Drawing.Size(141, 20)
        Me.PaymentTextBox.TabIndex = 6
        '
        'PaymentDateDateTimePicker
        '
        Me.PaymentDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentsBindingSource, "PaymentDate", True))
        Me.PaymentDateDateTimePicker.Location = New System.Drawing.Point(113, 128)
        Me.PaymentDateDateTimePicker.Name = "PaymentDateDateTimePicker"
        Me.PaymentDateDateTimePicker.Size = New System.Drawing.Size(141, 20)
        Me.PaymentDateDateTimePicker.TabIndex = 8
        '
        'PaymentTypeTextBox
        '
        Me.PaymentTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentsBindingSource, "PaymentType", True))
        Me.PaymentTypeTextBox.Location = New System.Drawing.Point(113, 154)
        Me.PaymentTypeTextBox.Name = "PaymentTypeTextBox"
        Me.PaymentTypeTextBox.Size = New System.Drawing.Size(141, 20)
        Me.PaymentTypeTextBox.TabIndex = 10
        '
        'EnterPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 266)
        Me.Controls.Add(InvoiceIDLabel)
        Me.Controls.Add(Me.InvoiceIDTextBox)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CustomerIDTextBox)
        Me.Controls.Add(PaymentLabel)
        Me.Controls.Add(Me.PaymentTextBox)
        Me.Controls.Add(PaymentDateLabel)
        Me.Controls.Add(Me.PaymentDateDateTimePicker)
        Me.Controls.Add(PaymentTypeLabel)
        Me.Controls.Add(Me.PaymentTypeTextBox)
        Me.Controls.Add(Me.PaymentsBindingNavigator)
        Me.Name = "EnterPayment"
        Me.ShowIcon = False
        Me.Text = "Enter Payment"
        CType(Me.ABSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentsBindingNavigator.ResumeLayout(False)
        Me.PaymentsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ABSDataSet As AdvancedBusinessSolution.ABSDataSet
    Friend WithEvents PaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentsTableAdapter As AdvancedBusinessSolution.ABSDataSetTableAdapters.PaymentsTableAdapter
    Friend WithEvents PaymentsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PaymentsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvoiceIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PaymentTypeTextBox As System.Windows.Forms.TextBox
End Class
