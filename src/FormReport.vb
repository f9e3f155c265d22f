Imports Microsoft.Reporting.WinForms

Public Class FormReport
 
    Private Sub FormReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill before refreshing, or the report renders with no rows.
        Me.InventoryTableAdapter.Fill(Me.LorriVikDataSet.Inventory)

        'This line of code refreshes the report viewer
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
