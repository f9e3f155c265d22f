''' <summary>
''' Drives the search form, opened from the inventory screen's Search button, over three seeded
''' items, one of them with a quote. It checks that each search box filters its own column without
''' regard to case and clears the others, and that quotes, brackets, percent signs and asterisks are
''' matched as typed. It also checks that printing writes the shown client area to an image, and
''' that returning closes the form so the next search shows new rows.
''' </summary>
Public Class SearchTests
    Private ReadOnly Property Form As LorriVik.FormSearch
        Get
            Return LorriVik.My.MyProject.Forms.FormSearch
        End Get
    End Property

    Public Sub New()
        Ui.Fresh()
        InventoryTests.AddItem("20260101000001", "Bolt", "Metal")
        InventoryTests.AddItem("20260101000002", "Nut", "Metal")
        InventoryTests.AddItem("20260101000003", "O'Neil rope", "Rope")
    End Sub

    ' Opens the search screen as the inventory screen's Search button does.
    Private Sub OpenSearch()
        LorriVik.My.MyProject.Forms.FormInventory.Show()
        Ui.Click(LorriVik.My.MyProject.Forms.FormInventory.ButtonSearch)
    End Sub

    Private Function Listed() As String
        ' Cells(1) holds the item name; the grid's empty row for new entries is skipped.
        Return String.Join(",", Form.DataGridViewInventory.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
    End Function

    <Fact>
    Public Sub EachSearchBoxNarrowsTheListToItsColumn()
        Dim seen As New List(Of String)
        Ui.Run(Sub()
                   OpenSearch()
                   ' "bol" finds Bolt regardless of case, and the form's current item and the
                   ' navigator count follow the filter.
                   Ui.Type(Form.TextBoxSearchItems, "bol")
                   seen.Add(Listed() & "|" & Form.TextBoxItems.Text & "|" & Form.BindingNavigatorCountItem.Text)
                   ' Clicking another search box empties the previous one, as the empty item text
                   ' in the next check shows.
                   Ui.Raise(Form.TextBoxSearchID, "OnClick")
                   Ui.Type(Form.TextBoxSearchID, "0002")
                   seen.Add(Listed() & "|" & Form.TextBoxSearchItems.Text)
                   Ui.Raise(Form.TextBoxSearchKeyword, "OnClick")
                   Ui.Type(Form.TextBoxSearchKeyword, "k20260101000003")
                   seen.Add(Listed())
                   Ui.Raise(Form.TextBoxSearchCategory, "OnClick")
                   Ui.Type(Form.TextBoxSearchCategory, "met")
                   seen.Add(Listed() & "|" & Form.TextBoxSearchKeyword.Text)
                   ' Double-clicking the category box empties it and lists every item again.
                   Ui.Raise(Form.TextBoxSearchCategory, "OnDoubleClick")
                   seen.Add(Listed() & "|" & Form.TextBoxSearchCategory.Text)
               End Sub)
        Assert.Equal({"Bolt|Bolt|of 1", "Nut|", "O'Neil rope", "Bolt,Nut|", "Bolt,Nut,O'Neil rope|"}, seen)
    End Sub

    ' A quote, bracket, percent sign or asterisk is searched for as typed.
    <Fact>
    Public Sub QuotesBracketsAndWildcardsInTheSearchTextFindTheItem()
        Dim seen As New List(Of String)
        InventoryTests.AddItem("20260101000004", "Tape 50% [wide]", "Tape*")
        Ui.Run(Sub()
                   OpenSearch()
                   ' Each text replaces the last; an asterisk alone must find nothing because no
                   ' item name contains one, while e* in Category finds Tape* only because the
                   ' asterisk is taken literally.
                   For Each text As String In {"O'N", "[w", "e]", "%", "0% [", "*"}
                       Ui.Type(Form.TextBoxSearchItems, text)
                       seen.Add(Listed())
                   Next
                   Ui.Raise(Form.TextBoxSearchCategory, "OnClick")
                   Ui.Type(Form.TextBoxSearchCategory, "e*")
                   seen.Add(Listed())
               End Sub)
        Assert.Equal({"O'Neil rope", "Tape 50% [wide]", "Tape 50% [wide]", "Tape 50% [wide]", "Tape 50% [wide]", "", "Tape 50% [wide]"}, seen)
    End Sub

    <Fact>
    Public Sub PrintWritesThePageAsShown()
        ' PrintForm writes DocumentName, by default "document", as a PNG in the working folder;
        ' the old file is removed so that only this print can pass.
        Dim page As String = IO.Path.Combine(Environment.CurrentDirectory, "document.png")
        IO.File.Delete(page)
        Dim size As Size
        Ui.Run(Sub()
                   OpenSearch()
                   Form.BindingNavigatorMoveNextItem.PerformClick()
                   Ui.Click(Form.ButtonPrintForm)
                   size = Form.ClientSize
               End Sub)
        Using printed As New Bitmap(page)
            Assert.Equal(size, printed.Size)
            Dim colours As New HashSet(Of Color)
            ' Every seventh pixel in each direction is sampled.
            For y As Integer = 0 To printed.Height - 1 Step 7
                For x As Integer = 0 To printed.Width - 1 Step 7
                    colours.Add(printed.GetPixel(x, y))
                Next
            Next
            Assert.Contains(Color.FromArgb(255, Color.LightGreen), colours)
            ' More than three colours among the samples show that the page holds more than a
            ' single fill.
            Assert.True(colours.Count > 3, String.Join(",", colours))
        End Using
        IO.File.Delete(page)
    End Sub

    <Fact>
    Public Sub ReturnShowsTheInventoryAndSearchShowsNewData()
        Dim inventoryShown, searchClosed As Boolean
        Dim listedAgain As String = Nothing
        Ui.Run(Sub()
                   OpenSearch()
                   Dim search = Form
                   ' The search form is held in a local because after Return disposes it, the Form
                   ' property would give a new instance.
                   Ui.Click(search.ButtonReturn)
                   inventoryShown = LorriVik.My.MyProject.Forms.FormInventory.Visible
                   searchClosed = search.IsDisposed
               End Sub)
        InventoryTests.AddItem("20260101000004", "Washer")
        Ui.Run(Sub()
                   ' Search opens a new form, which reads the table again and so lists Washer,
                   ' added after the first form closed.
                   Ui.Click(LorriVik.My.MyProject.Forms.FormInventory.ButtonSearch)
                   listedAgain = Listed()
               End Sub)
        Assert.True(inventoryShown)
        Assert.True(searchClosed)
        Assert.Equal("Bolt,Nut,O'Neil rope,Washer", listedAgain)
    End Sub
End Class
