' Stand-in for Microsoft.Reporting.WinForms.ReportViewer: no renderer is rebuilt. It loads the
' embedded .rdlc that ReportEmbeddedResource names from the assembly that set it, refuses a
' parameter the report doesn't declare, and shows the parameters' values and the data source's
' rows, for the fields the report lists, in a grid.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Data
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportParameter
        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String
    End Class

    Public Class ReportDataSource
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
    End Class

    Public Class LocalReport
        Private _resource As String = ""
        Private _assembly As Assembly
        Private _definition As XDocument
        Friend ReadOnly Values As New Dictionary(Of String, String)

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        ''' <summary>
        ''' This is kept but never read here. ReportViewer uses it to allow images from outside the
        ''' report.
        ''' </summary>
        Public Property EnableExternalImages As Boolean

        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                _resource = value
                _assembly = Assembly.GetCallingAssembly()
                _definition = Nothing
                Values.Clear()
            End Set
        End Property

        ''' <summary>The report definition: the embedded .rdlc, read once, or an error when it is missing.</summary>
        Friend Function Definition() As XDocument
            If _definition IsNot Nothing Then Return _definition
            Dim stream As Stream = If(_assembly Is Nothing, Nothing, _assembly.GetManifestResourceStream(_resource))
            If stream Is Nothing Then Throw New InvalidOperationException("The report definition '" & _resource & "' has not been specified.")
            Using stream
                _definition = XDocument.Load(stream)
            End Using
            Return _definition
        End Function

        Friend Function Declared(element As String) As List(Of String)
            Return Definition().Descendants().Where(Function(x) x.Name.LocalName = element).
                Select(Function(x) CStr(x.Attribute("Name"))).ToList()
        End Function

        ''' <summary>
        ''' This takes one parameter. ReportViewer's SetParameters also accepts a collection of
        ''' them.
        ''' </summary>
        Public Sub SetParameters(parameter As ReportParameter)
            If Not Declared("ReportParameter").Contains(parameter.Name) Then
                Throw New ArgumentException("An attempt was made to set a report parameter '" & parameter.Name & "' that is not defined in this report.")
            End If
            Values(parameter.Name) = parameter.Value
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _parameters As New Label() With {.Dock = DockStyle.Top, .AutoSize = True}
        Private ReadOnly _grid As New DataGridView() With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(_grid)
            Controls.Add(_parameters)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()
        Public ReadOnly Property DisplayMode As DisplayMode

        ''' <summary>
        ''' This only stores the mode, so the grid looks the same in PrintLayout. ReportViewer shows
        ''' a print-layout preview there.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
            _DisplayMode = mode
        End Sub

        ''' <summary>Shows the parameters and, for each field of each data set, the rows of its source.</summary>
        Public Sub RefreshReport()
            Dim report As XDocument = LocalReport.Definition()
            _parameters.Text = String.Join(Environment.NewLine, LocalReport.Values.Select(Function(p) p.Key & ": " & p.Value))
            _grid.Columns.Clear()
            _grid.Rows.Clear()
            For Each dataSet As XElement In report.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = CStr(dataSet.Attribute("Name")))
                Dim table As DataTable = If(source Is Nothing, Nothing, TryCast(source.Value, DataTable))
                If table Is Nothing Then Continue For
                ' Only DataField values are used here. The report's layout, grouping, expressions
                ' and calculated fields have no effect on what the grid shows.
                Dim fields As List(Of String) = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "DataField").Select(Function(x) x.Value).ToList()
                For Each field As String In fields
                    _grid.Columns.Add(field, field)
                Next
                For Each row As DataRow In table.Rows
                    _grid.Rows.Add(fields.Select(Function(f) If(table.Columns.Contains(f), row(f), DBNull.Value)).ToArray())
                Next
            Next
        End Sub
    End Class
End Namespace
