' Stand-in for the nsoftware IBizQB QuickBooks component. QuickBooks itself is a host program that
' is not rebuilt here: Add appends the invoice it was given, with all its fields and lines, to
' invoices.txt in the outbox folder named by the IBIZQB_OUTBOX environment variable (default: the
' folder qb-outbox under the current directory).
Namespace nsoftware.IBizQB

    ''' <summary>
    ''' Add checks only that a customer name is set and never asks QuickBooks, so a customer, item
    ''' or terms name that QuickBooks does not know is still written out here, where QuickBooks
    ''' would reject the invoice with an error.
    ''' </summary>
    Public Class IBizQBException
        Inherits Exception

        Public ReadOnly Property Code As Integer

        Public Sub New(code As Integer, message As String)
            MyBase.New(message)
            Me.Code = code
        End Sub
    End Class

    Public Class Invoice
        Private ReadOnly _names As New Dictionary(Of Integer, String)
        Private ReadOnly _descriptions As New Dictionary(Of Integer, String)
        Private ReadOnly _quantities As New Dictionary(Of Integer, String)
        Private ReadOnly _rates As New Dictionary(Of Integer, String)
        Private ReadOnly _taxCodes As New Dictionary(Of Integer, String)

        Public Property RefNumber As String
        Public Property CustomerName As String
        Public Property TransactionDate As String
        Public Property TermsName As String
        Public Property PONumber As String
        Public Property Memo As String
        Public Property IsToBePrinted As Boolean
        Public Property ItemCount As Integer

        Public Property ItemName(index As Integer) As String
            Get
                Return Item(_names, index)
            End Get
            Set(value As String)
                _names(index) = value
            End Set
        End Property

        Public Property ItemDescription(index As Integer) As String
            Get
                Return Item(_descriptions, index)
            End Get
            Set(value As String)
                _descriptions(index) = value
            End Set
        End Property

        Public Property ItemQuantity(index As Integer) As String
            Get
                Return Item(_quantities, index)
            End Get
            Set(value As String)
                _quantities(index) = value
            End Set
        End Property

        Public Property ItemRate(index As Integer) As String
            Get
                Return Item(_rates, index)
            End Get
            Set(value As String)
                _rates(index) = value
            End Set
        End Property

        Public Property ItemTaxCodeName(index As Integer) As String
            Get
                Return Item(_taxCodes, index)
            End Get
            Set(value As String)
                _taxCodes(index) = value
            End Set
        End Property

        Private Shared Function Item(values As Dictionary(Of Integer, String), index As Integer) As String
            Dim value As String = Nothing
            values.TryGetValue(index, value)
            Return value
        End Function

        Public Sub Reset()
            RefNumber = Nothing : CustomerName = Nothing : TransactionDate = Nothing
            TermsName = Nothing : PONumber = Nothing : Memo = Nothing
            IsToBePrinted = False : ItemCount = 0
            For Each values In {_names, _descriptions, _quantities, _rates, _taxCodes}
                values.Clear()
            Next
        End Sub

        Public Shared ReadOnly Property OutboxFolder As String
            Get
                Dim folder As String = Environment.GetEnvironmentVariable("IBIZQB_OUTBOX")
                If String.IsNullOrEmpty(folder) Then folder = IO.Path.Combine(Environment.CurrentDirectory, "qb-outbox")
                Return folder
            End Get
        End Property

        Public Sub Add()
            If String.IsNullOrEmpty(CustomerName) Then Throw New IBizQBException(3100, "The invoice has no customer.")
            Dim text As New Text.StringBuilder()
            text.AppendLine("Invoice")
            text.AppendLine("RefNumber=" & RefNumber)
            text.AppendLine("CustomerName=" & CustomerName)
            text.AppendLine("TransactionDate=" & TransactionDate)
            text.AppendLine("TermsName=" & TermsName)
            text.AppendLine("PONumber=" & PONumber)
            text.AppendLine("Memo=" & Memo)
            text.AppendLine("IsToBePrinted=" & IsToBePrinted)
            For i As Integer = 0 To ItemCount - 1
                text.AppendLine(String.Join("|", "Item", ItemName(i), ItemDescription(i), ItemQuantity(i), ItemRate(i), ItemTaxCodeName(i)))
            Next
            text.AppendLine()
            IO.Directory.CreateDirectory(OutboxFolder)
            IO.File.AppendAllText(IO.Path.Combine(OutboxFolder, "invoices.txt"), text.ToString())
        End Sub
    End Class
End Namespace
