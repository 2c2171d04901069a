Partial Class OrderEntry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim IDLabel As System.Windows.Forms.Label
        Dim CustomerPurchaseOrderLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim DeliveryDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim BillToLabel As System.Windows.Forms.Label
        Dim BillToAddress1Label As System.Windows.Forms.Label
        Dim BillToAddress2Label As System.Windows.Forms.Label
        Dim BillToCityLabel As System.Windows.Forms.Label
        Dim BillToStateLabel As System.Windows.Forms.Label
        Dim BillToPhoneLabel As System.Windows.Forms.Label
        Dim BillToFaxLabel As System.Windows.Forms.Label
        Dim ShipToLabel As System.Windows.Forms.Label
        Dim ShipToAddress1Label As System.Windows.Forms.Label
        Dim ShipToAddress2Label As System.Windows.Forms.Label
        Dim ShipToCityLabel As System.Windows.Forms.Label
        Dim ShipToStateLabel As System.Windows.Forms.Label
        Dim ShipToPhoneLabel As System.Windows.Forms.Label
        Dim ShipToFaxLabel As System.Windows.Forms.Label
        Dim EnteredByLabel As System.Windows.Forms.Label
        Dim EnteredDateLabel As System.Windows.Forms.Label
        Dim TermsIDLabel As System.Windows.Forms.Label
        Dim MemoLabel As System.Windows.Forms.Label
        Dim SubtotalLabel As System.Windows.Forms.Label
        Dim FreightLabel As System.Windows.Forms.Label
        Dim MiscLabel As System.Windows.Forms.Label
        Dim TotalLabel As System.Windows.Forms.Label
        Dim TotalCostLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim OrdersItemsDataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.OrdersDataSet = New EVRADEX.OrdersDataSet
        Me.OrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersTableAdapter = New EVRADEX.OrdersDataSetTableAdapters.OrdersTableAdapter
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.EnteredDateTextBox = New System.Windows.Forms.TextBox
        Me.EnteredByTextBox = New System.Windows.Forms.TextBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.CustomerPurchaseOrderTextBox = New System.Windows.Forms.TextBox
        Me.CustomerIDComboBox = New System.Windows.Forms.ComboBox
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EVRADEX.CustomerDataSet
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DeliveryDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TermsIDComboBox = New System.Windows.Forms.ComboBox
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TermsDataSet = New EVRADEX.TermsDataSet
        Me.BillToTextBox = New System.Windows.Forms.TextBox
        Me.BillToAddress1TextBox = New System.Windows.Forms.TextBox
        Me.BillToAddress2TextBox = New System.Windows.Forms.TextBox
        Me.BillToCityTextBox = New System.Windows.Forms.TextBox
        Me.BillToStateTextBox = New System.Windows.Forms.TextBox
        Me.BillToZipTextBox = New System.Windows.Forms.TextBox
        Me.BillToPhoneMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.BillToFaxMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cmbShipTo = New System.Windows.Forms.ComboBox
        Me.CustomerShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToTextBox = New System.Windows.Forms.TextBox
        Me.ShipToAddress1TextBox = New System.Windows.Forms.TextBox
        Me.ShipToAddress2TextBox = New System.Windows.Forms.TextBox
        Me.ShipToCityTextBox = New System.Windows.Forms.TextBox
        Me.ShipToStateTextBox = New System.Windows.Forms.TextBox
        Me.ShipToZipTextBox = New System.Windows.Forms.TextBox
        Me.ShipToPhoneMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.ShipToFaxMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtUpcharge = New System.Windows.Forms.TextBox
        Me.SubtotalTextBox = New System.Windows.Forms.TextBox
        Me.FreightTextBox = New System.Windows.Forms.TextBox
        Me.MiscTextBox = New System.Windows.Forms.TextBox
        Me.TotalTextBox = New System.Windows.Forms.TextBox
        Me.TotalCostTextBox = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnZero = New System.Windows.Forms.Button
        Me.txtUpchargeRate = New System.Windows.Forms.TextBox
        Me.btnRecalc = New System.Windows.Forms.Button
        Me.chkCustomerStyles = New System.Windows.Forms.CheckBox
        Me.btnPreview = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnDown = New System.Windows.Forms.Button
        Me.btnUp = New System.Windows.Forms.Button
        Me.OrdersItemsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StyleName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtyPerSet = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrdersItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New EVRADEX.CustomerDataSetTableAdapters.CustomerTableAdapter
        Me.TermsTableAdapter = New EVRADEX.TermsDataSetTableAdapters.TermsTableAdapter
        Me.OrdersItemsTableAdapter = New EVRADEX.OrdersDataSetTableAdapters.OrdersItemsTableAdapter
        Me.StyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StyleEntryDataSet = New EVRADEX.StyleEntryDataSet
        Me.StyleTableAdapter = New EVRADEX.StyleEntryDataSetTableAdapters.StyleTableAdapter
        Me.CustomerShipToTableAdapter = New EVRADEX.CustomerDataSetTableAdapters.CustomerShipToTableAdapter
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.txtUpdateCostExt = New System.Windows.Forms.TextBox
        Me.txtUpdateCostEach = New System.Windows.Forms.TextBox
        Me.txtUpdateItemID = New System.Windows.Forms.TextBox
        Me.txtUpdateName = New System.Windows.Forms.TextBox
        Me.txtUpdateSyle = New System.Windows.Forms.TextBox
        Me.txtUpdateItem = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtUpdatePriceExt = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtUpdatePriceEach = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtUpdateQtyPerSet = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtUpdateQty = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtUpdateComment = New System.Windows.Forms.TextBox
        Me.txtUpdateLine = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnInsert = New System.Windows.Forms.Button
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.txtLine = New System.Windows.Forms.TextBox
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbStyle = New System.Windows.Forms.ComboBox
        IDLabel = New System.Windows.Forms.Label
        CustomerPurchaseOrderLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        DeliveryDateLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        BillToLabel = New System.Windows.Forms.Label
        BillToAddress1Label = New System.Windows.Forms.Label
        BillToAddress2Label = New System.Windows.Forms.Label
        BillToCityLabel = New System.Windows.Forms.Label
        BillToStateLabel = New System.Windows.Forms.Label
        BillToPhoneLabel = New System.Windows.Forms.Label
        BillToFaxLabel = New System.Windows.Forms.Label
        ShipToLabel = New System.Windows.Forms.Label
        ShipToAddress1Label = New System.Windows.Forms.Label
        ShipToAddress2Label = New System.Windows.Forms.Label
        ShipToCityLabel = New System.Windows.Forms.Label
        ShipToStateLabel = New System.Windows.Forms.Label
        ShipToPhoneLabel = New System.Windows.Forms.Label
        ShipToFaxLabel = New System.Windows.Forms.Label
        EnteredByLabel = New System.Windows.Forms.Label
        EnteredDateLabel = New System.Windows.Forms.Label
        TermsIDLabel = New System.Windows.Forms.Label
        MemoLabel = New System.Windows.Forms.Label
        SubtotalLabel = New System.Windows.Forms.Label
        FreightLabel = New System.Windows.Forms.Label
        MiscLabel = New System.Windows.Forms.Label
        TotalLabel = New System.Windows.Forms.Label
        TotalCostLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.CustomerShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.OrdersItemsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleEntryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(350, 12)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 15
        IDLabel.Text = "ID:"
        '
        'CustomerPurchaseOrderLabel
        '
        CustomerPurchaseOrderLabel.AutoSize = True
        CustomerPurchaseOrderLabel.Location = New System.Drawing.Point(7, 97)
        CustomerPurchaseOrderLabel.Name = "CustomerPurchaseOrderLabel"
        CustomerPurchaseOrderLabel.Size = New System.Drawing.Size(84, 13)
        CustomerPurchaseOrderLabel.TabIndex = 17
        CustomerPurchaseOrderLabel.Text = "Purchase Order:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(7, 12)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(54, 13)
        CustomerIDLabel.TabIndex = 19
        CustomerIDLabel.Text = "Customer:"
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.Location = New System.Drawing.Point(7, 45)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(62, 13)
        OrderDateLabel.TabIndex = 21
        OrderDateLabel.Text = "Order Date:"
        '
        'DeliveryDateLabel
        '
        DeliveryDateLabel.AutoSize = True
        DeliveryDateLabel.Location = New System.Drawing.Point(7, 71)
        DeliveryDateLabel.Name = "DeliveryDateLabel"
        DeliveryDateLabel.Size = New System.Drawing.Size(74, 13)
        DeliveryDateLabel.TabIndex = 23
        DeliveryDateLabel.Text = "Delivery Date:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(350, 45)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(40, 13)
        StatusLabel.TabIndex = 27
        StatusLabel.Text = "Status:"
        '
        'BillToLabel
        '
        BillToLabel.AutoSize = True
        BillToLabel.Location = New System.Drawing.Point(6, 9)
        BillToLabel.Name = "BillToLabel"
        BillToLabel.Size = New System.Drawing.Size(39, 13)
        BillToLabel.TabIndex = 43
        BillToLabel.Text = "Bill To:"
        '
        'BillToAddress1Label
        '
        BillToAddress1Label.AutoSize = True
        BillToAddress1Label.Location = New System.Drawing.Point(6, 35)
        BillToAddress1Label.Name = "BillToAddress1Label"
        BillToAddress1Label.Size = New System.Drawing.Size(89, 13)
        BillToAddress1Label.TabIndex = 45
        BillToAddress1Label.Text = "Bill To Address 1:"
        '
        'BillToAddress2Label
        '
        BillToAddress2Label.AutoSize = True
        BillToAddress2Label.Location = New System.Drawing.Point(6, 61)
        BillToAddress2Label.Name = "BillToAddress2Label"
        BillToAddress2Label.Size = New System.Drawing.Size(89, 13)
        BillToAddress2Label.TabIndex = 47
        BillToAddress2Label.Text = "Bill To Address 2:"
        '
        'BillToCityLabel
        '
        BillToCityLabel.AutoSize = True
        BillToCityLabel.Location = New System.Drawing.Point(6, 87)
        BillToCityLabel.Name = "BillToCityLabel"
        BillToCityLabel.Size = New System.Drawing.Size(59, 13)
        BillToCityLabel.TabIndex = 49
        BillToCityLabel.Text = "Bill To City:"
        '
        'BillToStateLabel
        '
        BillToStateLabel.AutoSize = True
        BillToStateLabel.Location = New System.Drawing.Point(6, 113)
        BillToStateLabel.Name = "BillToStateLabel"
        BillToStateLabel.Size = New System.Drawing.Size(87, 13)
        BillToStateLabel.TabIndex = 51
        BillToStateLabel.Text = "Bill To State/Zip:"
        '
        'BillToPhoneLabel
        '
        BillToPhoneLabel.AutoSize = True
        BillToPhoneLabel.Location = New System.Drawing.Point(315, 9)
        BillToPhoneLabel.Name = "BillToPhoneLabel"
        BillToPhoneLabel.Size = New System.Drawing.Size(73, 13)
        BillToPhoneLabel.TabIndex = 55
        BillToPhoneLabel.Text = "Bill To Phone:"
        '
        'BillToFaxLabel
        '
        BillToFaxLabel.AutoSize = True
        BillToFaxLabel.Location = New System.Drawing.Point(315, 35)
        BillToFaxLabel.Name = "BillToFaxLabel"
        BillToFaxLabel.Size = New System.Drawing.Size(59, 13)
        BillToFaxLabel.TabIndex = 57
        BillToFaxLabel.Text = "Bill To Fax:"
        '
        'ShipToLabel
        '
        ShipToLabel.AutoSize = True
        ShipToLabel.Location = New System.Drawing.Point(4, 35)
        ShipToLabel.Name = "ShipToLabel"
        ShipToLabel.Size = New System.Drawing.Size(47, 13)
        ShipToLabel.TabIndex = 59
        ShipToLabel.Text = "Ship To:"
        '
        'ShipToAddress1Label
        '
        ShipToAddress1Label.AutoSize = True
        ShipToAddress1Label.Location = New System.Drawing.Point(4, 61)
        ShipToAddress1Label.Name = "ShipToAddress1Label"
        ShipToAddress1Label.Size = New System.Drawing.Size(97, 13)
        ShipToAddress1Label.TabIndex = 61
        ShipToAddress1Label.Text = "Ship To Address 1:"
        '
        'ShipToAddress2Label
        '
        ShipToAddress2Label.AutoSize = True
        ShipToAddress2Label.Location = New System.Drawing.Point(4, 87)
        ShipToAddress2Label.Name = "ShipToAddress2Label"
        ShipToAddress2Label.Size = New System.Drawing.Size(97, 13)
        ShipToAddress2Label.TabIndex = 63
        ShipToAddress2Label.Text = "Ship To Address 2:"
        '
        'ShipToCityLabel
        '
        ShipToCityLabel.AutoSize = True
        ShipToCityLabel.Location = New System.Drawing.Point(308, 9)
        ShipToCityLabel.Name = "ShipToCityLabel"
        ShipToCityLabel.Size = New System.Drawing.Size(67, 13)
        ShipToCityLabel.TabIndex = 65
        ShipToCityLabel.Text = "Ship To City:"
        '
        'ShipToStateLabel
        '
        ShipToStateLabel.AutoSize = True
        ShipToStateLabel.Location = New System.Drawing.Point(308, 35)
        ShipToStateLabel.Name = "ShipToStateLabel"
        ShipToStateLabel.Size = New System.Drawing.Size(95, 13)
        ShipToStateLabel.TabIndex = 67
        ShipToStateLabel.Text = "Ship To State/Zip:"
        '
        'ShipToPhoneLabel
        '
        ShipToPhoneLabel.AutoSize = True
        ShipToPhoneLabel.Location = New System.Drawing.Point(308, 61)
        ShipToPhoneLabel.Name = "ShipToPhoneLabel"
        ShipToPhoneLabel.Size = New System.Drawing.Size(81, 13)
        ShipToPhoneLabel.TabIndex = 71
        ShipToPhoneLabel.Text = "Ship To Phone:"
        '
        'ShipToFaxLabel
        '
        ShipToFaxLabel.AutoSize = True
        ShipToFaxLabel.Location = New System.Drawing.Point(308, 87)
        ShipToFaxLabel.Name = "ShipToFaxLabel"
        ShipToFaxLabel.Size = New System.Drawing.Size(67, 13)
        ShipToFaxLabel.TabIndex = 73
        ShipToFaxLabel.Text = "Ship To Fax:"
        '
        'EnteredByLabel
        '
        EnteredByLabel.AutoSize = True
        EnteredByLabel.Location = New System.Drawing.Point(350, 71)
        EnteredByLabel.Name = "EnteredByLabel"
        EnteredByLabel.Size = New System.Drawing.Size(62, 13)
        EnteredByLabel.TabIndex = 63
        EnteredByLabel.Text = "Entered By:"
        '
        'EnteredDateLabel
        '
        EnteredDateLabel.AutoSize = True
        EnteredDateLabel.Location = New System.Drawing.Point(350, 97)
        EnteredDateLabel.Name = "EnteredDateLabel"
        EnteredDateLabel.Size = New System.Drawing.Size(73, 13)
        EnteredDateLabel.TabIndex = 65
        EnteredDateLabel.Text = "Entered Date:"
        '
        'TermsIDLabel
        '
        TermsIDLabel.AutoSize = True
        TermsIDLabel.Location = New System.Drawing.Point(315, 87)
        TermsIDLabel.Name = "TermsIDLabel"
        TermsIDLabel.Size = New System.Drawing.Size(39, 13)
        TermsIDLabel.TabIndex = 59
        TermsIDLabel.Text = "Terms:"
        '
        'MemoLabel
        '
        MemoLabel.AutoSize = True
        MemoLabel.Location = New System.Drawing.Point(4, 2)
        MemoLabel.Name = "MemoLabel"
        MemoLabel.Size = New System.Drawing.Size(39, 13)
        MemoLabel.TabIndex = 25
        MemoLabel.Text = "Memo:"
        '
        'SubtotalLabel
        '
        SubtotalLabel.AutoSize = True
        SubtotalLabel.Location = New System.Drawing.Point(7, 9)
        SubtotalLabel.Name = "SubtotalLabel"
        SubtotalLabel.Size = New System.Drawing.Size(49, 13)
        SubtotalLabel.TabIndex = 27
        SubtotalLabel.Text = "Subtotal:"
        '
        'FreightLabel
        '
        FreightLabel.AutoSize = True
        FreightLabel.Location = New System.Drawing.Point(7, 35)
        FreightLabel.Name = "FreightLabel"
        FreightLabel.Size = New System.Drawing.Size(42, 13)
        FreightLabel.TabIndex = 29
        FreightLabel.Text = "Freight:"
        '
        'MiscLabel
        '
        MiscLabel.AutoSize = True
        MiscLabel.Location = New System.Drawing.Point(7, 61)
        MiscLabel.Name = "MiscLabel"
        MiscLabel.Size = New System.Drawing.Size(32, 13)
        MiscLabel.TabIndex = 31
        MiscLabel.Text = "Misc:"
        '
        'TotalLabel
        '
        TotalLabel.AutoSize = True
        TotalLabel.Location = New System.Drawing.Point(7, 114)
        TotalLabel.Name = "TotalLabel"
        TotalLabel.Size = New System.Drawing.Size(34, 13)
        TotalLabel.TabIndex = 33
        TotalLabel.Text = "Total:"
        '
        'TotalCostLabel
        '
        TotalCostLabel.AutoSize = True
        TotalCostLabel.Location = New System.Drawing.Point(-2, 140)
        TotalCostLabel.Name = "TotalCostLabel"
        TotalCostLabel.Size = New System.Drawing.Size(58, 13)
        TotalCostLabel.TabIndex = 35
        TotalCostLabel.Text = "Total Cost:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(4, 11)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(40, 13)
        Label5.TabIndex = 76
        Label5.Text = "Select:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(7, 87)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(57, 13)
        Label9.TabIndex = 38
        Label9.Text = "Upcharge:"
        '
        'Label16
        '
        Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(427, 10)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(57, 13)
        Label16.TabIndex = 72
        Label16.Text = "Upcharge:"
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrdersBindingSource
        '
        Me.OrdersBindingSource.DataMember = "Orders"
        Me.OrdersBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(666, 162)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.EnteredDateTextBox)
        Me.TabPage1.Controls.Add(Me.EnteredByTextBox)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.IDTextBox)
        Me.TabPage1.Controls.Add(EnteredByLabel)
        Me.TabPage1.Controls.Add(EnteredDateLabel)
        Me.TabPage1.Controls.Add(IDLabel)
        Me.TabPage1.Controls.Add(CustomerPurchaseOrderLabel)
        Me.TabPage1.Controls.Add(Me.CustomerPurchaseOrderTextBox)
        Me.TabPage1.Controls.Add(CustomerIDLabel)
        Me.TabPage1.Controls.Add(Me.CustomerIDComboBox)
        Me.TabPage1.Controls.Add(OrderDateLabel)
        Me.TabPage1.Controls.Add(Me.OrderDateDateTimePicker)
        Me.TabPage1.Controls.Add(DeliveryDateLabel)
        Me.TabPage1.Controls.Add(Me.DeliveryDateDateTimePicker)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(658, 136)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Order Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'EnteredDateTextBox
        '
        Me.EnteredDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "EnteredDate", True))
        Me.EnteredDateTextBox.Location = New System.Drawing.Point(428, 94)
        Me.EnteredDateTextBox.Name = "EnteredDateTextBox"
        Me.EnteredDateTextBox.ReadOnly = True
        Me.EnteredDateTextBox.Size = New System.Drawing.Size(173, 20)
        Me.EnteredDateTextBox.TabIndex = 7
        Me.EnteredDateTextBox.TabStop = False
        '
        'EnteredByTextBox
        '
        Me.EnteredByTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "EnteredBy", True))
        Me.EnteredByTextBox.Location = New System.Drawing.Point(428, 68)
        Me.EnteredByTextBox.Name = "EnteredByTextBox"
        Me.EnteredByTextBox.ReadOnly = True
        Me.EnteredByTextBox.Size = New System.Drawing.Size(173, 20)
        Me.EnteredByTextBox.TabIndex = 6
        Me.EnteredByTextBox.TabStop = False
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(428, 42)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.ReadOnly = True
        Me.StatusTextBox.Size = New System.Drawing.Size(173, 20)
        Me.StatusTextBox.TabIndex = 5
        Me.StatusTextBox.TabStop = False
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(428, 9)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(173, 20)
        Me.IDTextBox.TabIndex = 4
        Me.IDTextBox.TabStop = False
        '
        'CustomerPurchaseOrderTextBox
        '
        Me.CustomerPurchaseOrderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "CustomerPurchaseOrder", True))
        Me.CustomerPurchaseOrderTextBox.Location = New System.Drawing.Point(94, 94)
        Me.CustomerPurchaseOrderTextBox.Name = "CustomerPurchaseOrderTextBox"
        Me.CustomerPurchaseOrderTextBox.Size = New System.Drawing.Size(116, 20)
        Me.CustomerPurchaseOrderTextBox.TabIndex = 3
        '
        'CustomerIDComboBox
        '
        Me.CustomerIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CustomerIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CustomerIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrdersBindingSource, "CustomerID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CustomerIDComboBox.DataSource = Me.CustomerBindingSource
        Me.CustomerIDComboBox.DisplayMember = "Name"
        Me.CustomerIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomerIDComboBox.FormattingEnabled = True
        Me.CustomerIDComboBox.Location = New System.Drawing.Point(94, 9)
        Me.CustomerIDComboBox.Name = "CustomerIDComboBox"
        Me.CustomerIDComboBox.Size = New System.Drawing.Size(238, 21)
        Me.CustomerIDComboBox.TabIndex = 0
        Me.CustomerIDComboBox.ValueMember = "ID"
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Customer"
        Me.CustomerBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "OrderDate", True))
        Me.OrderDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OrderDateDateTimePicker.Location = New System.Drawing.Point(94, 41)
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        Me.OrderDateDateTimePicker.Size = New System.Drawing.Size(116, 20)
        Me.OrderDateDateTimePicker.TabIndex = 1
        '
        'DeliveryDateDateTimePicker
        '
        Me.DeliveryDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OrdersBindingSource, "DeliveryDate", True))
        Me.DeliveryDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DeliveryDateDateTimePicker.Location = New System.Drawing.Point(94, 67)
        Me.DeliveryDateDateTimePicker.Name = "DeliveryDateDateTimePicker"
        Me.DeliveryDateDateTimePicker.Size = New System.Drawing.Size(116, 20)
        Me.DeliveryDateDateTimePicker.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(TermsIDLabel)
        Me.TabPage2.Controls.Add(Me.TermsIDComboBox)
        Me.TabPage2.Controls.Add(BillToLabel)
        Me.TabPage2.Controls.Add(Me.BillToTextBox)
        Me.TabPage2.Controls.Add(BillToAddress1Label)
        Me.TabPage2.Controls.Add(Me.BillToAddress1TextBox)
        Me.TabPage2.Controls.Add(BillToAddress2Label)
        Me.TabPage2.Controls.Add(Me.BillToAddress2TextBox)
        Me.TabPage2.Controls.Add(BillToCityLabel)
        Me.TabPage2.Controls.Add(Me.BillToCityTextBox)
        Me.TabPage2.Controls.Add(BillToStateLabel)
        Me.TabPage2.Controls.Add(Me.BillToStateTextBox)
        Me.TabPage2.Controls.Add(Me.BillToZipTextBox)
        Me.TabPage2.Controls.Add(BillToPhoneLabel)
        Me.TabPage2.Controls.Add(Me.BillToPhoneMaskedTextBox)
        Me.TabPage2.Controls.Add(BillToFaxLabel)
        Me.TabPage2.Controls.Add(Me.BillToFaxMaskedTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(658, 136)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Billing Information"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TermsIDComboBox
        '
        Me.TermsIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TermsIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TermsIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OrdersBindingSource, "TermsID", True))
        Me.TermsIDComboBox.DataSource = Me.TermsBindingSource
        Me.TermsIDComboBox.DisplayMember = "Name"
        Me.TermsIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TermsIDComboBox.FormattingEnabled = True
        Me.TermsIDComboBox.Location = New System.Drawing.Point(394, 83)
        Me.TermsIDComboBox.Name = "TermsIDComboBox"
        Me.TermsIDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.TermsIDComboBox.TabIndex = 60
        Me.TermsIDComboBox.ValueMember = "ID"
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.TermsDataSet
        '
        'TermsDataSet
        '
        Me.TermsDataSet.DataSetName = "TermsDataSet"
        Me.TermsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillToTextBox
        '
        Me.BillToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillTo", True))
        Me.BillToTextBox.Location = New System.Drawing.Point(104, 6)
        Me.BillToTextBox.Name = "BillToTextBox"
        Me.BillToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToTextBox.TabIndex = 44
        '
        'BillToAddress1TextBox
        '
        Me.BillToAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToAddress1", True))
        Me.BillToAddress1TextBox.Location = New System.Drawing.Point(104, 32)
        Me.BillToAddress1TextBox.Name = "BillToAddress1TextBox"
        Me.BillToAddress1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToAddress1TextBox.TabIndex = 46
        '
        'BillToAddress2TextBox
        '
        Me.BillToAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToAddress2", True))
        Me.BillToAddress2TextBox.Location = New System.Drawing.Point(104, 58)
        Me.BillToAddress2TextBox.Name = "BillToAddress2TextBox"
        Me.BillToAddress2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToAddress2TextBox.TabIndex = 48
        '
        'BillToCityTextBox
        '
        Me.BillToCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToCity", True))
        Me.BillToCityTextBox.Location = New System.Drawing.Point(104, 84)
        Me.BillToCityTextBox.Name = "BillToCityTextBox"
        Me.BillToCityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToCityTextBox.TabIndex = 50
        '
        'BillToStateTextBox
        '
        Me.BillToStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToState", True))
        Me.BillToStateTextBox.Location = New System.Drawing.Point(104, 110)
        Me.BillToStateTextBox.Name = "BillToStateTextBox"
        Me.BillToStateTextBox.Size = New System.Drawing.Size(84, 20)
        Me.BillToStateTextBox.TabIndex = 52
        '
        'BillToZipTextBox
        '
        Me.BillToZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToZip", True))
        Me.BillToZipTextBox.Location = New System.Drawing.Point(194, 110)
        Me.BillToZipTextBox.Name = "BillToZipTextBox"
        Me.BillToZipTextBox.Size = New System.Drawing.Size(110, 20)
        Me.BillToZipTextBox.TabIndex = 54
        '
        'BillToPhoneMaskedTextBox
        '
        Me.BillToPhoneMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToPhone", True))
        Me.BillToPhoneMaskedTextBox.Location = New System.Drawing.Point(394, 6)
        Me.BillToPhoneMaskedTextBox.Mask = "(999) 000-0000"
        Me.BillToPhoneMaskedTextBox.Name = "BillToPhoneMaskedTextBox"
        Me.BillToPhoneMaskedTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToPhoneMaskedTextBox.TabIndex = 56
        '
        'BillToFaxMaskedTextBox
        '
        Me.BillToFaxMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "BillToFax", True))
        Me.BillToFaxMaskedTextBox.Location = New System.Drawing.Point(394, 32)
        Me.BillToFaxMaskedTextBox.Mask = "(999) 000-0000"
        Me.BillToFaxMaskedTextBox.Name = "BillToFaxMaskedTextBox"
        Me.BillToFaxMaskedTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BillToFaxMaskedTextBox.TabIndex = 58
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Label5)
        Me.TabPage3.Controls.Add(Me.cmbShipTo)
        Me.TabPage3.Controls.Add(ShipToLabel)
        Me.TabPage3.Controls.Add(Me.ShipToTextBox)
        Me.TabPage3.Controls.Add(ShipToAddress1Label)
        Me.TabPage3.Controls.Add(Me.ShipToAddress1TextBox)
        Me.TabPage3.Controls.Add(ShipToAddress2Label)
        Me.TabPage3.Controls.Add(Me.ShipToAddress2TextBox)
        Me.TabPage3.Controls.Add(ShipToCityLabel)
        Me.TabPage3.Controls.Add(Me.ShipToCityTextBox)
        Me.TabPage3.Controls.Add(ShipToStateLabel)
        Me.TabPage3.Controls.Add(Me.ShipToStateTextBox)
        Me.TabPage3.Controls.Add(Me.ShipToZipTextBox)
        Me.TabPage3.Controls.Add(ShipToPhoneLabel)
        Me.TabPage3.Controls.Add(Me.ShipToPhoneMaskedTextBox)
        Me.TabPage3.Controls.Add(ShipToFaxLabel)
        Me.TabPage3.Controls.Add(Me.ShipToFaxMaskedTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(658, 136)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Shipping Information"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmbShipTo
        '
        Me.cmbShipTo.DataSource = Me.CustomerShipToBindingSource
        Me.cmbShipTo.DisplayMember = "ShipTo"
        Me.cmbShipTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShipTo.FormattingEnabled = True
        Me.cmbShipTo.Location = New System.Drawing.Point(102, 8)
        Me.cmbShipTo.Name = "cmbShipTo"
        Me.cmbShipTo.Size = New System.Drawing.Size(199, 21)
        Me.cmbShipTo.TabIndex = 75
        Me.cmbShipTo.ValueMember = "ID"
        '
        'CustomerShipToBindingSource
        '
        Me.CustomerShipToBindingSource.DataMember = "FK_Customer_CustomerShipTo"
        Me.CustomerShipToBindingSource.DataSource = Me.CustomerBindingSource
        '
        'ShipToTextBox
        '
        Me.ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipTo", True))
        Me.ShipToTextBox.Location = New System.Drawing.Point(102, 32)
        Me.ShipToTextBox.Name = "ShipToTextBox"
        Me.ShipToTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToTextBox.TabIndex = 60
        '
        'ShipToAddress1TextBox
        '
        Me.ShipToAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToAddress1", True))
        Me.ShipToAddress1TextBox.Location = New System.Drawing.Point(102, 58)
        Me.ShipToAddress1TextBox.Name = "ShipToAddress1TextBox"
        Me.ShipToAddress1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToAddress1TextBox.TabIndex = 62
        '
        'ShipToAddress2TextBox
        '
        Me.ShipToAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToAddress2", True))
        Me.ShipToAddress2TextBox.Location = New System.Drawing.Point(102, 84)
        Me.ShipToAddress2TextBox.Name = "ShipToAddress2TextBox"
        Me.ShipToAddress2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToAddress2TextBox.TabIndex = 64
        '
        'ShipToCityTextBox
        '
        Me.ShipToCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToCity", True))
        Me.ShipToCityTextBox.Location = New System.Drawing.Point(406, 6)
        Me.ShipToCityTextBox.Name = "ShipToCityTextBox"
        Me.ShipToCityTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToCityTextBox.TabIndex = 66
        '
        'ShipToStateTextBox
        '
        Me.ShipToStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToState", True))
        Me.ShipToStateTextBox.Location = New System.Drawing.Point(406, 32)
        Me.ShipToStateTextBox.Name = "ShipToStateTextBox"
        Me.ShipToStateTextBox.Size = New System.Drawing.Size(84, 20)
        Me.ShipToStateTextBox.TabIndex = 68
        '
        'ShipToZipTextBox
        '
        Me.ShipToZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToZip", True))
        Me.ShipToZipTextBox.Location = New System.Drawing.Point(496, 32)
        Me.ShipToZipTextBox.Name = "ShipToZipTextBox"
        Me.ShipToZipTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ShipToZipTextBox.TabIndex = 70
        '
        'ShipToPhoneMaskedTextBox
        '
        Me.ShipToPhoneMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToPhone", True))
        Me.ShipToPhoneMaskedTextBox.Location = New System.Drawing.Point(406, 58)
        Me.ShipToPhoneMaskedTextBox.Mask = "(999) 000-0000"
        Me.ShipToPhoneMaskedTextBox.Name = "ShipToPhoneMaskedTextBox"
        Me.ShipToPhoneMaskedTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToPhoneMaskedTextBox.TabIndex = 72
        '
        'ShipToFaxMaskedTextBox
        '
        Me.ShipToFaxMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "ShipToFax", True))
        Me.ShipToFaxMaskedTextBox.Location = New System.Drawing.Point(406, 84)
        Me.ShipToFaxMaskedTextBox.Mask = "(999) 000-0000"
        Me.ShipToFaxMaskedTextBox.Name = "ShipToFaxMaskedTextBox"
        Me.ShipToFaxMaskedTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ShipToFaxMaskedTextBox.TabIndex = 74
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(MemoLabel)
        Me.Panel1.Controls.Add(Me.MemoTextBox)
        Me.Panel1.Location = New System.Drawing.Point(3, 485)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(995, 101)
        Me.Panel1.TabIndex = 3
        '
        'MemoTextBox
        '
        Me.MemoTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(5, 18)
        Me.MemoTextBox.Multiline = True
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(987, 80)
        Me.MemoTextBox.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.txtUpcharge)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(SubtotalLabel)
        Me.Panel2.Controls.Add(Me.SubtotalTextBox)
        Me.Panel2.Controls.Add(FreightLabel)
        Me.Panel2.Controls.Add(Me.FreightTextBox)
        Me.Panel2.Controls.Add(MiscLabel)
        Me.Panel2.Controls.Add(Me.MiscTextBox)
        Me.Panel2.Controls.Add(TotalLabel)
        Me.Panel2.Controls.Add(Me.TotalTextBox)
        Me.Panel2.Controls.Add(TotalCostLabel)
        Me.Panel2.Controls.Add(Me.TotalCostTextBox)
        Me.Panel2.Location = New System.Drawing.Point(1009, 485)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(170, 136)
        Me.Panel2.TabIndex = 4
        '
        'txtUpcharge
        '
        Me.txtUpcharge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Upcharge", True))
        Me.txtUpcharge.Location = New System.Drawing.Point(62, 84)
        Me.txtUpcharge.Name = "txtUpcharge"
        Me.txtUpcharge.ReadOnly = True
        Me.txtUpcharge.Size = New System.Drawing.Size(101, 20)
        Me.txtUpcharge.TabIndex = 39
        Me.txtUpcharge.TabStop = False
        Me.txtUpcharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SubtotalTextBox
        '
        Me.SubtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.SubtotalTextBox.Location = New System.Drawing.Point(62, 6)
        Me.SubtotalTextBox.Name = "SubtotalTextBox"
        Me.SubtotalTextBox.ReadOnly = True
        Me.SubtotalTextBox.Size = New System.Drawing.Size(101, 20)
        Me.SubtotalTextBox.TabIndex = 28
        Me.SubtotalTextBox.TabStop = False
        Me.SubtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Freight", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.FreightTextBox.Location = New System.Drawing.Point(62, 32)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(101, 20)
        Me.FreightTextBox.TabIndex = 0
        Me.FreightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MiscTextBox
        '
        Me.MiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Misc", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.MiscTextBox.Location = New System.Drawing.Point(62, 58)
        Me.MiscTextBox.Name = "MiscTextBox"
        Me.MiscTextBox.Size = New System.Drawing.Size(101, 20)
        Me.MiscTextBox.TabIndex = 1
        Me.MiscTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "Total", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.TotalTextBox.Location = New System.Drawing.Point(62, 111)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.ReadOnly = True
        Me.TotalTextBox.Size = New System.Drawing.Size(101, 20)
        Me.TotalTextBox.TabIndex = 34
        Me.TotalTextBox.TabStop = False
        Me.TotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalCostTextBox
        '
        Me.TotalCostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrdersBindingSource, "TotalCost", True))
        Me.TotalCostTextBox.Location = New System.Drawing.Point(62, 137)
        Me.TotalCostTextBox.Name = "TotalCostTextBox"
        Me.TotalCostTextBox.Size = New System.Drawing.Size(101, 20)
        Me.TotalCostTextBox.TabIndex = 36
        Me.TotalCostTextBox.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.btnZero)
        Me.Panel3.Controls.Add(Label16)
        Me.Panel3.Controls.Add(Me.txtUpchargeRate)
        Me.Panel3.Controls.Add(Me.btnRecalc)
        Me.Panel3.Controls.Add(Me.chkCustomerStyles)
        Me.Panel3.Controls.Add(Me.btnPreview)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.btnSave)
        Me.Panel3.Controls.Add(Me.btnNew)
        Me.Panel3.Controls.Add(Me.btnExit)
        Me.Panel3.Location = New System.Drawing.Point(4, 589)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(994, 35)
        Me.Panel3.TabIndex = 5
        '
        'btnZero
        '
        Me.btnZero.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZero.Location = New System.Drawing.Point(344, 3)
        Me.btnZero.Name = "btnZero"
        Me.btnZero.Size = New System.Drawing.Size(76, 26)
        Me.btnZero.TabIndex = 73
        Me.btnZero.Text = "Zero Order"
        Me.btnZero.UseVisualStyleBackColor = True
        '
        'txtUpchargeRate
        '
        Me.txtUpchargeRate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUpchargeRate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomerBindingSource, "Upcharge", True))
        Me.txtUpchargeRate.Location = New System.Drawing.Point(490, 7)
        Me.txtUpchargeRate.Name = "txtUpchargeRate"
        Me.txtUpchargeRate.Size = New System.Drawing.Size(92, 20)
        Me.txtUpchargeRate.TabIndex = 71
        '
        'btnRecalc
        '
        Me.btnRecalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecalc.Location = New System.Drawing.Point(587, 3)
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Size = New System.Drawing.Size(76, 26)
        Me.btnRecalc.TabIndex = 6
        Me.btnRecalc.Text = "Recalc"
        Me.btnRecalc.UseVisualStyleBackColor = True
        '
        'chkCustomerStyles
        '
        Me.chkCustomerStyles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCustomerStyles.AutoSize = True
        Me.chkCustomerStyles.Checked = True
        Me.chkCustomerStyles.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCustomerStyles.Location = New System.Drawing.Point(96, 11)
        Me.chkCustomerStyles.Name = "chkCustomerStyles"
        Me.chkCustomerStyles.Size = New System.Drawing.Size(198, 17)
        Me.chkCustomerStyles.TabIndex = 5
        Me.chkCustomerStyles.Text = "Allow Selected Customer Styles Only"
        Me.chkCustomerStyles.UseVisualStyleBackColor = True
        '
        'btnPreview
        '
        Me.btnPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreview.Location = New System.Drawing.Point(670, 3)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(76, 26)
        Me.btnPreview.TabIndex = 4
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(18, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 17)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(752, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(76, 26)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Location = New System.Drawing.Point(834, 3)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(76, 26)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(916, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(76, 26)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.btnDown)
        Me.Panel4.Controls.Add(Me.btnUp)
        Me.Panel4.Controls.Add(Me.OrdersItemsDataGridView)
        Me.Panel4.Location = New System.Drawing.Point(3, 216)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1172, 263)
        Me.Panel4.TabIndex = 67
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Location = New System.Drawing.Point(1139, 149)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(30, 69)
        Me.btnDown.TabIndex = 3
        Me.btnDown.Text = "\|/"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Location = New System.Drawing.Point(1139, 74)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(30, 69)
        Me.btnUp.TabIndex = 2
        Me.btnUp.Text = "/|\"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'OrdersItemsDataGridView
        '
        Me.OrdersItemsDataGridView.AllowDrop = True
        Me.OrdersItemsDataGridView.AllowUserToAddRows = False
        Me.OrdersItemsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrdersItemsDataGridView.AutoGenerateColumns = False
        OrdersItemsDataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        OrdersItemsDataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        OrdersItemsDataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OrdersItemsDataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        OrdersItemsDataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        OrdersItemsDataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        OrdersItemsDataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OrdersItemsDataGridView.ColumnHeadersDefaultCellStyle = OrdersItemsDataGridViewCellStyle4
        Me.OrdersItemsDataGridView.ColumnHeadersHeight = 40
        Me.OrdersItemsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.StyleName, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.QtyPerSet, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.OrdersItemsDataGridView.DataSource = Me.OrdersItemsBindingSource
        Me.OrdersItemsDataGridView.Location = New System.Drawing.Point(2, 2)
        Me.OrdersItemsDataGridView.MultiSelect = False
        Me.OrdersItemsDataGridView.Name = "OrdersItemsDataGridView"
        Me.OrdersItemsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OrdersItemsDataGridView.Size = New System.Drawing.Size(1131, 258)
        Me.OrdersItemsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OrderID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OrderID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemNumber"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 33
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Line"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn3.HeaderText = "Line"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 33
        '
        'StyleName
        '
        Me.StyleName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StyleName.DataPropertyName = "StyleName"
        Me.StyleName.HeaderText = "Style"
        Me.StyleName.Name = "StyleName"
        Me.StyleName.ReadOnly = True
        Me.StyleName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StyleName.Width = 36
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 41
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Quantity"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 52
        '
        'QtyPerSet
        '
        Me.QtyPerSet.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.QtyPerSet.DataPropertyName = "QtyPerSet"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.QtyPerSet.DefaultCellStyle = DataGridViewCellStyle8
        Me.QtyPerSet.HeaderText = "Qty Per Set"
        Me.QtyPerSet.Name = "QtyPerSet"
        Me.QtyPerSet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.QtyPerSet.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PriceEach"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.HeaderText = "Price Each"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 59
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PriceExt"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn9.HeaderText = "Price Ext"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CostEach"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CostEach"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CostExt"
        Me.DataGridViewTextBoxColumn11.HeaderText = "CostExt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Memo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ctl/Cmt"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 75
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OrdersItemsBindingSource
        '
        Me.OrdersItemsBindingSource.DataMember = "FK_Orders_OrdersItems"
        Me.OrdersItemsBindingSource.DataSource = Me.OrdersBindingSource
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'OrdersItemsTableAdapter
        '
        Me.OrdersItemsTableAdapter.ClearBeforeFill = True
        '
        'StyleBindingSource
        '
        Me.StyleBindingSource.DataMember = "Style"
        Me.StyleBindingSource.DataSource = Me.StyleEntryDataSet
        '
        'StyleEntryDataSet
        '
        Me.StyleEntryDataSet.DataSetName = "StyleEntryDataSet"
        Me.StyleEntryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StyleTableAdapter
        '
        Me.StyleTableAdapter.ClearBeforeFill = True
        '
        'CustomerShipToTableAdapter
        '
        Me.CustomerShipToTableAdapter.ClearBeforeFill = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Location = New System.Drawing.Point(703, 46)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(670, 105)
        Me.TabControl2.TabIndex = 68
        Me.TabControl2.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(662, 79)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Insert"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtUpdateCostExt)
        Me.TabPage5.Controls.Add(Me.txtUpdateCostEach)
        Me.TabPage5.Controls.Add(Me.txtUpdateItemID)
        Me.TabPage5.Controls.Add(Me.txtUpdateName)
        Me.TabPage5.Controls.Add(Me.txtUpdateSyle)
        Me.TabPage5.Controls.Add(Me.txtUpdateItem)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Controls.Add(Me.txtUpdatePriceExt)
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.txtUpdatePriceEach)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.txtUpdateQtyPerSet)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Controls.Add(Me.txtUpdateQty)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.txtUpdateComment)
        Me.TabPage5.Controls.Add(Me.txtUpdateLine)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Controls.Add(Me.Label6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(662, 79)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Update"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtUpdateCostExt
        '
        Me.txtUpdateCostExt.Location = New System.Drawing.Point(587, 33)
        Me.txtUpdateCostExt.Name = "txtUpdateCostExt"
        Me.txtUpdateCostExt.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateCostExt.TabIndex = 38
        '
        'txtUpdateCostEach
        '
        Me.txtUpdateCostEach.Location = New System.Drawing.Point(587, 17)
        Me.txtUpdateCostEach.Name = "txtUpdateCostEach"
        Me.txtUpdateCostEach.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateCostEach.TabIndex = 37
        '
        'txtUpdateItemID
        '
        Me.txtUpdateItemID.Location = New System.Drawing.Point(586, 3)
        Me.txtUpdateItemID.Name = "txtUpdateItemID"
        Me.txtUpdateItemID.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateItemID.TabIndex = 36
        '
        'txtUpdateName
        '
        Me.txtUpdateName.Location = New System.Drawing.Point(383, 3)
        Me.txtUpdateName.Name = "txtUpdateName"
        Me.txtUpdateName.Size = New System.Drawing.Size(190, 20)
        Me.txtUpdateName.TabIndex = 35
        '
        'txtUpdateSyle
        '
        Me.txtUpdateSyle.Location = New System.Drawing.Point(155, 3)
        Me.txtUpdateSyle.Name = "txtUpdateSyle"
        Me.txtUpdateSyle.Size = New System.Drawing.Size(181, 20)
        Me.txtUpdateSyle.TabIndex = 34
        '
        'txtUpdateItem
        '
        Me.txtUpdateItem.Location = New System.Drawing.Point(36, 3)
        Me.txtUpdateItem.Name = "txtUpdateItem"
        Me.txtUpdateItem.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateItem.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(312, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Price Ext"
        '
        'txtUpdatePriceExt
        '
        Me.txtUpdatePriceExt.Location = New System.Drawing.Point(307, 53)
        Me.txtUpdatePriceExt.Name = "txtUpdatePriceExt"
        Me.txtUpdatePriceExt.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdatePriceExt.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Item"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(236, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Price Each"
        '
        'txtUpdatePriceEach
        '
        Me.txtUpdatePriceEach.Location = New System.Drawing.Point(231, 53)
        Me.txtUpdatePriceEach.Name = "txtUpdatePriceEach"
        Me.txtUpdatePriceEach.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdatePriceEach.TabIndex = 28
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(158, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Qty Per Set"
        '
        'txtUpdateQtyPerSet
        '
        Me.txtUpdateQtyPerSet.Location = New System.Drawing.Point(155, 53)
        Me.txtUpdateQtyPerSet.Name = "txtUpdateQtyPerSet"
        Me.txtUpdateQtyPerSet.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateQtyPerSet.TabIndex = 26
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(100, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Qty"
        '
        'txtUpdateQty
        '
        Me.txtUpdateQty.Location = New System.Drawing.Point(79, 53)
        Me.txtUpdateQty.Name = "txtUpdateQty"
        Me.txtUpdateQty.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateQty.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(484, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Control/Comment"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Line"
        '
        'txtUpdateComment
        '
        Me.txtUpdateComment.Location = New System.Drawing.Point(383, 53)
        Me.txtUpdateComment.Name = "txtUpdateComment"
        Me.txtUpdateComment.Size = New System.Drawing.Size(274, 20)
        Me.txtUpdateComment.TabIndex = 20
        '
        'txtUpdateLine
        '
        Me.txtUpdateLine.Location = New System.Drawing.Point(3, 53)
        Me.txtUpdateLine.Name = "txtUpdateLine"
        Me.txtUpdateLine.Size = New System.Drawing.Size(70, 20)
        Me.txtUpdateLine.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(342, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(119, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Style"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.btnInsert)
        Me.Panel5.Controls.Add(Me.txtComment)
        Me.Panel5.Controls.Add(Me.txtLine)
        Me.Panel5.Controls.Add(Me.txtQty)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.cmbStyle)
        Me.Panel5.Location = New System.Drawing.Point(5, 166)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(664, 44)
        Me.Panel5.TabIndex = 69
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(458, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Control/Comment"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(346, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Line"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(251, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Qty"
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(586, 18)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 22
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(418, 19)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(162, 20)
        Me.txtComment.TabIndex = 21
        '
        'txtLine
        '
        Me.txtLine.Location = New System.Drawing.Point(306, 19)
        Me.txtLine.MaxLength = 50
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Size = New System.Drawing.Size(106, 20)
        Me.txtLine.TabIndex = 20
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(230, 19)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(70, 20)
        Me.txtQty.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Style"
        '
        'cmbStyle
        '
        Me.cmbStyle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbStyle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbStyle.DataSource = Me.StyleBindingSource
        Me.cmbStyle.DisplayMember = "Name"
        Me.cmbStyle.FormattingEnabled = True
        Me.cmbStyle.Location = New System.Drawing.Point(3, 18)
        Me.cmbStyle.Name = "cmbStyle"
        Me.cmbStyle.Size = New System.Drawing.Size(221, 21)
        Me.cmbStyle.TabIndex = 18
        Me.cmbStyle.ValueMember = "ID"
        '
        'OrderEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 621)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.KeyPreview = True
        Me.Name = "OrderEntry"
        Me.Text = "Order Entry/Edit"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.CustomerShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.OrdersItemsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleEntryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
