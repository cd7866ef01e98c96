' Stand-in for Microsoft's ReportViewer WinForms control (NuGet package
' Microsoft.ReportingServices.ReportViewerControl.Winforms), which is not served here. It has only
' the members that CalmeTro uses and lays out nothing: RefreshReport shows, as plain text, every row
' of the data source that each dataset of the report definition names, field by field.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly output As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(output)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()

        Public Sub RefreshReport()
            output.Text = LocalReport.Render()
        End Sub
    End Class

    Public Class LocalReport
        'the assembly that named the report definition, which holds it as an embedded resource
        Private source As Assembly
        Private resourceName As String

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
            Get
                Return resourceName
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                resourceName = value
                source = Assembly.GetCallingAssembly()
            End Set
        End Property

        Friend Function Render() As String
            Dim definition As New XmlDocument()
            Using stream = source.GetManifestResourceStream(resourceName)
                definition.Load(stream)
            End Using
            Dim ns As New XmlNamespaceManager(definition.NameTable)
            ns.AddNamespace("r", definition.DocumentElement.NamespaceURI)
            Dim text As New StringBuilder()
            For Each dataSet As XmlElement In definition.SelectNodes("/r:Report/r:DataSets/r:DataSet", ns)
                Dim name = dataSet.GetAttribute("Name")
                Dim data = DataSources.FirstOrDefault(Function(d) d.Name = name)
                For Each row As DataRow In CType(data.Value, DataTable).Rows
                    For Each field As XmlElement In dataSet.SelectNodes("r:Fields/r:Field", ns)
                        text.AppendLine(field.GetAttribute("Name") & ": " & row(field.SelectSingleNode("r:DataField", ns).InnerText).ToString())
                    Next
                    text.AppendLine()
                Next
            Next
            Return text.ToString()
        End Function
    End Class

    Public Class ReportDataSource

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
