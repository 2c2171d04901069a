<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerPriceChangeTrialScreen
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPercent = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.chkDetailed = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkFiberFoam = New System.Windows.Forms.CheckBox
        Me.StyleEntryDataSet = New EVRADEX.StyleEntryDataSet
        Me.StyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StyleTableAdapter = New EVRADEX.StyleEntryDataSetTableAdapters.StyleTableAdapter
        Me.CustomerDataSet = New EVRADEX.CustomerDataSet
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerTableAdapter = New EVRADEX.CustomerDataSetTableAdapters.CustomerTableAdapter
        Me.optStyle = New System.Windows.Forms.RadioButton
        Me.optCustomer = New System.Windows.Forms.RadioButton
        Me.cmbCustomer = New System.Windows.Forms.ComboBox
        Me.cmbStyle = New System.Windows.Forms.ComboBox
        CType(Me.StyleEntryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(273, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Enter 0.10 for 10% Increase and -0.10 for 10% Decrease"
        '
        'txtPercent
        '
        Me.txtPercent.Location = New System.Drawing.Point(97, 167)
        Me.txtPercent.Name = "txtPercent"
        Me.txtPercent.Size = New System.Drawing.Size(87, 20)
        Me.txtPercent.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Percent"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(167, 232)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(86, 232)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'chkDetailed
        '
        Me.chkDetailed.AutoSize = True
        Me.chkDetailed.Location = New System.Drawing.Point(97, 135)
        Me.chkDetailed.Name = "chkDetailed"
        Me.chkDetailed.Size = New System.Drawing.Size(65, 17)
        Me.chkDetailed.TabIndex = 19
        Me.chkDetailed.Text = "Detailed"
        Me.chkDetailed.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 29)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Select A Customer or Select a Style. Be sure to select the option for Customer o" & _
            "r Style."
        '
        'chkFiberFoam
        '
        Me.chkFiberFoam.AutoSize = True
        Me.chkFiberFoam.Location = New System.Drawing.Point(97, 113)
        Me.chkFiberFoam.Name = "chkFiberFoam"
        Me.chkFiberFoam.Size = New System.Drawing.Size(112, 17)
        Me.chkFiberFoam.TabIndex = 15
        Me.chkFiberFoam.Text = "With Fiber && Foam"
        Me.chkFiberFoam.UseVisualStyleBackColor = True
        '
        'StyleEntryDataSet
        '
        Me.StyleEntryDataSet.DataSetName = "StyleEntryDataSet"
        Me.StyleEntryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StyleBindingSource
        '
        Me.StyleBindingSource.DataMember = "Style"
        Me.StyleBindingSource.DataSource = Me.StyleEntryDataSet
        '
        'StyleTableAdapter
        '
        Me.StyleTableAdapter.ClearBeforeFill = True
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Customer"
        Me.CustomerBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'optStyle
        '
        Me.optStyle.AutoSize = True
        Me.optStyle.Location = New System.Drawing.Point(8, 82)
        Me.optStyle.Name = "optStyle"
        Me.optStyle.Size = New System.Drawing.Size(48, 17)
        Me.optStyle.TabIndex = 23
        Me.optStyle.Text = "Style"
        Me.optStyle.UseVisualStyleBackColor = True
        '
        'optCustomer
        '
        Me.optCustomer.AutoSize = True
        Me.optCustomer.Checked = True
        Me.optCustomer.Location = New System.Drawing.Point(8, 50)
        Me.optCustomer.Name = "optCustomer"
        Me.optCustomer.Size = New System.Drawing.Size(69, 17)
        Me.optCustomer.TabIndex = 22
        Me.optCustomer.TabStop = True
        Me.optCustomer.Text = "Customer"
        Me.optCustomer.UseVisualStyleBackColor = True
        '
        'cmbCustomer
        '
        Me.cmbCustomer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbCustomer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCustomer.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerBindingSource, "ID", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.cmbCustomer.DataSource = Me.CustomerBindingSource
        Me.cmbCustomer.DisplayMember = "Name"
        Me.cmbCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCustomer.FormattingEnabled = True
        Me.cmbCustomer.Location = New System.Drawing.Point(83, 49)
        Me.cmbCustomer.Name = "cmbCustomer"
        Me.cmbCustomer.Size = New System.Drawing.Size(246, 21)
        Me.cmbCustomer.TabIndex = 20
        Me.cmbCustomer.ValueMember = "ID"
        '
        'cmbStyle
        '
        Me.cmbStyle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbStyle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbStyle.DataSource = Me.StyleBindingSource
        Me.cmbStyle.DisplayMember = "Name"
        Me.cmbStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStyle.FormattingEnabled = True
        Me.cmbStyle.Location = New System.Drawing.Point(83, 81)
        Me.cmbStyle.Name = "cmbStyle"
        Me.cmbStyle.Size = New System.Drawing.Size(246, 21)
        Me.cmbStyle.TabIndex = 21
        Me.cmbStyle.ValueMember = "ID"
        '
        'CustomerPriceChangeTrialScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 263)
        Me.Controls.Add(Me.optStyle)
        Me.Controls.Add(Me.optCustomer)
        Me.Controls.Add(Me.cmbCustomer)
        Me.Controls.Add(Me.cmbStyle)
        Me.Controls.Add(Me.chkDetailed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkFiberFoam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPercent)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CustomerPriceChangeTrialScreen"
        Me.Text = "Customer Trial Price Quote"
        CType(Me.StyleEntryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkDetailed As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkFiberFoam As System.Windows.Forms.CheckBox
    Friend WithEvents StyleEntryDataSet As EVRADEX.StyleEntryDataSet
    Friend WithEvents StyleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StyleTableAdapter As EVRADEX.StyleEntryDataSetTableAdapters.StyleTableAdapter
    Friend WithEvents CustomerDataSet As EVRADEX.CustomerDataSet
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As EVRADEX.CustomerDataSetTableAdapters.CustomerTableAdapter
    Friend WithEvents optStyle As System.Windows.Forms.RadioButton
    Friend WithEvents optCustomer As System.Windows.Forms.RadioButton
    Friend WithEvents cmbCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStyle As System.Windows.Forms.ComboBox
End Class
