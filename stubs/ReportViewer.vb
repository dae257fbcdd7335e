' A stand-in for Microsoft's ReportViewer renderer, which no registry here serves. It holds only what
' EZ Contacts calls, and RefreshReport shows the records of the report's data set as a plain read-only
' table: a column a field of the report, a line a record. Nothing else of the report is laid out.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private _reportEmbeddedResource As String
        Private _reportAssembly As Assembly

        Public ReadOnly Property DataSources As New List(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
            Get
                Return _reportEmbeddedResource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                _reportEmbeddedResource = value
                _reportAssembly = Assembly.GetCallingAssembly()
            End Set
        End Property

        Friend Function LoadDefinition() As XDocument
            Using stream = _reportAssembly.GetManifestResourceStream(_reportEmbeddedResource)
                Return XDocument.Load(stream)
            End Using
        End Function
    End Class

    Public Class ReportViewer
        Inherits Control

        Private ReadOnly _table As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(_table)
        End Sub

        Public Sub RefreshReport()
            Dim definition = LocalReport.LoadDefinition()
            Dim ns = definition.Root.Name.Namespace
            Dim dataSet = definition.Root.Descendants(ns + "DataSet").First()
            Dim dataSetName = CStr(dataSet.Attribute("Name"))
            Dim fields = dataSet.Descendants(ns + "Field").ToList()
            _table.Rows.Clear()
            _table.Columns.Clear()
            For Each field In fields
                _table.Columns.Add(CStr(field.Attribute("Name")), CStr(field.Attribute("Name")))
            Next
            Dim source = LocalReport.DataSources.First(Function(s) s.Name = dataSetName)
            For Each record In CType(source.Value, IEnumerable)
                Dim properties = TypeDescriptor.GetProperties(record)
                _table.Rows.Add(fields.Select(Function(f) properties(CStr(f.Element(ns + "DataField"))).GetValue(record)).ToArray())
            Next
        End Sub
    End Class

End Namespace
