<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDI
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StylesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeCustomerStylePricesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePartNumberPricesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateStyleCostsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastStyleEnteredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoilInventoryAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.StylesToolStripMenuItem, Me.InventoryToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'StylesToolStripMenuItem
        '
        Me.StylesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeCustomerStylePricesToolStripMenuItem, Me.ChangePartNumberPricesToolStripMenuItem, Me.UpdateStyleCostsToolStripMenuItem, Me.CopyStyleToolStripMenuItem, Me.DeleteStyleToolStripMenuItem, Me.BackupStyleToolStripMenuItem, Me.LastStyleEnteredToolStripMenuItem})
        Me.StylesToolStripMenuItem.Name = "StylesToolStripMenuItem"
        Me.StylesToolStripMenuItem.Text = "&Styles"
        '
        'ChangeCustomerStylePricesToolStripMenuItem
        '
        Me.ChangeCustomerStylePricesToolStripMenuItem.Name = "ChangeCustomerStylePricesToolStripMenuItem"
        Me.ChangeCustomerStylePricesToolStripMenuItem.Text = "Change Customer Style Prices"
        '
        'ChangePartNumberPricesToolStripMenuItem
        '
        Me.ChangePartNumberPricesToolStripMenuItem.Name = "ChangePartNumberPricesToolStripMenuItem"
        Me.ChangePartNumberPricesToolStripMenuItem.Text = "Change Part Number Prices"
        '
        'UpdateStyleCostsToolStripMenuItem
        '
        Me.UpdateStyleCostsToolStripMenuItem.Name = "UpdateStyleCostsToolStripMenuItem"
        Me.UpdateStyleCostsToolStripMenuItem.Text = "Update Style Costs"
        '
        'CopyStyleToolStripMenuItem
        '
        Me.CopyStyleToolStripMenuItem.Name = "CopyStyleToolStripMenuItem"
        Me.CopyStyleToolStripMenuItem.Text = "Copy Style To Site"
        '
        'DeleteStyleToolStripMenuItem
        '
        Me.DeleteStyleToolStripMenuItem.Name = "DeleteStyleToolStripMenuItem"
        Me.DeleteStyleToolStripMenuItem.Text = "Delete Style"
        '
        'BackupStyleToolStripMenuItem
        '
        Me.BackupStyleToolStripMenuItem.Name = "BackupStyleToolStripMenuItem"
        Me.BackupStyleToolStripMenuItem.Text = "Back Up Style"
        '
        'LastStyleEnteredToolStripMenuItem
        '
        Me.LastStyleEnteredToolStripMenuItem.Name = "LastStyleEnteredToolStripMenuItem"
        Me.LastStyleEnteredToolStripMenuItem.Text = "Last Style Entered"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoilInventoryAdjustToolStripMenuItem})
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Text = "&Inventory"
        '
        'CoilInventoryAdjustToolStripMenuItem
        '
        Me.CoilInventoryAdjustToolStripMenuItem.Name = "CoilInventoryAdjustToolStripMenuItem"
        Me.CoilInventoryAdjustToolStripMenuItem.Text = "Coil Inventory Adjust"
        '
        'MDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDI"
        Me.Text = "EVRADEX"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StylesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeCustomerStylePricesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePartNumberPricesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateStyleCostsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastStyleEnteredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoilInventoryAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
