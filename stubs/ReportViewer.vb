' Stand-in for Microsoft.Reporting.WinForms.ReportViewer, which is not served for this machine.
' It renders no report layout: RefreshReport reads the embedded report definition, takes its
' DataSet name and fields, and lists the rows of the data source of that name in a grid, or
' shows the error where the definition or the data source can't be found.

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private _reportEmbeddedResource As String

        Public ReadOnly Property DataSources As New Global.System.Collections.ObjectModel.Collection(Of ReportDataSource)

        Friend Property ResourceAssembly As Global.System.Reflection.Assembly

        'As the real one, the resource is looked up in the assembly of the code that names it.
        Public Property ReportEmbeddedResource As String
            Get
                Return _reportEmbeddedResource
            End Get
            <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
            Set(value As String)
                _reportEmbeddedResource = value
                ResourceAssembly = Global.System.Reflection.Assembly.GetCallingAssembly()
            End Set
        End Property
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .Visible = False}
        Private ReadOnly message As New Label With {.Dock = DockStyle.Fill, .ForeColor = Color.Red, .Visible = False}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(grid)
            Controls.Add(message)
        End Sub

        Public Sub RefreshReport()
            Try
                ShowRows()
            Catch ex As Exception
                grid.Visible = False
                message.Text = ex.Message
                message.Visible = True
            End Try
        End Sub

        Private Sub ShowRows()
            Dim name As String = LocalReport.ReportEmbeddedResource
            Dim stream As IO.Stream = Nothing
            If LocalReport.ResourceAssembly IsNot Nothing Then stream = LocalReport.ResourceAssembly.GetManifestResourceStream(name)
            If stream Is Nothing Then Throw New InvalidOperationException("The report definition '" & name & "' has not been specified or could not be found.")
            Dim definition As XDocument
            Using stream
                definition = XDocument.Load(stream)
            End Using
            Dim ns As XNamespace = definition.Root.Name.Namespace
            Dim dataSet As XElement = definition.Descendants(ns + "DataSet").First()
            Dim dataSetName As String = dataSet.Attribute("Name").Value
            Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
            If source Is Nothing Then Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")

            grid.Rows.Clear()
            grid.Columns.Clear()
            Dim fields = dataSet.Descendants(ns + "Field").Select(Function(f) New With {.Name = f.Attribute("Name").Value, .DataField = f.Element(ns + "DataField").Value}).ToList()
            For Each field In fields
                grid.Columns.Add(field.Name, field.Name)
            Next
            For Each item As Object In CType(source.Value, IEnumerable)
                Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
                grid.Rows.Add(fields.Select(Function(f) properties(f.DataField).GetValue(item)).ToArray())
            Next
            message.Visible = False
            grid.Visible = True
        End Sub
    End Class
End Namespace
