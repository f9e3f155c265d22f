Public Class FormCategory2

    Private Sub FormCategory2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each category once, sorted, so that new items can keep to the ones already in use.
        Me.InventoryTableAdapter.Fill(Me.LorriVikDataSet.Inventory)
        Dim categories = From row In Me.LorriVikDataSet.Inventory.AsEnumerable()
                         Let category = row.Field(Of String)("Category")
                         Where Not String.IsNullOrEmpty(category)
                         Select category Distinct Order By category
        Me.ListBoxCategory.Items.AddRange(categories.ToArray())
    End Sub

End Class
