' Stand-in for the ReportViewer assembly (Microsoft.Reporting.WinForms): a report's data source and parameter,
' as the program constructs them.
Namespace Microsoft.Reporting.WinForms

    ''' <summary>Name is the rdlc DataSet name; Value a DataTable or a BindingSource.</summary>
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New List(Of String)

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

End Namespace
