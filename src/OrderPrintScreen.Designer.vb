<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderPrintScreen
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
        Me.txtOrderID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCSAll = New System.Windows.Forms.TextBox()
        Me.PrinterSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrinterSetupDataSet = New EVRADEX.PrinterSetupDataSet()
        Me.txtCSCushions = New System.Windows.Forms.TextBox()
        Me.txtCSGlue = New System.Windows.Forms.TextBox()
        Me.txtCSFiber = New System.Windows.Forms.TextBox()
        Me.txtCSParts = New System.Windows.Forms.TextBox()
        Me.txtPSCushions = New System.Windows.Forms.TextBox()
        Me.txtPSParts = New System.Windows.Forms.TextBox()
        Me.txtSFCushions = New System.Windows.Forms.TextBox()
        Me.txtSFParts = New System.Windows.Forms.TextBox()
        Me.txtLFiber = New System.Windows.Forms.TextBox()
        Me.txtLParts = New System.Windows.Forms.TextBox()
        Me.txtLGlue = New System.Windows.Forms.TextBox()
        Me.txtInvoice = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.cmbCSAll = New System.Windows.Forms.ComboBox()
        Me.cmbInvoice = New System.Windows.Forms.ComboBox()
        Me.cmbLGlue = New System.Windows.Forms.ComboBox()
        Me.cmbLParts = New System.Windows.Forms.ComboBox()
        Me.cmbLFiber = New System.Windows.Forms.ComboBox()
        Me.cmbSFParts = New System.Windows.Forms.ComboBox()
        Me.cmbSFCushions = New System.Windows.Forms.ComboBox()
        Me.cmbPSParts = New System.Windows.Forms.ComboBox()
        Me.cmbPSCushions = New System.Windows.Forms.ComboBox()
        Me.cmbCSParts = New System.Windows.Forms.ComboBox()
        Me.cmbCSFiber = New System.Windows.Forms.ComboBox()
        Me.cmbCSGlue = New System.Windows.Forms.ComboBox()
        Me.cmbCSCushions = New System.Windows.Forms.ComboBox()
        Me.chkCSAll = New System.Windows.Forms.CheckBox()
        Me.chkCSCushions = New System.Windows.Forms.CheckBox()
        Me.chkCSGlue = New System.Windows.Forms.CheckBox()
        Me.chkCSFIber = New System.Windows.Forms.CheckBox()
        Me.chkCSParts = New System.Windows.Forms.CheckBox()
        Me.chkPSCushions = New System.Windows.Forms.CheckBox()
        Me.chkPSParts = New System.Windows.Forms.CheckBox()
        Me.chkSFCushions = New System.Windows.Forms.CheckBox()
        Me.chkSFParts = New System.Windows.Forms.CheckBox()
        Me.chkLFiber = New System.Windows.Forms.CheckBox()
        Me.chkLParts = New System.Windows.Forms.CheckBox()
        Me.chkLGlue = New System.Windows.Forms.CheckBox()
        Me.chkInvoice = New System.Windows.Forms.CheckBox()
        Me.PrinterSetupTableAdapter = New EVRADEX.PrinterSetupDataSetTableAdapters.PrinterSetupTableAdapter()
        Me.btnCheck = New System.Windows.Forms.Button()
        Me.btnUncheck = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkCSAllPDF = New System.Windows.Forms.CheckBox()
        Me.chkCSCushionsPDF = New System.Windows.Forms.CheckBox()
        Me.chkCSGluePDF = New System.Windows.Forms.CheckBox()
        Me.chkCSFIberPDF = New System.Windows.Forms.CheckBox()
        Me.chkCSPartsPDF = New System.Windows.Forms.CheckBox()
        Me.chkPSCushionsPDF = New System.Windows.Forms.CheckBox()
        Me.chkPSPartsPDF = New System.Windows.Forms.CheckBox()
        Me.chkSFCushionsPDF = New System.Windows.Forms.CheckBox()
        Me.chkSFPartsPDF = New System.Windows.Forms.CheckBox()
        Me.chkLFiberPDF = New System.Windows.Forms.CheckBox()
        Me.chkLPartsPDF = New System.Windows.Forms.CheckBox()
        Me.chkLGluePDF = New System.Windows.Forms.CheckBox()
        Me.chkInvoicePDF = New System.Windows.Forms.CheckBox()
        Me.btnUnCheckPDF = New System.Windows.Forms.Button()
        Me.btnCheckPDF = New System.Windows.Forms.Button()
        Me.chkPSPartsPDF2 = New System.Windows.Forms.CheckBox()
        Me.chkPSCushionsPDF2 = New System.Windows.Forms.CheckBox()
        Me.chkPSParts2 = New System.Windows.Forms.CheckBox()
        Me.chkPSCushions2 = New System.Windows.Forms.CheckBox()
        Me.cmbPSCushions2 = New System.Windows.Forms.ComboBox()
        Me.cmbPSParts2 = New System.Windows.Forms.ComboBox()
        Me.txtPSParts2 = New System.Windows.Forms.TextBox()
        Me.txtPSCushions2 = New System.Windows.Forms.TextBox()
        Me.chkCSCushionPartsPDF = New System.Windows.Forms.CheckBox()
        Me.chkCSCushionParts = New System.Windows.Forms.CheckBox()
        Me.cmbCSCushionParts = New System.Windows.Forms.ComboBox()
        Me.txtCSCushionParts = New System.Windows.Forms.TextBox()
        CType(Me.PrinterSetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterSetupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOrderID
        '
        Me.txtOrderID.Location = New System.Drawing.Point(68, 6)
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.ReadOnly = True
        Me.txtOrderID.Size = New System.Drawing.Size(87, 20)
        Me.txtOrderID.TabIndex = 0
        Me.txtOrderID.TabStop = False
        Me.txtOrderID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Order ID:"
        '
        'txtCSAll
        '
        Me.txtCSAll.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSAllQty", True))
        Me.txtCSAll.Location = New System.Drawing.Point(246, 45)
        Me.txtCSAll.Name = "txtCSAll"
        Me.txtCSAll.Size = New System.Drawing.Size(76, 20)
        Me.txtCSAll.TabIndex = 2
        Me.txtCSAll.Text = "1"
        Me.txtCSAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'txtCSCushions
        '
        Me.txtCSCushions.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSCushionQty", True))
        Me.txtCSCushions.Location = New System.Drawing.Point(246, 66)
        Me.txtCSCushions.Name = "txtCSCushions"
        Me.txtCSCushions.Size = New System.Drawing.Size(76, 20)
        Me.txtCSCushions.TabIndex = 6
        Me.txtCSCushions.Text = "1"
        Me.txtCSCushions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCSGlue
        '
        Me.txtCSGlue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSGlueQty", True))
        Me.txtCSGlue.Location = New System.Drawing.Point(246, 87)
        Me.txtCSGlue.Name = "txtCSGlue"
        Me.txtCSGlue.Size = New System.Drawing.Size(76, 20)
        Me.txtCSGlue.TabIndex = 10
        Me.txtCSGlue.Text = "1"
        Me.txtCSGlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCSFiber
        '
        Me.txtCSFiber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSFiberQty", True))
        Me.txtCSFiber.Location = New System.Drawing.Point(246, 108)
        Me.txtCSFiber.Name = "txtCSFiber"
        Me.txtCSFiber.Size = New System.Drawing.Size(76, 20)
        Me.txtCSFiber.TabIndex = 14
        Me.txtCSFiber.Text = "1"
        Me.txtCSFiber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCSParts
        '
        Me.txtCSParts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSPartsQty", True))
        Me.txtCSParts.Location = New System.Drawing.Point(246, 129)
        Me.txtCSParts.Name = "txtCSParts"
        Me.txtCSParts.Size = New System.Drawing.Size(76, 20)
        Me.txtCSParts.TabIndex = 18
        Me.txtCSParts.Text = "1"
        Me.txtCSParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPSCushions
        '
        Me.txtPSCushions.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PSCushionQty", True))
        Me.txtPSCushions.Location = New System.Drawing.Point(247, 181)
        Me.txtPSCushions.Name = "txtPSCushions"
        Me.txtPSCushions.Size = New System.Drawing.Size(76, 20)
        Me.txtPSCushions.TabIndex = 22
        Me.txtPSCushions.Text = "1"
        Me.txtPSCushions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPSParts
        '
        Me.txtPSParts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PSPartsQty", True))
        Me.txtPSParts.Location = New System.Drawing.Point(247, 202)
        Me.txtPSParts.Name = "txtPSParts"
        Me.txtPSParts.Size = New System.Drawing.Size(76, 20)
        Me.txtPSParts.TabIndex = 26
        Me.txtPSParts.Text = "1"
        Me.txtPSParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSFCushions
        '
        Me.txtSFCushions.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "SFCushionQty", True))
        Me.txtSFCushions.Location = New System.Drawing.Point(247, 228)
        Me.txtSFCushions.Name = "txtSFCushions"
        Me.txtSFCushions.Size = New System.Drawing.Size(76, 20)
        Me.txtSFCushions.TabIndex = 30
        Me.txtSFCushions.Text = "1"
        Me.txtSFCushions.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSFParts
        '
        Me.txtSFParts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "SFPartsQty", True))
        Me.txtSFParts.Location = New System.Drawing.Point(247, 249)
        Me.txtSFParts.Name = "txtSFParts"
        Me.txtSFParts.Size = New System.Drawing.Size(76, 20)
        Me.txtSFParts.TabIndex = 34
        Me.txtSFParts.Text = "1"
        Me.txtSFParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLFiber
        '
        Me.txtLFiber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "LFiberQty", True))
        Me.txtLFiber.Location = New System.Drawing.Point(247, 327)
        Me.txtLFiber.Name = "txtLFiber"
        Me.txtLFiber.Size = New System.Drawing.Size(76, 20)
        Me.txtLFiber.TabIndex = 38
        Me.txtLFiber.Text = "1"
        Me.txtLFiber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLParts
        '
        Me.txtLParts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "LPartsQty", True))
        Me.txtLParts.Location = New System.Drawing.Point(247, 348)
        Me.txtLParts.Name = "txtLParts"
        Me.txtLParts.Size = New System.Drawing.Size(76, 20)
        Me.txtLParts.TabIndex = 42
        Me.txtLParts.Text = "1"
        Me.txtLParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLGlue
        '
        Me.txtLGlue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "LGlueQty", True))
        Me.txtLGlue.Location = New System.Drawing.Point(247, 369)
        Me.txtLGlue.Name = "txtLGlue"
        Me.txtLGlue.Size = New System.Drawing.Size(76, 20)
        Me.txtLGlue.TabIndex = 46
        Me.txtLGlue.Text = "1"
        Me.txtLGlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInvoice
        '
        Me.txtInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "InvoiceQty", True))
        Me.txtInvoice.Location = New System.Drawing.Point(247, 396)
        Me.txtInvoice.Name = "txtInvoice"
        Me.txtInvoice.Size = New System.Drawing.Size(76, 20)
        Me.txtInvoice.TabIndex = 50
        Me.txtInvoice.Text = "1"
        Me.txtInvoice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(261, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Print Qty"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(449, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Printer"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(461, 447)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 56
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(542, 447)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 57
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'cmbCSAll
        '
        Me.cmbCSAll.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSAllPrinter", True))
        Me.cmbCSAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSAll.FormattingEnabled = True
        Me.cmbCSAll.Location = New System.Drawing.Point(338, 45)
        Me.cmbCSAll.Name = "cmbCSAll"
        Me.cmbCSAll.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSAll.TabIndex = 3
        '
        'cmbInvoice
        '
        Me.cmbInvoice.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "InvoicePrinter", True))
        Me.cmbInvoice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInvoice.FormattingEnabled = True
        Me.cmbInvoice.Location = New System.Drawing.Point(339, 396)
        Me.cmbInvoice.Name = "cmbInvoice"
        Me.cmbInvoice.Size = New System.Drawing.Size(278, 21)
        Me.cmbInvoice.TabIndex = 51
        '
        'cmbLGlue
        '
        Me.cmbLGlue.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "LGluePrinter", True))
        Me.cmbLGlue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLGlue.FormattingEnabled = True
        Me.cmbLGlue.Location = New System.Drawing.Point(339, 369)
        Me.cmbLGlue.Name = "cmbLGlue"
        Me.cmbLGlue.Size = New System.Drawing.Size(278, 21)
        Me.cmbLGlue.TabIndex = 47
        '
        'cmbLParts
        '
        Me.cmbLParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "LPartsPrinter", True))
        Me.cmbLParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLParts.FormattingEnabled = True
        Me.cmbLParts.Location = New System.Drawing.Point(339, 348)
        Me.cmbLParts.Name = "cmbLParts"
        Me.cmbLParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbLParts.TabIndex = 43
        '
        'cmbLFiber
        '
        Me.cmbLFiber.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "LFiberPrinter", True))
        Me.cmbLFiber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLFiber.FormattingEnabled = True
        Me.cmbLFiber.Location = New System.Drawing.Point(339, 327)
        Me.cmbLFiber.Name = "cmbLFiber"
        Me.cmbLFiber.Size = New System.Drawing.Size(278, 21)
        Me.cmbLFiber.TabIndex = 39
        '
        'cmbSFParts
        '
        Me.cmbSFParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "SFPartsPrinter", True))
        Me.cmbSFParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSFParts.FormattingEnabled = True
        Me.cmbSFParts.Location = New System.Drawing.Point(339, 249)
        Me.cmbSFParts.Name = "cmbSFParts"
        Me.cmbSFParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbSFParts.TabIndex = 35
        '
        'cmbSFCushions
        '
        Me.cmbSFCushions.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "SFCushionPrinter", True))
        Me.cmbSFCushions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSFCushions.FormattingEnabled = True
        Me.cmbSFCushions.Location = New System.Drawing.Point(339, 228)
        Me.cmbSFCushions.Name = "cmbSFCushions"
        Me.cmbSFCushions.Size = New System.Drawing.Size(278, 21)
        Me.cmbSFCushions.TabIndex = 31
        '
        'cmbPSParts
        '
        Me.cmbPSParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "PSPartsPrinter", True))
        Me.cmbPSParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSParts.FormattingEnabled = True
        Me.cmbPSParts.Location = New System.Drawing.Point(339, 202)
        Me.cmbPSParts.Name = "cmbPSParts"
        Me.cmbPSParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbPSParts.TabIndex = 27
        '
        'cmbPSCushions
        '
        Me.cmbPSCushions.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "PSCushionPrinter", True))
        Me.cmbPSCushions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSCushions.FormattingEnabled = True
        Me.cmbPSCushions.Location = New System.Drawing.Point(339, 181)
        Me.cmbPSCushions.Name = "cmbPSCushions"
        Me.cmbPSCushions.Size = New System.Drawing.Size(278, 21)
        Me.cmbPSCushions.TabIndex = 23
        '
        'cmbCSParts
        '
        Me.cmbCSParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSPartsPrinter", True))
        Me.cmbCSParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSParts.FormattingEnabled = True
        Me.cmbCSParts.Location = New System.Drawing.Point(338, 129)
        Me.cmbCSParts.Name = "cmbCSParts"
        Me.cmbCSParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSParts.TabIndex = 19
        '
        'cmbCSFiber
        '
        Me.cmbCSFiber.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSFiberPrinter", True))
        Me.cmbCSFiber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSFiber.FormattingEnabled = True
        Me.cmbCSFiber.Location = New System.Drawing.Point(338, 108)
        Me.cmbCSFiber.Name = "cmbCSFiber"
        Me.cmbCSFiber.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSFiber.TabIndex = 15
        '
        'cmbCSGlue
        '
        Me.cmbCSGlue.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSGluePrinter", True))
        Me.cmbCSGlue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSGlue.FormattingEnabled = True
        Me.cmbCSGlue.Location = New System.Drawing.Point(338, 87)
        Me.cmbCSGlue.Name = "cmbCSGlue"
        Me.cmbCSGlue.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSGlue.TabIndex = 11
        '
        'cmbCSCushions
        '
        Me.cmbCSCushions.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSCushionPrinter", True))
        Me.cmbCSCushions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSCushions.FormattingEnabled = True
        Me.cmbCSCushions.Location = New System.Drawing.Point(338, 66)
        Me.cmbCSCushions.Name = "cmbCSCushions"
        Me.cmbCSCushions.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSCushions.TabIndex = 7
        '
        'chkCSAll
        '
        Me.chkCSAll.AutoSize = True
        Me.chkCSAll.Checked = True
        Me.chkCSAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCSAll.Location = New System.Drawing.Point(70, 47)
        Me.chkCSAll.Name = "chkCSAll"
        Me.chkCSAll.Size = New System.Drawing.Size(124, 17)
        Me.chkCSAll.TabIndex = 1
        Me.chkCSAll.Text = "Cut Sheet - All Items:"
        Me.chkCSAll.UseVisualStyleBackColor = True
        '
        'chkCSCushions
        '
        Me.chkCSCushions.AutoSize = True
        Me.chkCSCushions.Checked = True
        Me.chkCSCushions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCSCushions.Location = New System.Drawing.Point(70, 68)
        Me.chkCSCushions.Name = "chkCSCushions"
        Me.chkCSCushions.Size = New System.Drawing.Size(128, 17)
        Me.chkCSCushions.TabIndex = 5
        Me.chkCSCushions.Text = "Cut Sheet - Cushions:"
        Me.chkCSCushions.UseVisualStyleBackColor = True
        '
        'chkCSGlue
        '
        Me.chkCSGlue.AutoSize = True
        Me.chkCSGlue.Checked = True
        Me.chkCSGlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCSGlue.Location = New System.Drawing.Point(70, 89)
        Me.chkCSGlue.Name = "chkCSGlue"
        Me.chkCSGlue.Size = New System.Drawing.Size(107, 17)
        Me.chkCSGlue.TabIndex = 9
        Me.chkCSGlue.Text = "Cut Sheet - Glue:"
        Me.chkCSGlue.UseVisualStyleBackColor = True
        '
        'chkCSFIber
        '
        Me.chkCSFIber.AutoSize = True
        Me.chkCSFIber.Checked = True
        Me.chkCSFIber.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCSFIber.Location = New System.Drawing.Point(70, 110)
        Me.chkCSFIber.Name = "chkCSFIber"
        Me.chkCSFIber.Size = New System.Drawing.Size(108, 17)
        Me.chkCSFIber.TabIndex = 13
        Me.chkCSFIber.Text = "Cut Sheet - Fiber:"
        Me.chkCSFIber.UseVisualStyleBackColor = True
        '
        'chkCSParts
        '
        Me.chkCSParts.AutoSize = True
        Me.chkCSParts.Checked = True
        Me.chkCSParts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCSParts.Location = New System.Drawing.Point(70, 131)
        Me.chkCSParts.Name = "chkCSParts"
        Me.chkCSParts.Size = New System.Drawing.Size(109, 17)
        Me.chkCSParts.TabIndex = 17
        Me.chkCSParts.Text = "Cut Sheet - Parts:"
        Me.chkCSParts.UseVisualStyleBackColor = True
        '
        'chkPSCushions
        '
        Me.chkPSCushions.AutoSize = True
        Me.chkPSCushions.Checked = True
        Me.chkPSCushions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPSCushions.Location = New System.Drawing.Point(71, 183)
        Me.chkPSCushions.Name = "chkPSCushions"
        Me.chkPSCushions.Size = New System.Drawing.Size(143, 17)
        Me.chkPSCushions.TabIndex = 21
        Me.chkPSCushions.Text = "Plain Shipper - Cushions:"
        Me.chkPSCushions.UseVisualStyleBackColor = True
        '
        'chkPSParts
        '
        Me.chkPSParts.AutoSize = True
        Me.chkPSParts.Checked = True
        Me.chkPSParts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPSParts.Location = New System.Drawing.Point(71, 204)
        Me.chkPSParts.Name = "chkPSParts"
        Me.chkPSParts.Size = New System.Drawing.Size(124, 17)
        Me.chkPSParts.TabIndex = 25
        Me.chkPSParts.Text = "Plain Shipper - Parts:"
        Me.chkPSParts.UseVisualStyleBackColor = True
        '
        'chkSFCushions
        '
        Me.chkSFCushions.AutoSize = True
        Me.chkSFCushions.Checked = True
        Me.chkSFCushions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSFCushions.Location = New System.Drawing.Point(71, 230)
        Me.chkSFCushions.Name = "chkSFCushions"
        Me.chkSFCushions.Size = New System.Drawing.Size(143, 17)
        Me.chkSFCushions.TabIndex = 29
        Me.chkSFCushions.Text = "Shipper Form - Cushions:"
        Me.chkSFCushions.UseVisualStyleBackColor = True
        '
        'chkSFParts
        '
        Me.chkSFParts.AutoSize = True
        Me.chkSFParts.Checked = True
        Me.chkSFParts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSFParts.Location = New System.Drawing.Point(71, 251)
        Me.chkSFParts.Name = "chkSFParts"
        Me.chkSFParts.Size = New System.Drawing.Size(124, 17)
        Me.chkSFParts.TabIndex = 33
        Me.chkSFParts.Text = "Shipper Form - Parts:"
        Me.chkSFParts.UseVisualStyleBackColor = True
        '
        'chkLFiber
        '
        Me.chkLFiber.AutoSize = True
        Me.chkLFiber.Checked = True
        Me.chkLFiber.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLFiber.Location = New System.Drawing.Point(71, 329)
        Me.chkLFiber.Name = "chkLFiber"
        Me.chkLFiber.Size = New System.Drawing.Size(92, 17)
        Me.chkLFiber.TabIndex = 37
        Me.chkLFiber.Text = "Labels - Fiber:"
        Me.chkLFiber.UseVisualStyleBackColor = True
        '
        'chkLParts
        '
        Me.chkLParts.AutoSize = True
        Me.chkLParts.Checked = True
        Me.chkLParts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLParts.Location = New System.Drawing.Point(71, 350)
        Me.chkLParts.Name = "chkLParts"
        Me.chkLParts.Size = New System.Drawing.Size(93, 17)
        Me.chkLParts.TabIndex = 41
        Me.chkLParts.Text = "Labels - Parts:"
        Me.chkLParts.UseVisualStyleBackColor = True
        '
        'chkLGlue
        '
        Me.chkLGlue.AutoSize = True
        Me.chkLGlue.Checked = True
        Me.chkLGlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLGlue.Location = New System.Drawing.Point(71, 371)
        Me.chkLGlue.Name = "chkLGlue"
        Me.chkLGlue.Size = New System.Drawing.Size(91, 17)
        Me.chkLGlue.TabIndex = 45
        Me.chkLGlue.Text = "Labels - Glue:"
        Me.chkLGlue.UseVisualStyleBackColor = True
        '
        'chkInvoice
        '
        Me.chkInvoice.AutoSize = True
        Me.chkInvoice.Checked = True
        Me.chkInvoice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoice.Location = New System.Drawing.Point(71, 398)
        Me.chkInvoice.Name = "chkInvoice"
        Me.chkInvoice.Size = New System.Drawing.Size(64, 17)
        Me.chkInvoice.TabIndex = 49
        Me.chkInvoice.Text = "Invoice:"
        Me.chkInvoice.UseVisualStyleBackColor = True
        '
        'PrinterSetupTableAdapter
        '
        Me.PrinterSetupTableAdapter.ClearBeforeFill = True
        '
        'btnCheck
        '
        Me.btnCheck.Location = New System.Drawing.Point(86, 423)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(75, 23)
        Me.btnCheck.TabIndex = 54
        Me.btnCheck.Text = "Check All"
        Me.btnCheck.UseVisualStyleBackColor = True
        '
        'btnUncheck
        '
        Me.btnUncheck.Location = New System.Drawing.Point(86, 447)
        Me.btnUncheck.Name = "btnUncheck"
        Me.btnUncheck.Size = New System.Drawing.Size(75, 23)
        Me.btnUncheck.TabIndex = 55
        Me.btnUncheck.Text = "Uncheck All"
        Me.btnUncheck.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(67, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Print"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "PDF"
        '
        'chkCSAllPDF
        '
        Me.chkCSAllPDF.AutoSize = True
        Me.chkCSAllPDF.Location = New System.Drawing.Point(28, 48)
        Me.chkCSAllPDF.Name = "chkCSAllPDF"
        Me.chkCSAllPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkCSAllPDF.TabIndex = 0
        Me.chkCSAllPDF.UseVisualStyleBackColor = True
        '
        'chkCSCushionsPDF
        '
        Me.chkCSCushionsPDF.AutoSize = True
        Me.chkCSCushionsPDF.Location = New System.Drawing.Point(28, 68)
        Me.chkCSCushionsPDF.Name = "chkCSCushionsPDF"
        Me.chkCSCushionsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkCSCushionsPDF.TabIndex = 4
        Me.chkCSCushionsPDF.UseVisualStyleBackColor = True
        '
        'chkCSGluePDF
        '
        Me.chkCSGluePDF.AutoSize = True
        Me.chkCSGluePDF.Location = New System.Drawing.Point(28, 89)
        Me.chkCSGluePDF.Name = "chkCSGluePDF"
        Me.chkCSGluePDF.Size = New System.Drawing.Size(15, 14)
        Me.chkCSGluePDF.TabIndex = 8
        Me.chkCSGluePDF.UseVisualStyleBackColor = True
        '
        'chkCSFIberPDF
        '
        Me.chkCSFIberPDF.AutoSize = True
        Me.chkCSFIberPDF.Location = New System.Drawing.Point(28, 110)
        Me.chkCSFIberPDF.Name = "chkCSFIberPDF"
        Me.chkCSFIberPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkCSFIberPDF.TabIndex = 12
        Me.chkCSFIberPDF.UseVisualStyleBackColor = True
        '
        'chkCSPartsPDF
        '
        Me.chkCSPartsPDF.AutoSize = True
        Me.chkCSPartsPDF.Location = New System.Drawing.Point(28, 131)
        Me.chkCSPartsPDF.Name = "chkCSPartsPDF"
        Me.chkCSPartsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkCSPartsPDF.TabIndex = 16
        Me.chkCSPartsPDF.UseVisualStyleBackColor = True
        '
        'chkPSCushionsPDF
        '
        Me.chkPSCushionsPDF.AutoSize = True
        Me.chkPSCushionsPDF.Location = New System.Drawing.Point(29, 183)
        Me.chkPSCushionsPDF.Name = "chkPSCushionsPDF"
        Me.chkPSCushionsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkPSCushionsPDF.TabIndex = 20
        Me.chkPSCushionsPDF.UseVisualStyleBackColor = True
        '
        'chkPSPartsPDF
        '
        Me.chkPSPartsPDF.AutoSize = True
        Me.chkPSPartsPDF.Location = New System.Drawing.Point(29, 204)
        Me.chkPSPartsPDF.Name = "chkPSPartsPDF"
        Me.chkPSPartsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkPSPartsPDF.TabIndex = 24
        Me.chkPSPartsPDF.UseVisualStyleBackColor = True
        '
        'chkSFCushionsPDF
        '
        Me.chkSFCushionsPDF.AutoSize = True
        Me.chkSFCushionsPDF.Location = New System.Drawing.Point(29, 230)
        Me.chkSFCushionsPDF.Name = "chkSFCushionsPDF"
        Me.chkSFCushionsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkSFCushionsPDF.TabIndex = 28
        Me.chkSFCushionsPDF.UseVisualStyleBackColor = True
        '
        'chkSFPartsPDF
        '
        Me.chkSFPartsPDF.AutoSize = True
        Me.chkSFPartsPDF.Location = New System.Drawing.Point(29, 251)
        Me.chkSFPartsPDF.Name = "chkSFPartsPDF"
        Me.chkSFPartsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkSFPartsPDF.TabIndex = 32
        Me.chkSFPartsPDF.UseVisualStyleBackColor = True
        '
        'chkLFiberPDF
        '
        Me.chkLFiberPDF.AutoSize = True
        Me.chkLFiberPDF.Location = New System.Drawing.Point(29, 329)
        Me.chkLFiberPDF.Name = "chkLFiberPDF"
        Me.chkLFiberPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkLFiberPDF.TabIndex = 36
        Me.chkLFiberPDF.UseVisualStyleBackColor = True
        '
        'chkLPartsPDF
        '
        Me.chkLPartsPDF.AutoSize = True
        Me.chkLPartsPDF.Location = New System.Drawing.Point(29, 350)
        Me.chkLPartsPDF.Name = "chkLPartsPDF"
        Me.chkLPartsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkLPartsPDF.TabIndex = 40
        Me.chkLPartsPDF.UseVisualStyleBackColor = True
        '
        'chkLGluePDF
        '
        Me.chkLGluePDF.AutoSize = True
        Me.chkLGluePDF.Location = New System.Drawing.Point(29, 370)
        Me.chkLGluePDF.Name = "chkLGluePDF"
        Me.chkLGluePDF.Size = New System.Drawing.Size(15, 14)
        Me.chkLGluePDF.TabIndex = 44
        Me.chkLGluePDF.UseVisualStyleBackColor = True
        '
        'chkInvoicePDF
        '
        Me.chkInvoicePDF.AutoSize = True
        Me.chkInvoicePDF.Location = New System.Drawing.Point(29, 398)
        Me.chkInvoicePDF.Name = "chkInvoicePDF"
        Me.chkInvoicePDF.Size = New System.Drawing.Size(15, 14)
        Me.chkInvoicePDF.TabIndex = 48
        Me.chkInvoicePDF.UseVisualStyleBackColor = True
        '
        'btnUnCheckPDF
        '
        Me.btnUnCheckPDF.Location = New System.Drawing.Point(5, 447)
        Me.btnUnCheckPDF.Name = "btnUnCheckPDF"
        Me.btnUnCheckPDF.Size = New System.Drawing.Size(75, 23)
        Me.btnUnCheckPDF.TabIndex = 53
        Me.btnUnCheckPDF.Text = "Uncheck All"
        Me.btnUnCheckPDF.UseVisualStyleBackColor = True
        '
        'btnCheckPDF
        '
        Me.btnCheckPDF.Location = New System.Drawing.Point(5, 423)
        Me.btnCheckPDF.Name = "btnCheckPDF"
        Me.btnCheckPDF.Size = New System.Drawing.Size(75, 23)
        Me.btnCheckPDF.TabIndex = 52
        Me.btnCheckPDF.Text = "Check All"
        Me.btnCheckPDF.UseVisualStyleBackColor = True
        '
        'chkPSPartsPDF2
        '
        Me.chkPSPartsPDF2.AutoSize = True
        Me.chkPSPartsPDF2.Location = New System.Drawing.Point(29, 300)
        Me.chkPSPartsPDF2.Name = "chkPSPartsPDF2"
        Me.chkPSPartsPDF2.Size = New System.Drawing.Size(15, 14)
        Me.chkPSPartsPDF2.TabIndex = 62
        Me.chkPSPartsPDF2.UseVisualStyleBackColor = True
        '
        'chkPSCushionsPDF2
        '
        Me.chkPSCushionsPDF2.AutoSize = True
        Me.chkPSCushionsPDF2.Location = New System.Drawing.Point(29, 279)
        Me.chkPSCushionsPDF2.Name = "chkPSCushionsPDF2"
        Me.chkPSCushionsPDF2.Size = New System.Drawing.Size(15, 14)
        Me.chkPSCushionsPDF2.TabIndex = 58
        Me.chkPSCushionsPDF2.UseVisualStyleBackColor = True
        '
        'chkPSParts2
        '
        Me.chkPSParts2.AutoSize = True
        Me.chkPSParts2.Checked = True
        Me.chkPSParts2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPSParts2.Location = New System.Drawing.Point(71, 300)
        Me.chkPSParts2.Name = "chkPSParts2"
        Me.chkPSParts2.Size = New System.Drawing.Size(152, 17)
        Me.chkPSParts2.TabIndex = 63
        Me.chkPSParts2.Text = "Shipper w/Address - Parts:"
        Me.chkPSParts2.UseVisualStyleBackColor = True
        '
        'chkPSCushions2
        '
        Me.chkPSCushions2.AutoSize = True
        Me.chkPSCushions2.Checked = True
        Me.chkPSCushions2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPSCushions2.Location = New System.Drawing.Point(71, 279)
        Me.chkPSCushions2.Name = "chkPSCushions2"
        Me.chkPSCushions2.Size = New System.Drawing.Size(171, 17)
        Me.chkPSCushions2.TabIndex = 59
        Me.chkPSCushions2.Text = "Shipper w/Address - Cushions:"
        Me.chkPSCushions2.UseVisualStyleBackColor = True
        '
        'cmbPSCushions2
        '
        Me.cmbPSCushions2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "PSCushionPrinter", True))
        Me.cmbPSCushions2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSCushions2.FormattingEnabled = True
        Me.cmbPSCushions2.Location = New System.Drawing.Point(339, 277)
        Me.cmbPSCushions2.Name = "cmbPSCushions2"
        Me.cmbPSCushions2.Size = New System.Drawing.Size(278, 21)
        Me.cmbPSCushions2.TabIndex = 61
        '
        'cmbPSParts2
        '
        Me.cmbPSParts2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "PSPartsPrinter", True))
        Me.cmbPSParts2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSParts2.FormattingEnabled = True
        Me.cmbPSParts2.Location = New System.Drawing.Point(339, 298)
        Me.cmbPSParts2.Name = "cmbPSParts2"
        Me.cmbPSParts2.Size = New System.Drawing.Size(278, 21)
        Me.cmbPSParts2.TabIndex = 65
        '
        'txtPSParts2
        '
        Me.txtPSParts2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PSPartsQty", True))
        Me.txtPSParts2.Location = New System.Drawing.Point(247, 298)
        Me.txtPSParts2.Name = "txtPSParts2"
        Me.txtPSParts2.Size = New System.Drawing.Size(76, 20)
        Me.txtPSParts2.TabIndex = 64
        Me.txtPSParts2.Text = "1"
        Me.txtPSParts2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPSCushions2
        '
        Me.txtPSCushions2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "PSCushionQty", True))
        Me.txtPSCushions2.Location = New System.Drawing.Point(247, 277)
        Me.txtPSCushions2.Name = "txtPSCushions2"
        Me.txtPSCushions2.Size = New System.Drawing.Size(76, 20)
        Me.txtPSCushions2.TabIndex = 60
        Me.txtPSCushions2.Text = "1"
        Me.txtPSCushions2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkCSCushionPartsPDF
        '
        Me.chkCSCushionPartsPDF.AutoSize = True
        Me.chkCSCushionPartsPDF.Location = New System.Drawing.Point(28, 152)
        Me.chkCSCushionPartsPDF.Name = "chkCSCushionPartsPDF"
        Me.chkCSCushionPartsPDF.Size = New System.Drawing.Size(15, 14)
        Me.chkCSCushionPartsPDF.TabIndex = 66
        Me.chkCSCushionPartsPDF.UseVisualStyleBackColor = True
        '
        'chkCSCushionParts
        '
        Me.chkCSCushionParts.AutoSize = True
        Me.chkCSCushionParts.Checked = True
        Me.chkCSCushionParts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCSCushionParts.Location = New System.Drawing.Point(70, 152)
        Me.chkCSCushionParts.Name = "chkCSCushionParts"
        Me.chkCSCushionParts.Size = New System.Drawing.Size(150, 17)
        Me.chkCSCushionParts.TabIndex = 67
        Me.chkCSCushionParts.Text = "Cut Sheet - Cushion Parts:"
        Me.chkCSCushionParts.UseVisualStyleBackColor = True
        '
        'cmbCSCushionParts
        '
        Me.cmbCSCushionParts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PrinterSetupBindingSource, "CSPartsPrinter", True))
        Me.cmbCSCushionParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSCushionParts.FormattingEnabled = True
        Me.cmbCSCushionParts.Location = New System.Drawing.Point(338, 150)
        Me.cmbCSCushionParts.Name = "cmbCSCushionParts"
        Me.cmbCSCushionParts.Size = New System.Drawing.Size(278, 21)
        Me.cmbCSCushionParts.TabIndex = 69
        '
        'txtCSCushionParts
        '
        Me.txtCSCushionParts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrinterSetupBindingSource, "CSPartsQty", True))
        Me.txtCSCushionParts.Location = New System.Drawing.Point(246, 150)
        Me.txtCSCushionParts.Name = "txtCSCushionParts"
        Me.txtCSCushionParts.Size = New System.Drawing.Size(76, 20)
        Me.txtCSCushionParts.TabIndex = 68
        Me.txtCSCushionParts.Text = "1"
        Me.txtCSCushionParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OrderPrintScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 471)
        Me.Controls.Add(Me.chkCSCushionPartsPDF)
        Me.Controls.Add(Me.chkCSCushionParts)
        Me.Controls.Add(Me.cmbCSCushionParts)
        Me.Controls.Add(Me.txtCSCushionParts)
        Me.Controls.Add(Me.chkPSPartsPDF2)
        Me.Controls.Add(Me.chkPSCushionsPDF2)
        Me.Controls.Add(Me.chkPSParts2)
        Me.Controls.Add(Me.chkPSCushions2)
        Me.Controls.Add(Me.cmbPSCushions2)
        Me.Controls.Add(Me.cmbPSParts2)
        Me.Controls.Add(Me.txtPSParts2)
        Me.Controls.Add(Me.txtPSCushions2)
        Me.Controls.Add(Me.btnUnCheckPDF)
        Me.Controls.Add(Me.btnCheckPDF)
        Me.Controls.Add(Me.chkInvoicePDF)
        Me.Controls.Add(Me.chkLGluePDF)
        Me.Controls.Add(Me.chkLPartsPDF)
        Me.Controls.Add(Me.chkLFiberPDF)
        Me.Controls.Add(Me.chkSFPartsPDF)
        Me.Controls.Add(Me.chkSFCushionsPDF)
        Me.Controls.Add(Me.chkPSPartsPDF)
        Me.Controls.Add(Me.chkPSCushionsPDF)
        Me.Controls.Add(Me.chkCSPartsPDF)
        Me.Controls.Add(Me.chkCSFIberPDF)
        Me.Controls.Add(Me.chkCSGluePDF)
        Me.Controls.Add(Me.chkCSCushionsPDF)
        Me.Controls.Add(Me.chkCSAllPDF)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnUncheck)
        Me.Controls.Add(Me.btnCheck)
        Me.Controls.Add(Me.chkInvoice)
        Me.Controls.Add(Me.chkLGlue)
        Me.Controls.Add(Me.chkLParts)
        Me.Controls.Add(Me.chkLFiber)
        Me.Controls.Add(Me.chkSFParts)
        Me.Controls.Add(Me.chkSFCushions)
        Me.Controls.Add(Me.chkPSParts)
        Me.Controls.Add(Me.chkPSCushions)
        Me.Controls.Add(Me.chkCSParts)
        Me.Controls.Add(Me.chkCSFIber)
        Me.Controls.Add(Me.chkCSGlue)
        Me.Controls.Add(Me.chkCSCushions)
        Me.Controls.Add(Me.chkCSAll)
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
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtInvoice)
        Me.Controls.Add(Me.txtLGlue)
        Me.Controls.Add(Me.txtLParts)
        Me.Controls.Add(Me.txtLFiber)
        Me.Controls.Add(Me.txtSFParts)
        Me.Controls.Add(Me.txtSFCushions)
        Me.Controls.Add(Me.txtPSParts)
        Me.Controls.Add(Me.txtPSCushions)
        Me.Controls.Add(Me.txtCSParts)
        Me.Controls.Add(Me.txtCSFiber)
        Me.Controls.Add(Me.txtCSGlue)
        Me.Controls.Add(Me.txtCSCushions)
        Me.Controls.Add(Me.txtCSAll)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtOrderID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OrderPrintScreen"
        Me.Text = "Order Print Screen"
        CType(Me.PrinterSetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterSetupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOrderID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCSAll As System.Windows.Forms.TextBox
    Friend WithEvents txtCSCushions As System.Windows.Forms.TextBox
    Friend WithEvents txtCSGlue As System.Windows.Forms.TextBox
    Friend WithEvents txtCSFiber As System.Windows.Forms.TextBox
    Friend WithEvents txtCSParts As System.Windows.Forms.TextBox
    Friend WithEvents txtPSCushions As System.Windows.Forms.TextBox
    Friend WithEvents txtPSParts As System.Windows.Forms.TextBox
    Friend WithEvents txtSFCushions As System.Windows.Forms.TextBox
    Friend WithEvents txtSFParts As System.Windows.Forms.TextBox
    Friend WithEvents txtLFiber As System.Windows.Forms.TextBox
    Friend WithEvents txtLParts As System.Windows.Forms.TextBox
    Friend WithEvents txtLGlue As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoice As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cmbCSAll As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInvoice As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLGlue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLFiber As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSFParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSFCushions As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPSParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPSCushions As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSParts As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSFiber As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSGlue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSCushions As System.Windows.Forms.ComboBox
    Friend WithEvents chkCSAll As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSCushions As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSGlue As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSFIber As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSParts As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSCushions As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSParts As System.Windows.Forms.CheckBox
    Friend WithEvents chkSFCushions As System.Windows.Forms.CheckBox
    Friend WithEvents chkSFParts As System.Windows.Forms.CheckBox
    Friend WithEvents chkLFiber As System.Windows.Forms.CheckBox
    Friend WithEvents chkLParts As System.Windows.Forms.CheckBox
    Friend WithEvents chkLGlue As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents PrinterSetupDataSet As EVRADEX.PrinterSetupDataSet
    Friend WithEvents PrinterSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrinterSetupTableAdapter As EVRADEX.PrinterSetupDataSetTableAdapters.PrinterSetupTableAdapter
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents btnUncheck As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkCSAllPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSCushionsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSGluePDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSFIberPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSPartsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSCushionsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSPartsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkSFCushionsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkSFPartsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkLFiberPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkLPartsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkLGluePDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvoicePDF As System.Windows.Forms.CheckBox
    Friend WithEvents btnUnCheckPDF As System.Windows.Forms.Button
    Friend WithEvents btnCheckPDF As System.Windows.Forms.Button
    Friend WithEvents chkPSPartsPDF2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSCushionsPDF2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSParts2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPSCushions2 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPSCushions2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPSParts2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPSParts2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPSCushions2 As System.Windows.Forms.TextBox
    Friend WithEvents chkCSCushionPartsPDF As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSCushionParts As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCSCushionParts As System.Windows.Forms.ComboBox
    Friend WithEvents txtCSCushionParts As System.Windows.Forms.TextBox
End Class
