' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which no registry here
' serves. A renderer is not rebuilt: it reads no report definition, and Render returns as UTF-8
' text the report's name, the format, the parameters and the rows of the data sources.
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Text
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits Control

        Private ReadOnly _report As New LocalReport()
        Private ReadOnly _view As New TextBox()

        Public Sub New()
            _view.Multiline = True
            _view.ReadOnly = True
            _view.ScrollBars = ScrollBars.Both
            _view.WordWrap = False
            _view.Dock = DockStyle.Fill
            Controls.Add(_view)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _report
            End Get
        End Property

        ''' <summary>Shows the report's text in the control.</summary>
        Public Sub RefreshReport()
            _view.Text = Encoding.UTF8.GetString(_report.Render("Text")).Replace(vbLf, vbCrLf)
        End Sub
    End Class

    Public Class LocalReport
        Private ReadOnly _dataSources As New List(Of ReportDataSource)
        Private ReadOnly _parameters As New List(Of ReportParameter)

        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean

        Public ReadOnly Property DataSources As IList(Of ReportDataSource)
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>Sets the given parameters; a parameter set again under its name replaces the old one.</summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                If p Is Nothing Then Continue For
                _parameters.RemoveAll(Function(old) old.Name = p.Name)
                _parameters.Add(p)
            Next
        End Sub

        Public Sub Refresh()
        End Sub

        Public Function Render(format As String) As Byte()
            Dim sb As New StringBuilder()
            sb.Append("Report: ").Append(ReportEmbeddedResource).Append(vbLf)
            sb.Append("Format: ").Append(format).Append(vbLf)
            sb.Append(vbLf).Append("Parameters:").Append(vbLf)
            For Each p As ReportParameter In _parameters
                sb.Append(p.Name).Append(" = ").Append(String.Join(", ", p.Values.ToArray())).Append(vbLf)
            Next
            For Each ds As ReportDataSource In _dataSources
                sb.Append(vbLf).Append("Data source: ").Append(ds.Name).Append(vbLf)
                AppendRows(sb, ds.Value)
            Next
            Return Encoding.UTF8.GetBytes(sb.ToString())
        End Function

        ' A DataTable or a BindingSource: column names, then a line a row, separated by tabs.
        Private Shared Sub AppendRows(sb As StringBuilder, value As Object)
            If value Is Nothing Then Return
            Dim list As Object = value
            If TypeOf value Is IListSource Then list = DirectCast(value, IListSource).GetList()
            Dim columns As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(list)
            Dim cells As New List(Of String)
            For Each c As PropertyDescriptor In columns
                cells.Add(c.Name)
            Next
            sb.Append(String.Join(vbTab, cells)).Append(vbLf)
            For Each row As Object In DirectCast(list, IEnumerable)
                cells.Clear()
                For Each c As PropertyDescriptor In columns
                    cells.Add(Convert.ToString(c.GetValue(row)))
                Next
                sb.Append(String.Join(vbTab, cells)).Append(vbLf)
            Next
        End Sub

        Public Function GetDocumentMap() As DocumentMapNode
            Return New DocumentMapNode()
        End Function

        ' The text has no page breaks: one page.
        Public Function GetTotalPages() As Integer
            Return 1
        End Function

        Public Sub ReleaseSandboxAppDomain()
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameter
        Private ReadOnly _values As New List(Of String)

        Public Property Name As String

        Public ReadOnly Property Values As List(Of String)
            Get
                Return _values
            End Get
        End Property

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Sub New(name As String, value As String)
            Me.Name = name
            _values.Add(value)
        End Sub

        ' The text shows every parameter, so visible changes nothing here.
        Public Sub New(name As String, value As String, visible As Boolean)
            Me.New(name, value)
        End Sub
    End Class

    ''' <summary>The text has no headings, so the map is one empty node.</summary>
    Public Class DocumentMapNode
    End Class

End Namespace
