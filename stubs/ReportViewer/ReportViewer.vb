' Stand-in for Microsoft ReportViewer (Microsoft.Reporting.WinForms, not available here):
' RefreshReport shows the rows of the report's table (an embedded .rdlc) in a read-only grid.
Imports System.Data
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private _resource As String
        Friend ResourceAssembly As Assembly
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                _resource = value
                ResourceAssembly = Assembly.GetCallingAssembly()
            End Set
        End Property
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False}

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Sub RefreshReport()
            Dim doc As New XmlDocument
            doc.Load(LocalReport.ResourceAssembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource))
            Dim headers As New List(Of String), fields As New List(Of String)
            For Each row As XmlElement In doc.GetElementsByTagName("TablixRow")
                Dim values As New List(Of String)
                For Each tb As XmlElement In row.GetElementsByTagName("Value")
                    values.Add(tb.InnerText)
                Next
                If values.Exists(Function(v) v.StartsWith("=Fields!")) Then
                    fields = values.ConvertAll(Function(v) Regex.Match(v, "=Fields!(\w+)\.Value").Groups(1).Value)
                Else
                    headers = values
                End If
            Next
            ' Only the first DataSetName is read, so rows come only from data sources of that
            ' name.
            Dim dataSetName = doc.GetElementsByTagName("DataSetName")(0).InnerText
            Grid.Rows.Clear()
            Grid.Columns.Clear()
            For i = 0 To fields.Count - 1
                Grid.Columns.Add(fields(i), If(i < headers.Count, headers(i), fields(i)))
            Next
            For Each ds In LocalReport.DataSources
                If ds.Name <> dataSetName Then Continue For
                ' Items must be DataRowView, as from a DataTable's view or a BindingSource over
                ' one; other objects fail the cast, while ReportViewer also takes lists of plain
                ' objects.
                Dim items As IEnumerable = If(TypeOf ds.Value Is DataTable, CType(ds.Value, DataTable).DefaultView, ds.Value)
                For Each item As DataRowView In items
                    Grid.Rows.Add(fields.ConvertAll(Function(f) Convert.ToString(item(f))).ToArray())
                Next
            Next
            Grid.AutoResizeColumns()
        End Sub
    End Class

End Namespace
