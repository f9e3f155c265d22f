''' <summary>
''' Opens the report from the inventory screen's Print Report button. It checks the grid that
''' ReportViewer fills from the report definition's fields, and the error shown when the data source
''' name or the definition cannot be matched.
''' </summary>
Public Class ReportTests
    Public Sub New()
        Ui.Fresh()
        ' Both tests share these two items, added before each one.
        InventoryTests.AddItem("1", "Bolt", "Metal")
        InventoryTests.AddItem("2", "Nut", "Metal")
    End Sub

    ' Opens the report as the inventory screen's Print Report button does.
    Private Function OpenReport() As LorriVik.FormReport
        LorriVik.My.MyProject.Forms.FormInventory.Show()
        Ui.Click(LorriVik.My.MyProject.Forms.FormInventory.ButtonPrintReport)
        Return LorriVik.My.MyProject.Forms.FormReport
    End Function

    <Fact>
    Public Sub PrintReportShowsEveryStoredItemWithTheReportsFields()
        Dim columns As String = Nothing, rows As String = Nothing
        Ui.Run(Sub()
                   Dim grid = OpenReport().ReportViewer1.Controls.OfType(Of DataGridView)().Single()
                   columns = String.Join(",", grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
                   rows = String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(2).Value))
               End Sub)
        ' The columns come from the definition's Field elements, in their order.
        Assert.Equal("ID,Items,Category,Keyword,Amount,Grade,Date_in,Storage,Status,Price,Manufacturer,Website,Note", columns)
        Assert.Equal("1|Bolt|Metal,2|Nut|Metal", rows)
    End Sub

    <Fact>
    Public Sub AMissingDataSourceOrDefinitionShowsTheError()
        Dim message As String = Nothing, missing As String = Nothing
        Dim gridShown As Boolean
        Ui.Run(Sub()
                   Dim viewer = OpenReport().ReportViewer1
                   ' Renaming the only data source leaves none that matches the definition's
                   ' DataSet name, so the error names that DataSet and the grid is hidden.
                   viewer.LocalReport.DataSources(0).Name = "OtherDataSet"
                   viewer.RefreshReport()
                   message = viewer.Controls.OfType(Of Label)().Single(Function(l) l.Visible).Text
                   gridShown = viewer.Controls.OfType(Of DataGridView)().Single().Visible
                   ' The setter records the calling assembly, here the test assembly, which holds
                   ' no such resource, so the message names the resource.
                   viewer.LocalReport.ReportEmbeddedResource = "LorriVik.Missing.rdlc"
                   viewer.RefreshReport()
                   missing = viewer.Controls.OfType(Of Label)().Single(Function(l) l.Visible).Text
               End Sub)
        Assert.Contains("'ReportDataSet'", message)
        Assert.False(gridShown)
        Assert.Contains("'LorriVik.Missing.rdlc'", missing)
    End Sub
End Class
