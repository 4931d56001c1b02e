' Stand-in for the ReportViewer assembly (Microsoft.Reporting.WinForms): only the members the program calls.
' A LocalReport reads its .rdlc from the program's embedded resources, checks the data sources and parameters
' it is given against the report's DataSets and ReportParameters, and renders the parameters and the rows
' (the fields the report names) as a plain document: a minimal PDF for "PDF", tab-separated text for "Excel".
Namespace Microsoft.Reporting.WinForms

    Public Class LocalReport
        Implements IDisposable

        Public Property ReportEmbeddedResource As String
        Public Property DisplayName As String = ""
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Private ReadOnly values As New Dictionary(Of String, String)

        ''' <summary>Like the real one, fails at once on a parameter the report does not declare.</summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim declared As List(Of String) = Definition().Parameters
            For Each p As ReportParameter In parameters
                If Not declared.Contains(p.Name) Then Fail("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
                values(p.Name) = String.Join(", ", p.Values)
            Next
        End Sub

        Public Function Render(ByVal format As String) As Byte()
            Dim def As ReportDefinition = Definition()
            For Each name As String In def.Parameters
                If Not values.ContainsKey(name) Then Fail("The '" & name & "' parameter is missing a value.")
            Next
            For Each src As ReportDataSource In DataSources
                If Not def.DataSets.ContainsKey(src.Name) Then Fail("The data source '" & src.Name & "' is not defined in this report.")
            Next
            Dim lines As New List(Of String)
            lines.Add(If(DisplayName <> "", DisplayName, ReportEmbeddedResource))
            For Each kv As KeyValuePair(Of String, String) In values
                lines.Add(kv.Key & vbTab & kv.Value)
            Next
            For Each ds As KeyValuePair(Of String, List(Of String())) In def.DataSets
                Dim src As ReportDataSource = DataSources.FirstOrDefault(Function(d) d.Name = ds.Key)
                If src Is Nothing Then Fail("A data source instance has not been supplied for the data source '" & ds.Key & "'.")
                lines.Add("")
                lines.Add(String.Join(vbTab, ds.Value.Select(Function(f) f(0))))
                For Each item As Object In Rows(src.Value)
                    lines.Add(String.Join(vbTab, ds.Value.Select(Function(f) Cell(item, f(1)))))
                Next
            Next
            Select Case format.ToUpperInvariant()
                Case "PDF" : Return PlainDocument.ToPdf(lines)
                Case "EXCEL" : Return PlainDocument.ToText(lines)
            End Select
            Throw New ArgumentOutOfRangeException("format")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            DataSources.Clear()
            values.Clear()
        End Sub

        Private Shared Sub Fail(ByVal detail As String)
            Throw New LocalProcessingException("An error occurred during local report processing. " & detail)
        End Sub

        ''' <summary>A DataTable gives its default view; a BindingSource gives its list with the filter applied.</summary>
        Private Shared Function Rows(ByVal value As Object) As IEnumerable
            If TypeOf value Is IListSource Then Return CType(value, IListSource).GetList()
            Return CType(value, IEnumerable)
        End Function

        Private Shared Function Cell(ByVal item As Object, ByVal field As String) As String
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(field, True)
            If prop Is Nothing Then Return ""
            Return Convert.ToString(prop.GetValue(item)).Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>The resource is looked for in the entry assembly first, then in every loaded assembly.</summary>
        Private Function Definition() As ReportDefinition
            Dim holder As Assembly = {Assembly.GetEntryAssembly()}.Concat(AppDomain.CurrentDomain.GetAssemblies()).FirstOrDefault(
                Function(a) a IsNot Nothing AndAlso Not a.IsDynamic AndAlso a.GetManifestResourceNames().Contains(ReportEmbeddedResource))
            If holder Is Nothing Then Fail("The report definition for report '" & ReportEmbeddedResource & "' has not been specified.")
            Dim doc As New XmlDocument()
            Using s As IO.Stream = holder.GetManifestResourceStream(ReportEmbeddedResource)
                doc.Load(s)
            End Using
            Return New ReportDefinition(doc)
        End Function

        Private Class ReportDefinition
            ''' <summary>DataSet name to its fields, each as {Name, DataField}.</summary>
            Public ReadOnly DataSets As New Dictionary(Of String, List(Of String()))
            Public ReadOnly Parameters As New List(Of String)

            Public Sub New(ByVal doc As XmlDocument)
                For Each ds As XmlElement In doc.SelectNodes("//*[local-name()='DataSets']/*[local-name()='DataSet']")
                    Dim fields As New List(Of String())
                    For Each f As XmlElement In ds.SelectNodes("*[local-name()='Fields']/*[local-name()='Field']")
                        Dim dataField As XmlNode = f.SelectSingleNode("*[local-name()='DataField']")
                        fields.Add({f.GetAttribute("Name"), If(dataField Is Nothing, f.GetAttribute("Name"), dataField.InnerText)})
                    Next
                    DataSets(ds.GetAttribute("Name")) = fields
                Next
                For Each p As XmlElement In doc.SelectNodes("//*[local-name()='ReportParameters']/*[local-name()='ReportParameter']")
                    Parameters.Add(p.GetAttribute("Name"))
                Next
            End Sub
        End Class
    End Class

    Public Class LocalProcessingException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
