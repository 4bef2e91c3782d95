' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which no package serves here.
' RefreshReport reads the embedded .rdlc report named in LocalReport.ReportEmbeddedResource, and
' shows the rows of each report data set's data source under the fields the report lists, in a grid.

''' <summary>A plain control that shows the report's bound data.</summary>
Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly Property LocalReport As New LocalReport
    Public ReadOnly Property ServerReport As New ServerReport

    Private ReadOnly ReportGrid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
    Private ReadOnly MessageLabel As New Label With {.Dock = DockStyle.Top, .AutoSize = True}

    Public Sub New()
        Controls.Add(ReportGrid)
        Controls.Add(MessageLabel)
    End Sub

    ''' <summary>Reads the report and shows its data sets' rows under its fields.</summary>
    Public Sub RefreshReport()
        MessageLabel.Text = ""
        Dim report As New DataTable("Report")
        Try
            Dim definition As New XmlDocument
            Using stream = LocalReport.OpenDefinition()
                definition.Load(stream)
            End Using
            For Each dataSet As XmlElement In definition.GetElementsByTagName("DataSet")
                Dim dataSetName = dataSet.GetAttribute("Name")
                Dim source = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = dataSetName)
                If source Is Nothing Then Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                Dim fields = dataSet.GetElementsByTagName("Field").Cast(Of XmlElement)().ToList()
                For Each field In fields
                    If Not report.Columns.Contains(field.GetAttribute("Name")) Then report.Columns.Add(field.GetAttribute("Name"))
                Next
                Dim items As IEnumerable = If(TypeOf source.Value Is IListSource, DirectCast(source.Value, IListSource).GetList(), DirectCast(source.Value, IEnumerable))
                For Each item In items
                    Dim properties = TypeDescriptor.GetProperties(item)
                    Dim row = report.NewRow()
                    For Each field In fields
                        Dim dataField = field.GetElementsByTagName("DataField").Cast(Of XmlElement)().Select(Function(e) e.InnerText).FirstOrDefault()
                        Dim found = properties.Find(If(dataField, field.GetAttribute("Name")), True)
                        If found IsNot Nothing Then row(field.GetAttribute("Name")) = found.GetValue(item)
                    Next
                    report.Rows.Add(row)
                Next
            Next
        Catch ex As Exception
            MessageLabel.Text = ex.Message
        End Try
        ReportGrid.DataSource = report
    End Sub
End Class

''' <summary>The report processed here: its definition is an embedded resource.</summary>
Public Class LocalReport
    Public Property ReportEmbeddedResource As String
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

    ''' <summary>Opens the embedded report from whichever loaded assembly holds it.</summary>
    Friend Function OpenDefinition() As IO.Stream
        For Each assembly In AppDomain.CurrentDomain.GetAssemblies()
            If Not assembly.IsDynamic AndAlso assembly.GetManifestResourceNames().Contains(ReportEmbeddedResource) Then
                Return assembly.GetManifestResourceStream(ReportEmbeddedResource)
            End If
        Next
        Throw New InvalidOperationException("The report definition for report '" & ReportEmbeddedResource & "' has not been specified.")
    End Function
End Class

''' <summary>A report on a report server; only the token that callers set.</summary>
Public Class ServerReport
    Public Property BearerToken As String
End Class

''' <summary>The data (a DataTable, BindingSource or list) for one data set of the report.</summary>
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
