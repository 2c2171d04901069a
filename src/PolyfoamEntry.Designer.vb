<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PolyfoamEntry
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim WidthLabel As System.Windows.Forms.Label
        Dim LengthLabel As System.Windows.Forms.Label
        Dim GradeLabel As System.Windows.Forms.Label
        Dim VendorIDLabel As System.Windows.Forms.Label
        Dim PrintOnFoamOrderLabel As System.Windows.Forms.Label
        Dim EnteredByLabel As System.Windows.Forms.Label
        Dim EnteredDateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim CostPerBFLabel As System.Windows.Forms.Label
        Me.BunDataSet = New EVRADEX.PolyfoamDataSet
        Me.PolyfoamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PolyfoamTableAdapter = New EVRADEX.PolyfoamDataSetTableAdapters.PolyfoamTableAdapter
        Me.IDLabel1 = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.WidthTextBox = New System.Windows.Forms.TextBox
        Me.LengthTextBox = New System.Windows.Forms.TextBox
        Me.GradeTextBox = New System.Windows.Forms.TextBox
        Me.VendorIDComboBox = New System.Windows.Forms.ComboBox
        Me.VendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorDataSet = New EVRADEX.VendorDataSet
        Me.PrintOnFoamOrderCheckBox = New System.Windows.Forms.CheckBox
        Me.EnteredByLabel1 = New System.Windows.Forms.Label
        Me.EnteredDateLabel1 = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.VendorsTableAdapter = New EVRADEX.VendorDataSetTableAdapters.VendorsTableAdapter
        Me.CostPerBFTextBox = New System.Windows.Forms.TextBox
        IDLabel = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        WidthLabel = New System.Windows.Forms.Label
        LengthLabel = New System.Windows.Forms.Label
        GradeLabel = New System.Windows.Forms.Label
        VendorIDLabel = New System.Windows.Forms.Label
        PrintOnFoamOrderLabel = New System.Windows.Forms.Label
        EnteredByLabel = New System.Windows.Forms.Label
        EnteredDateLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CostPerBFLabel = New System.Windows.Forms.Label
        CType(Me.BunDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PolyfoamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(11, 41)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(11, 70)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 3
        NameLabel.Text = "Name:"
        '
        'WidthLabel
        '
        WidthLabel.AutoSize = True
        WidthLabel.Location = New System.Drawing.Point(11, 96)
        WidthLabel.Name = "WidthLabel"
        WidthLabel.Size = New System.Drawing.Size(38, 13)
        WidthLabel.TabIndex = 5
        WidthLabel.Text = "Width:"
        '
        'LengthLabel
        '
        LengthLabel.AutoSize = True
        LengthLabel.Location = New System.Drawing.Point(11, 122)
        LengthLabel.Name = "LengthLabel"
        LengthLabel.Size = New System.Drawing.Size(43, 13)
        LengthLabel.TabIndex = 7
        LengthLabel.Text = "Length:"
        '
        'GradeLabel
        '
        GradeLabel.AutoSize = True
        GradeLabel.Location = New System.Drawing.Point(11, 148)
        GradeLabel.Name = "GradeLabel"
        GradeLabel.Size = New System.Drawing.Size(39, 13)
        GradeLabel.TabIndex = 9
        GradeLabel.Text = "Grade:"
        '
        'VendorIDLabel
        '
        VendorIDLabel.AutoSize = True
        VendorIDLabel.Location = New System.Drawing.Point(11, 174)
        VendorIDLabel.Name = "VendorIDLabel"
        VendorIDLabel.Size = New System.Drawing.Size(44, 13)
        VendorIDLabel.TabIndex = 11
        VendorIDLabel.Text = "Vendor:"
        '
        'PrintOnFoamOrderLabel
        '
        PrintOnFoamOrderLabel.AutoSize = True
        PrintOnFoamOrderLabel.Location = New System.Drawing.Point(11, 203)
        PrintOnFoamOrderLabel.Name = "PrintOnFoamOrderLabel"
        PrintOnFoamOrderLabel.Size = New System.Drawing.Size(106, 13)
        PrintOnFoamOrderLabel.TabIndex = 13
        PrintOnFoamOrderLabel.Text = "Print On Foam Order:"
        '
        'EnteredByLabel
        '
        EnteredByLabel.AutoSize = True
        EnteredByLabel.Location = New System.Drawing.Point(8, 254)
        EnteredByLabel.Name = "EnteredByLabel"
        EnteredByLabel.Size = New System.Drawing.Size(62, 13)
        EnteredByLabel.TabIndex = 15
        EnteredByLabel.Text = "Entered By:"
        '
        'EnteredDateLabel
        '
        EnteredDateLabel.AutoSize = True
        EnteredDateLabel.Location = New System.Drawing.Point(8, 277)
        EnteredDateLabel.Name = "EnteredDateLabel"
        EnteredDateLabel.Size = New System.Drawing.Size(73, 13)
        EnteredDateLabel.TabIndex = 17
        EnteredDateLabel.Text = "Entered Date:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(9, 11)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 13)
        Label1.TabIndex = 29
        Label1.Text = "Select:"
        '
        'CostPerBFLabel
        '
        CostPerBFLabel.AutoSize = True
        CostPerBFLabel.Location = New System.Drawing.Point(11, 228)
        CostPerBFLabel.Name = "CostPerBFLabel"
        CostPerBFLabel.Size = New System.Drawing.Size(66, 13)
        CostPerBFLabel.TabIndex = 29
        CostPerBFLabel.Text = "Cost Per BF:"
        '
        'BunDataSet
        '
        Me.BunDataSet.DataSetName = "BunDataSet"
        Me.BunDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PolyfoamBindingSource
        '
        Me.PolyfoamBindingSource.DataMember = "Polyfoam"
        Me.PolyfoamBindingSource.DataSource = Me.BunDataSet
        '
        'PolyfoamTableAdapter
        '
        Me.PolyfoamTableAdapter.ClearBeforeFill = True
        '
        'IDLabel1
        '
        Me.IDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "ID", True))
        Me.IDLabel1.Location = New System.Drawing.Point(123, 41)
        Me.IDLabel1.Name = "IDLabel1"
        Me.IDLabel1.Size = New System.Drawing.Size(214, 23)
        Me.IDLabel1.TabIndex = 1
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(123, 67)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(214, 20)
        Me.NameTextBox.TabIndex = 2
        '
        'WidthTextBox
        '
        Me.WidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "Width", True))
        Me.WidthTextBox.Location = New System.Drawing.Point(123, 93)
        Me.WidthTextBox.Name = "WidthTextBox"
        Me.WidthTextBox.Size = New System.Drawing.Size(214, 20)
        Me.WidthTextBox.TabIndex = 3
        '
        'LengthTextBox
        '
        Me.LengthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "Length", True))
        Me.LengthTextBox.Location = New System.Drawing.Point(123, 119)
        Me.LengthTextBox.Name = "LengthTextBox"
        Me.LengthTextBox.Size = New System.Drawing.Size(214, 20)
        Me.LengthTextBox.TabIndex = 4
        '
        'GradeTextBox
        '
        Me.GradeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "Grade", True))
        Me.GradeTextBox.Location = New System.Drawing.Point(123, 145)
        Me.GradeTextBox.Name = "GradeTextBox"
        Me.GradeTextBox.Size = New System.Drawing.Size(214, 20)
        Me.GradeTextBox.TabIndex = 5
        '
        'VendorIDComboBox
        '
        Me.VendorIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PolyfoamBindingSource, "VendorID", True))
        Me.VendorIDComboBox.DataSource = Me.VendorsBindingSource
        Me.VendorIDComboBox.DisplayMember = "Name"
        Me.VendorIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VendorIDComboBox.FormattingEnabled = True
        Me.VendorIDComboBox.Location = New System.Drawing.Point(123, 171)
        Me.VendorIDComboBox.Name = "VendorIDComboBox"
        Me.VendorIDComboBox.Size = New System.Drawing.Size(214, 21)
        Me.VendorIDComboBox.TabIndex = 6
        Me.VendorIDComboBox.ValueMember = "ID"
        '
        'VendorsBindingSource
        '
        Me.VendorsBindingSource.DataMember = "Vendors"
        Me.VendorsBindingSource.DataSource = Me.VendorDataSet
        '
        'VendorDataSet
        '
        Me.VendorDataSet.DataSetName = "VendorDataSet"
        Me.VendorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintOnFoamOrderCheckBox
        '
        ' Checked, not CheckState: Mono's Binding cannot convert the bit column to CheckState.
        Me.PrintOnFoamOrderCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PolyfoamBindingSource, "PrintOnFoamOrder", True))
        Me.PrintOnFoamOrderCheckBox.Location = New System.Drawing.Point(123, 198)
        Me.PrintOnFoamOrderCheckBox.Name = "PrintOnFoamOrderCheckBox"
        Me.PrintOnFoamOrderCheckBox.Size = New System.Drawing.Size(214, 24)
        Me.PrintOnFoamOrderCheckBox.TabIndex = 7
        '
        'EnteredByLabel1
        '
        Me.EnteredByLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "EnteredBy", True))
        Me.EnteredByLabel1.Location = New System.Drawing.Point(120, 254)
        Me.EnteredByLabel1.Name = "EnteredByLabel1"
        Me.EnteredByLabel1.Size = New System.Drawing.Size(214, 23)
        Me.EnteredByLabel1.TabIndex = 9
        '
        'EnteredDateLabel1
        '
        Me.EnteredDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "EnteredDate", True))
        Me.EnteredDateLabel1.Location = New System.Drawing.Point(120, 277)
        Me.EnteredDateLabel1.Name = "EnteredDateLabel1"
        Me.EnteredDateLabel1.Size = New System.Drawing.Size(214, 23)
        Me.EnteredDateLabel1.TabIndex = 10
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(275, 303)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(59, 22)
        Me.btnExit.TabIndex = 13
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(145, 303)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(59, 23)
        Me.btnNew.TabIndex = 11
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(210, 303)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(59, 22)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.PolyfoamBindingSource
        Me.ComboBox1.DisplayMember = "Name"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(123, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(214, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'VendorsTableAdapter
        '
        Me.VendorsTableAdapter.ClearBeforeFill = True
        '
        'CostPerBFTextBox
        '
        Me.CostPerBFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PolyfoamBindingSource, "CostPerBF", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C4"))
        Me.CostPerBFTextBox.Location = New System.Drawing.Point(123, 225)
        Me.CostPerBFTextBox.Name = "CostPerBFTextBox"
        Me.CostPerBFTextBox.Size = New System.Drawing.Size(108, 20)
        Me.CostPerBFTextBox.TabIndex = 8
        '
        'PolyfoamEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(338, 328)
        Me.Controls.Add(CostPerBFLabel)
        Me.Controls.Add(Me.CostPerBFTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDLabel1)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(WidthLabel)
        Me.Controls.Add(Me.WidthTextBox)
        Me.Controls.Add(LengthLabel)
        Me.Controls.Add(Me.LengthTextBox)
        Me.Controls.Add(GradeLabel)
        Me.Controls.Add(Me.GradeTextBox)
        Me.Controls.Add(VendorIDLabel)
        Me.Controls.Add(Me.VendorIDComboBox)
        Me.Controls.Add(PrintOnFoamOrderLabel)
        Me.Controls.Add(Me.PrintOnFoamOrderCheckBox)
        Me.Controls.Add(EnteredByLabel)
        Me.Controls.Add(Me.EnteredByLabel1)
        Me.Controls.Add(EnteredDateLabel)
        Me.Controls.Add(Me.EnteredDateLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "PolyfoamEntry"
        Me.Text = "Polyfoam Entry/Edit"
        CType(Me.BunDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PolyfoamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunDataSet As EVRADEX.PolyfoamDataSet
    Friend WithEvents PolyfoamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PolyfoamTableAdapter As EVRADEX.PolyfoamDataSetTableAdapters.PolyfoamTableAdapter
    Friend WithEvents IDLabel1 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GradeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendorIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PrintOnFoamOrderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnteredByLabel1 As System.Windows.Forms.Label
    Friend WithEvents EnteredDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents VendorDataSet As EVRADEX.VendorDataSet
    Friend WithEvents VendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorsTableAdapter As EVRADEX.VendorDataSetTableAdapters.VendorsTableAdapter
    Friend WithEvents CostPerBFTextBox As System.Windows.Forms.TextBox
End Class
