' Stand-in for Microsoft.Reporting.WinForms: no report renderer; the viewer lists the parameters and the data rows of the .rdlc.

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' The report definition is the .rdlc embedded in the program under ReportEmbeddedResource.
    ''' </summary>
    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Friend ReadOnly Values As New Dictionary(Of String, String)

        Friend Function Definition() As XElement
            Dim s As IO.Stream = GetType(LocalReport).Assembly.GetManifestResourceStream("" & ReportEmbeddedResource)
            If s Is Nothing Then Throw New InvalidOperationException("La définition du rapport '" & ReportEmbeddedResource & "' est introuvable.")
            Using s
                Return XDocument.Load(s).Root
            End Using
        End Function

        Friend Function Declared(root As XElement, element As String) As IEnumerable(Of XElement)
            Return root.Descendants(root.Name.Namespace + element)
        End Function

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim names = Declared(Definition(), "ReportParameter").Select(Function(p) p.@Name).ToList()
            For Each p As ReportParameter In parameters
                If Not names.Contains(p.Name) Then Throw New ArgumentException("Le paramètre de rapport '" & p.Name & "' n'est pas défini dans ce rapport.")
                Values(p.Name) = p.Value
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Shows in Header each declared parameter (its prompt and value) and in Grid the rows of the
    ''' data source named like the report's data set, one column per field.
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' ZoomMode and ShowParameterPrompts are only stored: RefreshReport never reads them, and
        ''' the parameters are always listed in Header, whereas the real viewer applies the zoom and
        ''' can hide its parameter prompt area.
        ''' </summary>
        Public Property ZoomMode As ZoomMode
        Public Property ShowParameterPrompts As Boolean
        Friend ReadOnly Header As New Label With {.Dock = DockStyle.Top, .AutoSize = True, .Padding = New Padding(6)}
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                       .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(Header)
        End Sub

        ''' <summary>
        ''' RefreshReport runs at once on the calling thread and lets errors such as a missing
        ''' definition throw to the caller, whereas the real viewer processes the report in the
        ''' background and shows errors inside the control.
        ''' </summary>
        Public Sub RefreshReport()
            Dim root As XElement = LocalReport.Definition()
            Header.Text = String.Join(vbCrLf, LocalReport.Declared(root, "ReportParameter").Select(
                Function(p) p.Elements(root.Name.Namespace + "Prompt").Select(Function(x) x.Value).DefaultIfEmpty(p.@Name).First() & " : " &
                            If(LocalReport.Values.ContainsKey(p.@Name), LocalReport.Values(p.@Name), "")))
            Grid.Rows.Clear()
            Grid.Columns.Clear()
            For Each ds As XElement In LocalReport.Declared(root, "DataSet")
                Dim source = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = ds.@Name)
                If source Is Nothing Then Header.Text &= vbCrLf & "Aucune source de données pour '" & ds.@Name & "'." : Continue For
                Dim fields = LocalReport.Declared(ds, "Field").ToList()
                For Each f As XElement In fields
                    Grid.Columns.Add(f.@Name, f.@Name)
                Next
                Dim rows As Object = source.Value
                If TypeOf rows Is ComponentModel.IListSource Then rows = CType(rows, ComponentModel.IListSource).GetList()
                For Each item As Object In CType(rows, IEnumerable)
                    Dim props As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(item)
                    Grid.Rows.Add(fields.Select(Function(f) Shown(props.Find(f.Element(root.Name.Namespace + "DataField").Value, True).GetValue(item))).ToArray())
                Next
            Next
        End Sub

        Private Shared Function Shown(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToShortDateString
            Return "" & value
        End Function
    End Class

End Namespace
