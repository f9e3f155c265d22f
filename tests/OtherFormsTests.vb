''' <summary>
''' Checks the about box and the help window reached from each screen's "!" and "?" labels, and the
''' category list opened from the inventory screen. The about and help checks run over the same
''' three screens and close the window they opened before moving to the next.
''' </summary>
Public Class OtherFormsTests
    Public Sub New()
        Ui.Fresh()
    End Sub

    ' Each screen that has the "!" and "?" labels, with them.
    Private Shared Function Screens() As IEnumerable(Of Tuple(Of Form, Label, Label))
        Dim forms = LorriVik.My.MyProject.Forms
        Return {Tuple.Create(Of Form, Label, Label)(forms.FormAccount, forms.FormAccount.LabelAbout, forms.FormAccount.LabelHelp),
                Tuple.Create(Of Form, Label, Label)(forms.FormInventory, forms.FormInventory.LabelAbout, forms.FormInventory.LabelHelp),
                Tuple.Create(Of Form, Label, Label)(forms.FormSearch, forms.FormSearch.LabelAbout, forms.FormSearch.LabelHelp)}
    End Function

    <Fact>
    Public Sub AboutBoxShowsTheAssemblysTitleAndVersion()
        ' The expected text is built from the same assembly's info, so the version is not written
        ' into the test; only the title is checked as a fixed value.
        Dim info = New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(LorriVik.AboutBox).Assembly)
        Dim shown As New List(Of String)
        Ui.Run(Sub()
                   For Each screen In Screens()
                       screen.Item1.Show()
                       Ui.Raise(screen.Item2, "OnClick")
                       Dim about = LorriVik.My.MyProject.Forms.AboutBox
                       shown.Add(about.Visible & "|" & about.LabelProductName.Text & "|" & about.LabelVersion.Text)
                       ' OK closes the about box, so the next screen's click opens a new one.
                       Ui.Click(about.OKButton)
                   Next
               End Sub)
        Dim expected = "True|" & info.Title & "|Version " & info.Version.ToString()
        Assert.Equal({expected, expected, expected}, shown)
        Assert.Equal("LorriVik Inventory", info.Title)
    End Sub

    <Fact>
    Public Sub HelpShowsHowToUseTheProgram()
        Dim shown As New List(Of String)
        Ui.Run(Sub()
                   For Each screen In Screens()
                       screen.Item1.Show()
                       Ui.Raise(screen.Item3, "OnClick")
                       Dim help = LorriVik.My.MyProject.Forms.FormHelp
                       ' Each screen must open the help read-only, with the double-click hint in
                       ' its text.
                       shown.Add(help.Visible & "|" & help.TextBoxHelp.ReadOnly & "|" & help.TextBoxHelp.Text.Contains("Double-click the ID box"))
                       Ui.Click(help.ButtonClose)
                   Next
               End Sub)
        Assert.Equal({"True|True|True", "True|True|True", "True|True|True"}, shown)
    End Sub

    <Fact>
    Public Sub CategoryListsEachStoredCategoryOnceSorted()
        InventoryTests.AddItem("1", "Bolt", "Metal")
        InventoryTests.AddItem("2", "Rope", "Cord")
        InventoryTests.AddItem("3", "Nut", "Metal")
        ' The empty category and the second Metal must not appear: the list holds each non-empty
        ' category once, sorted, so Cord comes before Metal.
        InventoryTests.AddItem("4", "Box", "")
        Dim listed As String = Nothing
        Ui.Run(Sub()
                   LorriVik.My.MyProject.Forms.FormInventory.Show()
                   Ui.Raise(LorriVik.My.MyProject.Forms.FormInventory.LabelCategory, "OnClick")
                   listed = String.Join(",", LorriVik.My.MyProject.Forms.FormCategory2.ListBoxCategory.Items.Cast(Of String)())
               End Sub)
        Assert.Equal("Cord,Metal", listed)
    End Sub
End Class
