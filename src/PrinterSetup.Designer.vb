<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrinterSetup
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
        Me.cmbCSCushions = New System.Windows.Forms.ComboBox
        Me.cmbCSGlue = New System.Windows.Forms.ComboBox
        Me.cmbCSFiber = New System.Windows.Forms.ComboBox
        Me.cmbCSParts = New System.Windows.Forms.ComboBox
        Me.cmbPSCushions = New System.Windows.Forms.ComboBox
        Me.cmbPSParts = New System.Windows.Forms.ComboBox
        Me.cmbSFCushions = New System.Windows.Forms.ComboBox
        Me.cmbSFParts = New System.Windows.Forms.ComboBox
        Me.cmbLFiber = New System.Windows.Forms.ComboBox
        Me.cmbLParts = New System.Windows.Forms.ComboBox
        Me.cmbLGlue = New System.Windows.Forms.ComboBox
        Me.cmbInvoice = New System.Windows.Forms.ComboBox
        Me.cmbCSAll = New System.Windows.Forms.ComboBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.txtCSAll = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PrinterSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrinterSetupDataSet = New EVRADEX.PrinterSetupDataSet
        Me.PrinterSetupTableAdapter = New EVRADEX.PrinterSetupDataSetTableAdapters.PrinterSetupTableAdapter
        Me.PCNameTextBox = New System.Windows.Forms.TextBox
        Dim PCNameLabel As System.Windows.Forms.Label
        PCNameLabel = New System.Windows.Forms.Label
        CType(Me.PrinterSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterSetupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbCSCushions
        '
        Me.cmbCSCushions.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSCushionPrinter", True))
        Me.cmbCSCushions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSCushions.FormattingEnabled = True
        Me.cmbCSCushions.Location = New System.Drawing.Point(247, 42)
        Me.cmbCSCushions.Name = "cmbCSCushions"
        Me.cmbCSCushions.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSCushions.TabIndex = 47
        '
        'cmbCSGlue
        '
        Me.cmbCSGlue.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSGluePrinter", True))
        Me.cmbCSGlue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSGlue.FormattingEnabled = True
        Me.cmbCSGlue.Location = New System.Drawing.Point(247, 63)
        Me.cmbCSGlue.Name = "cmbCSGlue"
        Me.cmbCSGlue.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSGlue.TabIndex = 50
        '
        'cmbCSFiber
        '
        Me.cmbCSFiber.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSFiberPrinter", True))
        Me.cmbCSFiber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSFiber.FormattingEnabled = True
        Me.cmbCSFiber.Location = New System.Drawing.Point(247, 84)
        Me.cmbCSFiber.Name = "cmbCSFiber"
        Me.cmbCSFiber.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSFiber.TabIndex = 53
        '
        'cmbCSParts
        '
        Me.cmbCSParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSPartsPrinter", True))
        Me.cmbCSParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSParts.FormattingEnabled = True
        Me.cmbCSParts.Location = New System.Drawing.Point(247, 105)
        Me.cmbCSParts.Name = "cmbCSParts"
        Me.cmbCSParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSParts.TabIndex = 56
        '
        'cmbPSCushions
        '
        Me.cmbPSCushions.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "PSCushionPrinter", True))
        Me.cmbPSCushions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSCushions.FormattingEnabled = True
        Me.cmbPSCushions.Location = New System.Drawing.Point(247, 131)
        Me.cmbPSCushions.Name = "cmbPSCushions"
        Me.cmbPSCushions.Size = New System.Drawing.Size(278, 21)
        Me.cmbPSCushions.TabIndex = 59
        '
        'cmbPSParts
        '
        Me.cmbPSParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "PSPartsPrinter", True))
        Me.cmbPSParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSParts.FormattingEnabled = True
        Me.cmbPSParts.Location = New System.Drawing.Point(247, 152)
        Me.cmbPSParts.Name = "cmbPSParts"
        Me.cmbPSParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbPSParts.TabIndex = 62
        '
        'cmbSFCushions
        '
        Me.cmbSFCushions.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "SFCushionPrinter", True))
        Me.cmbSFCushions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSFCushions.FormattingEnabled = True
        Me.cmbSFCushions.Location = New System.Drawing.Point(247, 178)
        Me.cmbSFCushions.Name = "cmbSFCushions"
        Me.cmbSFCushions.Size = New System.Drawing.Size(278, 21)
        Me.cmbSFCushions.TabIndex = 65
        '
        'cmbSFParts
        '
        Me.cmbSFParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "SFPartsPrinter", True))
        Me.cmbSFParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSFParts.FormattingEnabled = True
        Me.cmbSFParts.Location = New System.Drawing.Point(247, 199)
        Me.cmbSFParts.Name = "cmbSFParts"
        Me.cmbSFParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbSFParts.TabIndex = 68
        '
        'cmbLFiber
        '
        Me.cmbLFiber.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "LFiberPrinter", True))
        Me.cmbLFiber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLFiber.FormattingEnabled = True
        Me.cmbLFiber.Location = New System.Drawing.Point(247, 226)
        Me.cmbLFiber.Name = "cmbLFiber"
        Me.cmbLFiber.Size = New System.Drawing.Size(278, 21)
        Me.cmbLFiber.TabIndex = 71
        '
        'cmbLParts
        '
        Me.cmbLParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "LPartsPrinter", True))
        Me.cmbLParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLParts.FormattingEnabled = True
        Me.cmbLParts.Location = New System.Drawing.Point(247, 247)
        Me.cmbLParts.Name = "cmbLParts"
        Me.cmbLParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbLParts.TabIndex = 76
        '
        'cmbLGlue
        '
        Me.cmbLGlue.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "LGluePrinter", True))
        Me.cmbLGlue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLGlue.FormattingEnabled = True
        Me.cmbLGlue.Location = New System.Drawing.Point(247, 268)
        Me.cmbLGlue.Name = "cmbLGlue"
        Me.cmbLGlue.Size = New System.Drawing.Size(278, 21)
        Me.cmbLGlue.TabIndex = 79
        '
        'cmbInvoice
        '
        Me.cmbInvoice.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "InvoicePrinter", True))
        Me.cmbInvoice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInvoice.FormattingEnabled = True
        Me.cmbInvoice.Location = New System.Drawing.Point(247, 295)
        Me.cmbInvoice.Name = "cmbInvoice"
        Me.cmbInvoice.Size = New System.Drawing.Size(278, 21)
        Me.cmbInvoice.TabIndex = 82
        '
        'cmbCSAll
        '
        Me.cmbCSAll.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSAllPrinter", True))
        Me.cmbCSAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSAll.FormattingEnabled = True
        Me.cmbCSAll.Location = New System.Drawing.Point(247, 21)
        Me.cmbCSAll.Name = "cmbCSAll"
        Me.cmbCSAll.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSAll.TabIndex = 44
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(450, 322)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 84
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(369, 322)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 83
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(358, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "Printer"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(170, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Print Qty"
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "InvoiceQty", True))
        Me.TextBox16.Location = New System.Drawing.Point(141, 295)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 81
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "LGlueQty", True))
        Me.TextBox15.Location = New System.Drawing.Point(141, 268)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 78
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "LPartsQty", True))
        Me.TextBox14.Location = New System.Drawing.Point(141, 247)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 75
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "LFiberQty", True))
        Me.TextBox13.Location = New System.Drawing.Point(141, 226)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 70
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "SFPartsQty", True))
        Me.TextBox12.Location = New System.Drawing.Point(141, 199)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 67
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "SFCushionQty", True))
        Me.TextBox11.Location = New System.Drawing.Point(141, 178)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 64
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PSPartsQty", True))
        Me.TextBox10.Location = New System.Drawing.Point(141, 152)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 61
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PSCushionQty", True))
        Me.TextBox9.Location = New System.Drawing.Point(141, 131)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 58
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSPartsQty", True))
        Me.TextBox8.Location = New System.Drawing.Point(141, 105)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 55
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSFiberQty", True))
        Me.TextBox7.Location = New System.Drawing.Point(141, 84)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 52
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSGlueQty", True))
        Me.TextBox6.Location = New System.Drawing.Point(141, 63)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 49
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSCushionQty", True))
        Me.TextBox5.Location = New System.Drawing.Point(141, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 46
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCSAll
        '
        Me.txtCSAll.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSAllQty", True))
        Me.txtCSAll.Location = New System.Drawing.Point(141, 21)
        Me.txtCSAll.Name = "txtCSAll"
        Me.txtCSAll.Size = New System.Drawing.Size(100, 20)
        Me.txtCSAll.TabIndex = 43
        Me.txtCSAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Cut Sheet - All Items:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 13)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Cut Sheet - Cushions:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Cut Sheet - Glue:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Cut Sheet - Fiber:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Cut Sheet - Parts:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 13)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Plain Shipper - Cushions:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 13)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Plain Shipper - Parts:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 13)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Shipper Form - Cushions:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 202)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Shipper Form - Parts:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 229)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "Labels - Fiber:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 250)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "Labels - Parts:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 271)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 96
        Me.Label12.Text = "Labels - Glue:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 298)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Invoice:"
        '
        'PrinterSetupBindingSource
        '
        Me.PrinterSetupBindingSource.DataMember = "PrinterSetup"
        Me.PrinterSetupBindingSource.DataSource = Me.PrinterSetupDataSet
        '
        'PrinterSetupDataSet
        '
        Me.PrinterSetupDataSet.DataSetName = "PrinterSetupDataSet"
        Me.PrinterSetupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrinterSetupTableAdapter
        '
        Me.PrinterSetupTableAdapter.ClearBeforeFill = True
        '
        'PCNameLabel
        '
        PCNameLabel.AutoSize = True
        PCNameLabel.Location = New System.Drawing.Point(7, 332)
        PCNameLabel.Name = "PCNameLabel"
        PCNameLabel.Size = New System.Drawing.Size(55, 13)
        PCNameLabel.TabIndex = 97
        PCNameLabel.Text = "PC Name:"
        '
        'PCNameTextBox
        '
        Me.PCNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PCName", True))
        Me.PCNameTextBox.Location = New System.Drawing.Point(141, 329)
        Me.PCNameTextBox.Name = "PCNameTextBox"
        Me.PCNameTextBox.ReadOnly = True
        Me.PCNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PCNameTextBox.TabIndex = 98
        '
        'PrinterSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 372)
        Me.Controls.Add(PCNameLabel)
        Me.Controls.Add(Me.PCNameTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbCSCushions)
        Me.Controls.Add(Me.cmbCSGlue)
        Me.Controls.Add(Me.cmbCSFiber)
        Me.Controls.Add(Me.cmbCSParts)
        Me.Controls.Add(Me.cmbPSCushions)
        Me.Controls.Add(Me.cmbPSParts)
        Me.Controls.Add(Me.cmbSFCushions)
        Me.Controls.Add(Me.cmbSFParts)
        Me.Controls.Add(Me.cmbLFiber)
        Me.Controls.Add(Me.cmbLParts)
        Me.Controls.Add(Me.cmbLGlue)
        Me.Controls.Add(Me.cmbInvoice)
        Me.Controls.Add(Me.cmbCSAll)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.txtCSAll)
        Me.Name = "PrinterSetup"
        Me.Text = "Printer Setup"
        CType(Me.PrinterSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterSetupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbCSCushions As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSGlue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSFiber As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPSCushions As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPSParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSFCushions As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSFParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLFiber As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLGlue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInvoice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSAll As System.Windows.Forms.ComboBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents txtCSAll As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PrinterSetupDataSet As EVRADEX.PrinterSetupDataSet
    Friend WithEvents PrinterSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrinterSetupTableAdapter As EVRADEX.PrinterSetupDataSetTableAdapters.PrinterSetupTableAdapter
    Friend WithEvents PCNameTextBox As System.Windows.Forms.TextBox
End Class
