' Stand-in for the SAP Crystal Reports runtime for .NET (CrystalDecisions.CrystalReports.Engine,
' CrystalDecisions.Shared, CrystalDecisions.ReportSource and CrystalDecisions.Windows.Forms), which
' cannot be had here. It is a plain stand-in, not a renderer: no .rpt layout is read. A report
' object or section asked for by name is made on first use and kept (sections by index too: index n
' exists once asked). A report renders as plain text lines: its class name, its text objects that
' are not suppressed (nor in a suppressed section), then every row of every table of its data source
' as column=value. Export to PortableDocFormat on a DiskFile writes those lines as a real PDF
' (PDFsharp); PrintToPrinter writes them once per copy as a text file into the spool folder
' (environment variable CRYSTAL_SPOOL, default "spool" under the current directory), in a subfolder
' named after PrintOptions.PrinterName. Only the members the program calls are here.

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report: text objects, sections, a data source, print and export options.</summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private ReadOnly _definition As New ReportDefinition()
        Private ReadOnly _printOptions As New PrintOptions()
        Private ReadOnly _exportOptions As New CrystalDecisions.Shared.ExportOptions()
        Private _dataSource As Object

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        Public ReadOnly Property ExportOptions() As CrystalDecisions.Shared.ExportOptions
            Get
                Return _exportOptions
            End Get
        End Property

        ''' <summary>A DataSet (every table is shown) or a single DataTable.</summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            _dataSource = dataSource
        End Sub

        ''' <summary>The report as plain text lines (what print, export and the viewer show).</summary>
        Public Function RenderLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(Me.GetType().Name)
            For Each obj As ReportObject In _definition.AllObjects
                Dim txt As TextObject = TryCast(obj, TextObject)
                If txt Is Nothing OrElse String.IsNullOrEmpty(txt.Text) Then Continue For
                If obj.ObjectFormat.EnableSuppress Then Continue For
                If obj.Section IsNot Nothing AndAlso obj.Section.SectionFormat.EnableSuppress Then Continue For
                lines.Add(txt.Text)
            Next
            Dim tables As New List(Of DataTable)
            If TypeOf _dataSource Is DataSet Then
                For Each t As DataTable In CType(_dataSource, DataSet).Tables
                    tables.Add(t)
                Next
            ElseIf TypeOf _dataSource Is DataTable Then
                tables.Add(CType(_dataSource, DataTable))
            End If
            For Each t As DataTable In tables
                lines.Add("[" & t.TableName & "]")
                For Each row As DataRow In t.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    Dim parts As New List(Of String)
                    For Each col As DataColumn In t.Columns
                        Dim v As Object = row(col)
                        parts.Add(col.ColumnName & "=" & If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v)))
                    Next
                    lines.Add(String.Join("; ", parts))
                Next
            Next
            Return lines
        End Function

        ''' <summary>The rendering as one text, lines ended by CR LF.</summary>
        Public Function RenderText() As String
            Return String.Join(ControlChars.CrLf, RenderLines()) & ControlChars.CrLf
        End Function

        ''' <summary>Writes the rendering once per copy (at least once) into the spool folder of
        ''' PrintOptions.PrinterName ("Default" when empty). Collation and pages are not used.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim root As String = Environment.GetEnvironmentVariable("CRYSTAL_SPOOL")
            If String.IsNullOrEmpty(root) Then root = Path.Combine(Directory.GetCurrentDirectory(), "spool")
            Dim printer As String = _printOptions.PrinterName
            If String.IsNullOrEmpty(printer) OrElse printer.Trim() = "" Then printer = "Default"
            For Each c As Char In Path.GetInvalidFileNameChars()
                printer = printer.Replace(c, "_"c)
            Next
            printer = printer.Replace("\"c, "_"c).Replace("/"c, "_"c).Replace(":"c, "_"c)
            Dim folder As String = Path.Combine(LocalPath(root), printer)
            Directory.CreateDirectory(folder)
            Dim text As String = RenderText()
            Dim stamp As String = DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Guid.NewGuid().ToString("N").Substring(0, 8)
            For copy As Integer = 1 To Math.Max(1, nCopies)
                File.WriteAllText(Path.Combine(folder, Me.GetType().Name & "-" & stamp & "-" & copy & ".txt"), text)
            Next
        End Sub

        ''' <summary>Writes the rendering as a PDF to the DiskFileName of the export options.</summary>
        Public Sub Export()
            If _exportOptions.ExportDestinationType <> CrystalDecisions.Shared.ExportDestinationType.DiskFile Then
                Throw New NotSupportedException("Only ExportDestinationType.DiskFile is supported.")
            End If
            If _exportOptions.ExportFormatType <> CrystalDecisions.Shared.ExportFormatType.PortableDocFormat Then
                Throw New NotSupportedException("Only ExportFormatType.PortableDocFormat is supported.")
            End If
            Dim disk As CrystalDecisions.Shared.DiskFileDestinationOptions = TryCast(_exportOptions.DestinationOptions, CrystalDecisions.Shared.DiskFileDestinationOptions)
            If disk Is Nothing OrElse String.IsNullOrEmpty(disk.DiskFileName) Then
                Throw New ArgumentException("ExportOptions.DestinationOptions needs a DiskFileName.")
            End If
            Dim fileName As String = LocalPath(disk.DiskFileName)
            Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(fileName))
            If Not String.IsNullOrEmpty(folder) Then Directory.CreateDirectory(folder)
            PlainPdf.Write(fileName, Me.GetType().Name, RenderLines())
        End Sub

        ''' <summary>Releases the data source; the object may be filled again.</summary>
        Public Sub Close()
            _dataSource = Nothing
        End Sub

        ' Paths built with backslashes (Windows style) are turned into local ones elsewhere.
        Friend Shared Function LocalPath(ByVal p As String) As String
            If Path.DirectorySeparatorChar = "/"c Then Return p.Replace("\"c, "/"c)
            Return p
        End Function
    End Class

    ''' <summary>Base of the typed report classes; the resource names name the (absent) .rpt.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String = ""
        Private _newGenerator As Boolean
        Private _fullResourceName As String = ""

        Public Overridable Property ResourceName() As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator() As Boolean
            Get
                Return _newGenerator
            End Get
            Set(ByVal value As Boolean)
                _newGenerator = value
            End Set
        End Property

        Public Overridable Property FullResourceName() As String
            Get
                Return _fullResourceName
            End Get
            Set(ByVal value As String)
                _fullResourceName = value
            End Set
        End Property
    End Class

    Public Class ReportDefinition
        ' One name space for the objects of the whole report, in the order they were made.
        Friend ReadOnly AllObjects As New List(Of ReportObject)
        Private ReadOnly _objects As ReportObjects
        Private ReadOnly _sections As Sections

        Public Sub New()
            _objects = New ReportObjects(Me, Nothing)
            _sections = New Sections(Me)
        End Sub

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return _objects
            End Get
        End Property

        Public ReadOnly Property Sections() As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    ''' <summary>Objects by name; a name not yet known makes a new (empty) TextObject.</summary>
    Public Class ReportObjects
        Private ReadOnly _definition As ReportDefinition
        Private ReadOnly _section As Section

        Friend Sub New(ByVal definition As ReportDefinition, ByVal section As Section)
            _definition = definition
            _section = section
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                For Each obj As ReportObject In _definition.AllObjects
                    If String.Equals(obj.Name, name, StringComparison.OrdinalIgnoreCase) Then
                        If obj.Section Is Nothing Then obj.Section = _section
                        Return obj
                    End If
                Next
                Dim made As New TextObject(name)
                made.Section = _section
                _definition.AllObjects.Add(made)
                Return made
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                If _section Is Nothing Then Return _definition.AllObjects.Count
                Return _definition.AllObjects.FindAll(Function(o) o.Section Is _section).Count
            End Get
        End Property
    End Class

    ''' <summary>Sections by index (index n and all before it exist once asked; unnamed ones are
    ''' called Section1, Section2, ...) or by name (made and appended on first use).</summary>
    Public Class Sections
        Private ReadOnly _definition As ReportDefinition
        Private ReadOnly _list As New List(Of Section)

        Friend Sub New(ByVal definition As ReportDefinition)
            _definition = definition
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                If index < 0 Then Throw New ArgumentOutOfRangeException("index")
                While _list.Count <= index
                    _list.Add(New Section(_definition, "Section" & (_list.Count + 1)))
                End While
                Return _list(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Section
            Get
                For Each s As Section In _list
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Dim made As New Section(_definition, name)
                _list.Add(made)
                Return made
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly _name As String
        Private ReadOnly _objects As ReportObjects
        Private ReadOnly _format As New SectionFormat()

        Friend Sub New(ByVal definition As ReportDefinition, ByVal name As String)
            _name = name
            _objects = New ReportObjects(definition, Me)
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return _objects
            End Get
        End Property

        Public ReadOnly Property SectionFormat() As SectionFormat
            Get
                Return _format
            End Get
        End Property
    End Class

    Public Class SectionFormat
        Public Property EnableSuppress As Boolean
        Public Property EnableNewPageAfter As Boolean
    End Class

    Public Class ReportObject
        Implements IDisposable

        Private ReadOnly _name As String
        Private ReadOnly _format As New ObjectFormat()
        Friend Section As Section

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property ObjectFormat() As ObjectFormat
            Get
                Return _format
            End Get
        End Property

        ''' <summary>Releases nothing: the object stays part of its report.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class TextObject
        Inherits ReportObject

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Property Text As String = ""
    End Class

    Public Class ObjectFormat
        Public Property EnableSuppress As Boolean
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
    End Class

End Namespace
