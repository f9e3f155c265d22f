''' <summary>
''' Loads the Inventory table into the dataset when the form opens, then lets the user narrow the
''' bound list through one of four search boxes for items, ID, keyword and category. Clicking a box
''' empties the other three, and double-clicking a box empties that box. Typing in a box rebuilds
''' the binding source filter as a LIKE test on that box's column, with the text escaped by
''' LikeText. The remaining buttons and labels print the form, return to the inventory form, or open
''' the about and help windows.
''' </summary>
Public Class FormSearch
    Private Sub FormSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This runs on every load, so reopening the form reads the table again.
        Me.InventoryTableAdapter.Fill(Me.LorriVikDataSet.Inventory)
    End Sub
    Private Sub TextBoxSearchID_Click(sender As Object, e As EventArgs) Handles TextBoxSearchID.Click
        ' Emptying a box that held text raises its TextChanged, which sets a '%%' filter on that
        ' column; '%%' matches any non-null value.
        TextBoxSearchItems.Text = ""
        TextBoxSearchKeyword.Text = ""
        TextBoxSearchCategory.Text = ""
    End Sub
    Private Sub TextBoxSearchID_DoubleClick(sender As Object, e As EventArgs) Handles TextBoxSearchID.DoubleClick
        ' The cleared box's TextChanged then sets a '%%' filter, so the list stops being narrowed
        ' by this box.
        TextBoxSearchID.Text = ""
    End Sub
    Private Sub TextBoxSearchKeyword_Click(sender As Object, e As EventArgs) Handles TextBoxSearchKeyword.Click
        TextBoxSearchID.Text = ""
        TextBoxSearchItems.Text = ""
        TextBoxSearchCategory.Text = ""
    End Sub
    Private Sub TextBoxSearchKeyword_DoubleClick(sender As Object, e As EventArgs) Handles TextBoxSearchKeyword.DoubleClick
        TextBoxSearchKeyword.Text = ""
    End Sub
    Private Sub TextBoxSearchCategory_Click(sender As Object, e As EventArgs) Handles TextBoxSearchCategory.Click
        TextBoxSearchID.Text = ""
        TextBoxSearchKeyword.Text = ""
        TextBoxSearchItems.Text = ""
    End Sub
    Private Sub TextBoxSearchCategory_DoubleClick(sender As Object, e As EventArgs) Handles TextBoxSearchCategory.DoubleClick
        TextBoxSearchCategory.Text = ""
    End Sub
    Private Sub TextBoxSearchItems_Click(sender As Object, e As EventArgs) Handles TextBoxSearchItems.Click
        TextBoxSearchID.Text = ""
        TextBoxSearchKeyword.Text = ""
        TextBoxSearchCategory.Text = ""
    End Sub
    Private Sub TextBoxSearchItems_DoubleClick(sender As Object, e As EventArgs) Handles TextBoxSearchItems.DoubleClick
        TextBoxSearchItems.Text = ""
    End Sub
    Private Sub ButtonPrintForm_Click(sender As Object, e As EventArgs) Handles ButtonPrintForm.Click
        PrintFormSearch.Print()
    End Sub
    Private Sub ButtonReturn_Click(sender As Object, e As EventArgs) Handles ButtonReturn.Click
        FormInventory.Show()
        ' The inventory form is shown before this one closes.
        Me.Close()
    End Sub
    Private Sub TextBoxSearchItems_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSearchItems.TextChanged
        ' Each search box replaces the whole Filter, so only the box edited last narrows the list.
        ' The pattern '%text%' matches anywhere in the value, so "bol" matches "Bolt".
        Me.InventoryBindingSource.Filter = "Items like '%" & LikeText(TextBoxSearchItems.Text) & "%'"
    End Sub
    Private Sub TextBoxSearchID_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSearchID.TextChanged
        Me.InventoryBindingSource.Filter = "ID like '%" & LikeText(TextBoxSearchID.Text) & "%'"
    End Sub
    Private Sub TextBoxSearchKeyword_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSearchKeyword.TextChanged
        Me.InventoryBindingSource.Filter = "Keyword like '%" & LikeText(TextBoxSearchKeyword.Text) & "%'"
    End Sub
    Private Sub TextBoxSearchCategory_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSearchCategory.TextChanged
        Me.InventoryBindingSource.Filter = "Category like '%" & LikeText(TextBoxSearchCategory.Text) & "%'"
    End Sub
    ''' <summary>
    ''' The typed text as it stands inside a LIKE string literal: brackets around [, ], * and % make
    ''' them match as typed, and doubled single quotes keep a typed quote from ending the literal.
    ''' </summary>
    Private Function LikeText(typed As String) As String
        ' Worked example: typed "50%" becomes "50[%]", giving "Items like '%50[%]%'", which
        ' matches a literal percent sign; "O'Neil" becomes "O''Neil".
        Return Replace(System.Text.RegularExpressions.Regex.Replace(typed, "[\[\]*%]", "[$0]"), "'", "''")
    End Function
    Private Sub LabelAbout_Click(sender As Object, e As EventArgs) Handles LabelAbout.Click
        ' Show opens the window without blocking, so the search form stays usable.
        AboutBox.Show()
    End Sub

    Private Sub LabelHelp_Click(sender As Object, e As EventArgs) Handles LabelHelp.Click
        FormHelp.Show()
    End Sub
End Class
