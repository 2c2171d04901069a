' Holds the form's control fields and its shared state flags, and releases the form's component
' container when the form is disposed. The Imports line lets OleDb types be named without the full
' namespace anywhere in this file.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields below stay Nothing until InitializeComponent assigns them, so
    ''' any code that touches a control must run after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs if disposing the container
        ' throws; otherwise the window handle and the controls would not be released.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched. The components container can be Nothing when no
            ' component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly. WithEvents lets methods
    ''' attach through Handles clauses, and assigning a new object to one of these fields moves
    ''' those handlers to the new object.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtUpdateComment As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateLine As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateCostExt As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateCostEach As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateItemID As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateName As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateSyle As System.Windows.Forms.TextBox
    Friend WithEvents txtUpdateItem As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtUpdatePriceExt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The column fields below are separate objects from the grid. Code that looks up columns by
    ''' position rather than through these fields depends on the grid's column order.
    ''' </summary>
    Friend WithEvents OrdersItemsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StyleName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyPerSet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents txtLine As System.Windows.Forms.TextBox
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbStyle As System.Windows.Forms.ComboBox
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents chkCustomerStyles As System.Windows.Forms.CheckBox
    Friend WithEvents txtUpcharge As System.Windows.Forms.TextBox
    Friend WithEvents btnRecalc As System.Windows.Forms.Button
    Friend WithEvents txtUpchargeRate As System.Windows.Forms.TextBox
    Friend WithEvents btnZero As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these fields Private. The two flags start as False until code in
    ''' the class sets them.
    ''' </summary>
    Dim AddingNew As Boolean
    Dim Processing As Boolean
    ''' <summary>
    ''' Both drag fields start at 0 until assigned.
    ''' </summary>
    Dim DragRowStart As Long
    Dim DragRowEnd As Long

End Class
