' STAND-IN for the Crystal Reports runtime (CrystalDecisions.*), which is a Windows report renderer
' that cannot be had here. It renders nothing. A ReportDocument keeps what it is given (file name,
' data source, parameter values, print options); PrintToPrinter writes all of it (file name,
' parameters and every table's rows) to an XML file in the folder named by the environment setting
' CRYSTAL_PRINT_FOLDER (default: <temp>/crystal-print), so a print job's result can be read.
' Only the members the suite calls are here.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _parameters As New List(Of ReportParameter)
        Private ReadOnly _printOptions As New PrintOptions
        Private ReadOnly _definition As New ReportDefinition
        Private ReadOnly _formatEngine As New FormatEngine
        Private _fileName As String = ""

        Public Property FileName As String
            Get
                Return _fileName
            End Get
            Set(value As String)
                _fileName = If(value, "")
            End Set
        End Property

        ''' <summary>The DataSet handed over by SetDataSource.</summary>
        Public ReadOnly Property DataSource As DataSet
            Get
                Return _dataSource
            End Get
        End Property
        Private _dataSource As DataSet

        Public ReadOnly Property Parameters As IList(Of ReportParameter)
            Get
                Return _parameters
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public ReadOnly Property FormatEngine As FormatEngine
            Get
                Return _formatEngine
            End Get
        End Property

        ''' <summary>The name shown and printed: the .rpt file's name, or a typed report's resource name.</summary>
        Public Overridable ReadOnly Property ReportName As String
            Get
                Return Path.GetFileNameWithoutExtension(_fileName.Replace("\"c, "/"c))
            End Get
        End Property

        Public Sub SetDataSource(dataSet As DataSet)
            _dataSource = dataSet
        End Sub

        ''' <summary>As in the real engine, a refresh drops the parameter values set before it.</summary>
        Public Sub Refresh()
            _parameters.Clear()
        End Sub

        Public Sub SetParameterValue(name As String, value As Object)
            SetParameterValue(name, value, "")
        End Sub

        Public Sub SetParameterValue(name As String, value As Object, subreportName As String)
            _parameters.RemoveAll(Function(p) p.Name = name AndAlso p.Subreport = subreportName)
            _parameters.Add(New ReportParameter(name, subreportName, value))
        End Sub

        ''' <summary>The tables handed over, in order (those of the DataSet).</summary>
        Public Function Tables() As IList(Of DataTable)
            Dim list As New List(Of DataTable)
            If _dataSource IsNot Nothing Then
                For Each t As DataTable In _dataSource.Tables
                    list.Add(t)
                Next
            End If
            Return list
        End Function

        ''' <summary>Writes the report's data to an XML file in the print folder, once per copy.</summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            Dim folder As String = PrintFolder()
            Directory.CreateDirectory(folder)
            For copy As Integer = 1 To Math.Max(nCopies, 1)
                Dim file As String = Path.Combine(folder, String.Format("{0:yyyyMMdd-HHmmss-fffffff}_{1}_{2}.xml", Date.Now, ReportName, copy))
                WriteXml(file)
            Next
        End Sub

        Public Shared Function PrintFolder() As String
            Dim folder As String = Environment.GetEnvironmentVariable("CRYSTAL_PRINT_FOLDER")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(Path.GetTempPath(), "crystal-print")
            Return folder
        End Function

        Private Sub WriteXml(file As String)
            Dim settings As New XmlWriterSettings With {.Indent = True}
            Using w As XmlWriter = XmlWriter.Create(file, settings)
                w.WriteStartElement("Report")
                w.WriteAttributeString("Name", ReportName)
                w.WriteAttributeString("FileName", _fileName)
                w.WriteStartElement("PrintOptions")
                w.WriteAttributeString("PrinterName", _printOptions.PrinterName)
                w.WriteAttributeString("PaperSize", _printOptions.PaperSize.ToString())
                w.WriteAttributeString("PaperOrientation", _printOptions.PaperOrientation.ToString())
                Dim m As PageMargins = _printOptions.PageMargins
                w.WriteAttributeString("Margins", String.Format("{0},{1},{2},{3}", m.topMargin, m.leftMargin, m.bottomMargin, m.rightMargin))
                w.WriteEndElement()
                For Each p As ReportParameter In _parameters
                    w.WriteStartElement("Parameter")
                    w.WriteAttributeString("Name", p.Name)
                    If p.Subreport <> "" Then w.WriteAttributeString("Subreport", p.Subreport)
                    w.WriteString(Convert.ToString(p.Value, Globalization.CultureInfo.InvariantCulture))
                    w.WriteEndElement()
                Next
                For Each t As DataTable In Tables()
                    w.WriteStartElement("Table")
                    w.WriteAttributeString("Name", t.TableName)
                    For Each r As DataRow In t.Rows
                        If r.RowState = DataRowState.Deleted Then Continue For
                        w.WriteStartElement("Row")
                        For Each c As DataColumn In t.Columns
                            w.WriteStartElement("Field")
                            w.WriteAttributeString("Name", c.ColumnName)
                            If Not IsDBNull(r(c)) Then w.WriteString(Convert.ToString(r(c), Globalization.CultureInfo.InvariantCulture))
                            w.WriteEndElement()
                        Next
                        w.WriteEndElement()
                    Next
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
            End Using
        End Sub
    End Class

    ''' <summary>A parameter value as SetParameterValue received it.</summary>
    Public Class ReportParameter
        Public ReadOnly Name As String
        Public ReadOnly Subreport As String
        Public ReadOnly Value As Object

        Public Sub New(name As String, subreport As String, value As Object)
            Me.Name = name
            Me.Subreport = subreport
            Me.Value = value
        End Sub
    End Class

    ''' <summary>Base of the typed report classes (a report embedded as a resource).</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Public Overrides ReadOnly Property ReportName As String
            Get
                Return Path.GetFileNameWithoutExtension(If(ResourceName, ""))
            End Get
        End Property
    End Class

    Public Class PrintOptions
        Private _margins As PageMargins

        Public Property PrinterName As String = ""
        Public Property PaperSize As PaperSize = PaperSize.DefaultPaperSize
        Public Property PaperOrientation As PaperOrientation = PaperOrientation.DefaultPaperOrientation
        Public Property PaperSource As PaperSource = PaperSource.Auto

        ''' <summary>A copy: changes reach the report through ApplyPageMargins.</summary>
        Public ReadOnly Property PageMargins As PageMargins
            Get
                Return _margins
            End Get
        End Property

        Public Sub ApplyPageMargins(margins As PageMargins)
            _margins = margins
        End Sub
    End Class

    Public Class ReportDefinition
        Private ReadOnly _sections As New Sections

        Public ReadOnly Property Sections As Sections
            Get
                Return _sections
            End Get
        End Property
    End Class

    ''' <summary>The report's sections, by position; a layout is not read, so any index gives a section.</summary>
    Public Class Sections
        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Return New Section
            End Get
        End Property
    End Class

    Public Class Section
    End Class

    Public Class FormatEngine
        ''' <summary>Nothing is laid out: one page per report.</summary>
        Public Function GetLastPageNumber(reqContext As ReportPageRequestContext) As Integer
            Return 1
        End Function
    End Class

End Namespace
