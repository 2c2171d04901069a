<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StyleQuotePrintScreen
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
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cmbStyle = New System.Windows.Forms.ComboBox()
        Me.StyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StyleEntryDataSet = New EVRADEX.StyleEntryDataSet()
        Me.StyleTableAdapter = New EVRADEX.StyleEntryDataSetTableAdapters.StyleTableAdapter()
        Me.chkFiberFoam = New System.Windows.Forms.CheckBox()
        Me.cmbCustomer = New System.Windows.Forms.ComboBox()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EVRADEX.CustomerDataSet()
        Me.optCustomer = New System.Windows.Forms.RadioButton()
        Me.optStyle = New System.Windows.Forms.RadioButton()
        Me.CustomerTableAdapter = New EVRADEX.CustomerDataSetTableAdapters.CustomerTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkDetailed = New System.Windows.Forms.CheckBox()
        Me.chkOneStylePerPage = New System.Windows.Forms.CheckBox()
        Me.chkSummaryOnly = New System.Windows.Forms.CheckBox()
        CType(Me.StyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleEntryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(83, 193)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(164, 193)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cmbStyle
        '
        Me.cmbStyle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbStyle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbStyle.DataSource = Me.StyleBindingSource
        Me.cmbStyle.DisplayMember = "Name"
        Me.cmbStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStyle.FormattingEnabled = True
        Me.cmbStyle.Location = New System.Drawing.Point(82, 85)
        Me.cmbStyle.Name = "cmbStyle"
        Me.cmbStyle.Size = New System.Drawing.Size(246, 21)
        Me.cmbStyle.TabIndex = 1
        Me.cmbStyle.ValueMember = "ID"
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
        'chkFiberFoam
        '
        Me.chkFiberFoam.AutoSize = True
        Me.chkFiberFoam.Location = New System.Drawing.Point(96, 115)
        Me.chkFiberFoam.Name = "chkFiberFoam"
        Me.chkFiberFoam.Size = New System.Drawing.Size(112, 17)
        Me.chkFiberFoam.TabIndex = 2
        Me.chkFiberFoam.Text = "With Fiber && Foam"
        Me.chkFiberFoam.UseVisualStyleBackColor = True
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
        Me.cmbCustomer.Location = New System.Drawing.Point(82, 53)
        Me.cmbCustomer.Name = "cmbCustomer"
        Me.cmbCustomer.Size = New System.Drawing.Size(246, 21)
        Me.cmbCustomer.TabIndex = 0
        Me.cmbCustomer.ValueMember = "ID"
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
        'optCustomer
        '
        Me.optCustomer.AutoSize = True
        Me.optCustomer.Checked = True
        Me.optCustomer.Location = New System.Drawing.Point(7, 54)
        Me.optCustomer.Name = "optCustomer"
        Me.optCustomer.Size = New System.Drawing.Size(69, 17)
        Me.optCustomer.TabIndex = 6
        Me.optCustomer.TabStop = True
        Me.optCustomer.Text = "Customer"
        Me.optCustomer.UseVisualStyleBackColor = True
        '
        'optStyle
        '
        Me.optStyle.AutoSize = True
        Me.optStyle.Location = New System.Drawing.Point(7, 86)
        Me.optStyle.Name = "optStyle"
        Me.optStyle.Size = New System.Drawing.Size(48, 17)
        Me.optStyle.TabIndex = 7
        Me.optStyle.Text = "Style"
        Me.optStyle.UseVisualStyleBackColor = True
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 29)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Select A Customer or Select a Style. Be sure to select the option for Customer or" & _
            " Style."
        '
        'chkDetailed
        '
        Me.chkDetailed.AutoSize = True
        Me.chkDetailed.Location = New System.Drawing.Point(96, 137)
        Me.chkDetailed.Name = "chkDetailed"
        Me.chkDetailed.Size = New System.Drawing.Size(65, 17)
        Me.chkDetailed.TabIndex = 9
        Me.chkDetailed.Text = "Detailed"
        Me.chkDetailed.UseVisualStyleBackColor = True
        '
        'chkOneStylePerPage
        '
        Me.chkOneStylePerPage.AutoSize = True
        Me.chkOneStylePerPage.Location = New System.Drawing.Point(210, 30)
        Me.chkOneStylePerPage.Name = "chkOneStylePerPage"
        Me.chkOneStylePerPage.Size = New System.Drawing.Size(119, 17)
        Me.chkOneStylePerPage.TabIndex = 10
        Me.chkOneStylePerPage.Text = "One Style Per Page"
        Me.chkOneStylePerPage.UseVisualStyleBackColor = True
        '
        'chkSummaryOnly
        '
        Me.chkSummaryOnly.AutoSize = True
        Me.chkSummaryOnly.Location = New System.Drawing.Point(96, 160)
        Me.chkSummaryOnly.Name = "chkSummaryOnly"
        Me.chkSummaryOnly.Size = New System.Drawing.Size(93, 17)
        Me.chkSummaryOnly.TabIndex = 11
        Me.chkSummaryOnly.Text = "Summary Only"
        Me.chkSummaryOnly.UseVisualStyleBackColor = True
        '
        'StyleQuotePrintScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 218)
        Me.Controls.Add(Me.chkSummaryOnly)
        Me.Controls.Add(Me.chkOneStylePerPage)
        Me.Controls.Add(Me.chkDetailed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.optStyle)
        Me.Controls.Add(Me.optCustomer)
        Me.Controls.Add(Me.cmbCustomer)
        Me.Controls.Add(Me.chkFiberFoam)
        Me.Controls.Add(Me.cmbStyle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "StyleQuotePrintScreen"
        Me.Text = "Style Quote Report"
        CType(Me.StyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleEntryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cmbStyle As System.Windows.Forms.ComboBox
    Friend WithEvents StyleEntryDataSet As EVRADEX.StyleEntryDataSet
    Friend WithEvents StyleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StyleTableAdapter As EVRADEX.StyleEntryDataSetTableAdapters.StyleTableAdapter
    Friend WithEvents chkFiberFoam As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents optCustomer As System.Windows.Forms.RadioButton
    Friend WithEvents optStyle As System.Windows.Forms.RadioButton
    Friend WithEvents CustomerDataSet As EVRADEX.CustomerDataSet
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As EVRADEX.CustomerDataSetTableAdapters.CustomerTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkDetailed As System.Windows.Forms.CheckBox
    Friend WithEvents chkOneStylePerPage As System.Windows.Forms.CheckBox
    Friend WithEvents chkSummaryOnly As System.Windows.Forms.CheckBox
End Class
