<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadSheetEntryEdit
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
        Dim EnteredByLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim CustomerPurchaseOrderLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim DeliveryDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.txtOrderID = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.txtLoadNumber = New System.Windows.Forms.TextBox
        Me.txtTrailerNumber = New System.Windows.Forms.TextBox
        Me.dtLoadDate = New System.Windows.Forms.DateTimePicker
        Me.txtPurchaseOrder = New System.Windows.Forms.TextBox
        Me.txtDeliveryDate = New System.Windows.Forms.TextBox
        Me.txtOrderDate = New System.Windows.Forms.TextBox
        Me.txtCustomer = New System.Windows.Forms.TextBox
        Me.txtLoadSheetID = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.dgItems = New System.Windows.Forms.DataGridView
        EnteredByLabel = New System.Windows.Forms.Label
        IDLabel = New System.Windows.Forms.Label
        CustomerPurchaseOrderLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        DeliveryDateLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EnteredByLabel
        '
        EnteredByLabel.AutoSize = True
        EnteredByLabel.Location = New System.Drawing.Point(345, 74)
        EnteredByLabel.Name = "EnteredByLabel"
        EnteredByLabel.Size = New System.Drawing.Size(79, 13)
        EnteredByLabel.TabIndex = 72
        EnteredByLabel.Text = "Trailer Number:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(345, 22)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(79, 13)
        IDLabel.TabIndex = 66
        IDLabel.Text = "Load Sheet ID:"
        '
        'CustomerPurchaseOrderLabel
        '
        CustomerPurchaseOrderLabel.AutoSize = True
        CustomerPurchaseOrderLabel.Location = New System.Drawing.Point(7, 74)
        CustomerPurchaseOrderLabel.Name = "CustomerPurchaseOrderLabel"
        CustomerPurchaseOrderLabel.Size = New System.Drawing.Size(84, 13)
        CustomerPurchaseOrderLabel.TabIndex = 67
        CustomerPurchaseOrderLabel.Text = "Purchase Order:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(7, 22)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(54, 13)
        CustomerIDLabel.TabIndex = 68
        CustomerIDLabel.Text = "Customer:"
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.Location = New System.Drawing.Point(6, 48)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(83, 13)
        OrderDateLabel.TabIndex = 69
        OrderDateLabel.Text = "Order/Del Date:"
        '
        'DeliveryDateLabel
        '
        DeliveryDateLabel.AutoSize = True
        DeliveryDateLabel.Location = New System.Drawing.Point(7, 100)
        DeliveryDateLabel.Name = "DeliveryDateLabel"
        DeliveryDateLabel.Size = New System.Drawing.Size(50, 13)
        DeliveryDateLabel.TabIndex = 70
        DeliveryDateLabel.Text = "Order ID:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(345, 48)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(60, 13)
        StatusLabel.TabIndex = 71
        StatusLabel.Text = "Load Date:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(345, 100)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(74, 13)
        Label1.TabIndex = 74
        Label1.Text = "Load Number:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Controls.Add(Me.txtOrderID)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnExit)
        Me.GroupBox1.Controls.Add(Me.txtLoadNumber)
        Me.GroupBox1.Controls.Add(Me.txtTrailerNumber)
        Me.GroupBox1.Controls.Add(Me.dtLoadDate)
        Me.GroupBox1.Controls.Add(Me.txtPurchaseOrder)
        Me.GroupBox1.Controls.Add(Me.txtDeliveryDate)
        Me.GroupBox1.Controls.Add(Me.txtOrderDate)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.txtCustomer)
        Me.GroupBox1.Controls.Add(Me.txtLoadSheetID)
        Me.GroupBox1.Controls.Add(EnteredByLabel)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(CustomerPurchaseOrderLabel)
        Me.GroupBox1.Controls.Add(CustomerIDLabel)
        Me.GroupBox1.Controls.Add(OrderDateLabel)
        Me.GroupBox1.Controls.Add(DeliveryDateLabel)
        Me.GroupBox1.Controls.Add(StatusLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(819, 125)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Order Info"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(737, 23)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(76, 26)
        Me.btnPrint.TabIndex = 84
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'txtOrderID
        '
        Me.txtOrderID.Location = New System.Drawing.Point(92, 97)
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.ReadOnly = True
        Me.txtOrderID.Size = New System.Drawing.Size(116, 20)
        Me.txtOrderID.TabIndex = 83
        Me.txtOrderID.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(737, 55)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(76, 26)
        Me.btnSave.TabIndex = 81
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(737, 87)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(76, 26)
        Me.btnExit.TabIndex = 82
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'txtLoadNumber
        '
        Me.txtLoadNumber.Location = New System.Drawing.Point(428, 97)
        Me.txtLoadNumber.Name = "txtLoadNumber"
        Me.txtLoadNumber.Size = New System.Drawing.Size(116, 20)
        Me.txtLoadNumber.TabIndex = 80
        '
        'txtTrailerNumber
        '
        Me.txtTrailerNumber.Location = New System.Drawing.Point(428, 71)
        Me.txtTrailerNumber.Name = "txtTrailerNumber"
        Me.txtTrailerNumber.Size = New System.Drawing.Size(116, 20)
        Me.txtTrailerNumber.TabIndex = 79
        '
        'dtLoadDate
        '
        Me.dtLoadDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtLoadDate.Location = New System.Drawing.Point(428, 45)
        Me.dtLoadDate.Name = "dtLoadDate"
        Me.dtLoadDate.Size = New System.Drawing.Size(116, 20)
        Me.dtLoadDate.TabIndex = 78
        '
        'txtPurchaseOrder
        '
        Me.txtPurchaseOrder.Location = New System.Drawing.Point(92, 71)
        Me.txtPurchaseOrder.Name = "txtPurchaseOrder"
        Me.txtPurchaseOrder.ReadOnly = True
        Me.txtPurchaseOrder.Size = New System.Drawing.Size(227, 20)
        Me.txtPurchaseOrder.TabIndex = 77
        Me.txtPurchaseOrder.TabStop = False
        '
        'txtDeliveryDate
        '
        Me.txtDeliveryDate.Location = New System.Drawing.Point(209, 45)
        Me.txtDeliveryDate.Name = "txtDeliveryDate"
        Me.txtDeliveryDate.ReadOnly = True
        Me.txtDeliveryDate.Size = New System.Drawing.Size(110, 20)
        Me.txtDeliveryDate.TabIndex = 76
        Me.txtDeliveryDate.TabStop = False
        '
        'txtOrderDate
        '
        Me.txtOrderDate.Location = New System.Drawing.Point(92, 45)
        Me.txtOrderDate.Name = "txtOrderDate"
        Me.txtOrderDate.ReadOnly = True
        Me.txtOrderDate.Size = New System.Drawing.Size(111, 20)
        Me.txtOrderDate.TabIndex = 75
        Me.txtOrderDate.TabStop = False
        '
        'txtCustomer
        '
        Me.txtCustomer.Location = New System.Drawing.Point(92, 19)
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.ReadOnly = True
        Me.txtCustomer.Size = New System.Drawing.Size(227, 20)
        Me.txtCustomer.TabIndex = 73
        Me.txtCustomer.TabStop = False
        '
        'txtLoadSheetID
        '
        Me.txtLoadSheetID.Location = New System.Drawing.Point(428, 19)
        Me.txtLoadSheetID.Name = "txtLoadSheetID"
        Me.txtLoadSheetID.ReadOnly = True
        Me.txtLoadSheetID.Size = New System.Drawing.Size(116, 20)
        Me.txtLoadSheetID.TabIndex = 65
        Me.txtLoadSheetID.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.dgItems)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(819, 346)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Order Line Items"
        '
        'dgItems
        '
        Me.dgItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgItems.Location = New System.Drawing.Point(9, 19)
        Me.dgItems.Name = "dgItems"
        Me.dgItems.Size = New System.Drawing.Size(804, 321)
        Me.dgItems.TabIndex = 0
        '
        'LoadSheetEntryEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 493)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "LoadSheetEntryEdit"
        Me.Text = "Load Sheet Entry/Edit"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadSheetID As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchaseOrder As System.Windows.Forms.TextBox
    Friend WithEvents txtDeliveryDate As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderDate As System.Windows.Forms.TextBox
    Friend WithEvents dtLoadDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLoadNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtTrailerNumber As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents dgItems As System.Windows.Forms.DataGridView
    Friend WithEvents txtOrderID As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
