''' <summary>
''' Exercises the inventory form: loading and moving through stored items, adding new ones with a
''' generated ID and date, and refusing items without an ID or name. It also covers saving edits and
''' deletions, entering the company name, backing up the database file to the desktop, and opening
''' the other screens. Rows are put in through AddItem and read back with SQL once the form steps
''' have run.
''' </summary>
Public Class InventoryTests
    ''' <summary>
    ''' Read again on each use, so it follows the default instance as it is replaced after closing.
    ''' </summary>
    Private ReadOnly Property Form As LorriVik.FormInventory
        Get
            Return LorriVik.My.MyProject.Forms.FormInventory
        End Get
    End Property

    Public Sub New()
        Ui.Fresh()
    End Sub

    ''' <summary>
    ''' Shared so the other test classes can put in items too; the keyword is the ID with a leading
    ''' k, so ID 3 gets k3, which the keyword search in SearchTests relies on.
    ''' </summary>
    Friend Shared Sub AddItem(id As String, item As String, Optional category As String = "")
        Ui.Query("INSERT INTO Inventory (ID, Items, Category, Keyword) VALUES (@p0, @p1, @p2, @p3)", id, item, category, "k" & id)
    End Sub

    <Fact>
    Public Sub LoadsTheItemsAndMovesThroughThem()
        AddItem("1", "Bolt")
        AddItem("2", "Nut")
        AddItem("3", "Washer")
        Dim seen As New List(Of String)
        Dim rows As Integer
        Ui.Run(Sub()
                   Form.Show()
                   ' The grid's row for new entries is left out of the count.
                   rows = Form.DataGridViewInventory.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
                   seen.Add(Form.TextBoxItems.Text)
                   ' Starting from Bolt, the four clicks go next to Nut, last to Washer, previous
                   ' to Nut and first to Bolt.
                   For Each button In {Form.ButtonMoveNext, Form.ButtonMoveLast, Form.ButtonMovePrevious, Form.ButtonMoveFirst}
                       Ui.Click(button)
                       seen.Add(Form.TextBoxItems.Text)
                   Next
               End Sub)
        Assert.Equal(3, rows)
        Assert.Equal({"Bolt", "Nut", "Washer", "Nut", "Bolt"}, seen)
    End Sub

    Private Sub AddNew(item As String)
        Ui.Click(Form.ButtonAddNewItem)
        ' Double-clicking the ID and date boxes fills them, as AddsAnItemToAnEmptyInventory
        ' checks: fourteen digits for the ID and today's date.
        Ui.Raise(Form.TextBoxID, "OnDoubleClick")
        Ui.Raise(Form.TextBoxDate_in, "OnDoubleClick")
        Ui.Type(Form.TextBoxItems, item)
        Ui.Click(Form.ButtonSave)
    End Sub

    <Fact>
    Public Sub AddsAnItemToAnEmptyInventory()
        Ui.Run(Sub()
                   Form.Show()
                   AddNew("Bolt")
               End Sub)
        Dim row = Ui.Query("SELECT ID, Items, Date_in FROM Inventory").Single().Split("|"c)
        Assert.Matches("^\d{14}$", row(0))
        Assert.Equal("Bolt", row(1))
        ' CStr writes the date in the current culture's short form, so the stored text is compared
        ' in that form.
        Assert.Equal(CStr(Today), row(2))
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub AddsAnItemAfterTheStoredOnes()
        AddItem("1", "Bolt")
        Dim rows As Integer
        Ui.Run(Sub()
                   Form.Show()
                   AddNew("Nut")
                   rows = Form.DataGridViewInventory.Rows.Count
               End Sub)
        Assert.Equal(2, rows)
        ' The generated ID differs on each run, so the new row is cut down to its item name while
        ' the seeded row is kept whole.
        Assert.Equal({"1|Bolt", "Nut"}, Ui.Query("SELECT ID, Items FROM Inventory ORDER BY ID").Select(Function(r) If(r.StartsWith("1|"), r, r.Split("|"c)(1))))
    End Sub

    <Fact>
    Public Sub SaveRefusesAnItemWithoutIDOrName()
        Ui.Run(Sub()
                   Form.Show()
                   Ui.Click(Form.ButtonAddNewItem)
                   Ui.Type(Form.TextBoxItems, "Bolt")
                   ' The first save has a name but no ID, and the second has an ID but an empty
                   ' name; both must be refused and nothing stored.
                   Ui.Click(Form.ButtonSave)
                   Ui.Type(Form.TextBoxID, "7")
                   Ui.Type(Form.TextBoxItems, "")
                   Ui.Click(Form.ButtonSave)
               End Sub)
        Assert.Equal({"ID cannot be empty.", "Item cannot be empty."}, Ui.Messages)
        Assert.Empty(Ui.Query("SELECT * FROM Inventory"))
    End Sub

    <Fact>
    Public Sub SavesAnEditedItem()
        AddItem("1", "Bolt")
        AddItem("2", "Nut")
        Ui.Run(Sub()
                   Form.Show()
                   Ui.Click(Form.ButtonMoveNext)
                   Ui.Type(Form.TextBoxAmount, "40")
                   Ui.Click(Form.ButtonSave)
               End Sub)
        ' Only the current item, Nut, gets the amount; Bolt's stays empty.
        Assert.Equal({"1|", "2|40"}, Ui.Query("SELECT ID, Amount FROM Inventory ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheItemAtTheNextSave()
        AddItem("1", "Bolt")
        AddItem("2", "Nut")
        Dim rowsAfterDelete, gridRows As Integer
        Dim storedBeforeSave As List(Of String) = Nothing
        Ui.Run(Sub()
                   Form.Show()
                   ' Delete takes the current, first item out of the binding source only; the
                   ' table still holds both IDs until Save is clicked.
                   Ui.Click(Form.ButtonDelete)
                   rowsAfterDelete = Form.InventoryBindingSource1.Count
                   storedBeforeSave = Ui.Query("SELECT ID FROM Inventory ORDER BY ID")
                   Ui.Click(Form.ButtonSave)
                   gridRows = Form.DataGridViewInventory.Rows.Count
               End Sub)
        Assert.Equal(1, rowsAfterDelete)
        Assert.Equal(1, gridRows)
        Assert.Equal({"1", "2"}, storedBeforeSave)
        Assert.Equal({"2"}, Ui.Query("SELECT ID FROM Inventory"))
    End Sub

    <Fact>
    Public Sub CompanyNameIsEnteredOnce()
        Dim before As String = Nothing, after As String = Nothing
        Dim editorShown, editorAfter As Boolean
        Ui.Run(Sub()
                   Form.Show()
                   before = Form.LabelCompany.Text
                   Ui.Raise(Form.LabelCompany, "OnClick")
                   ' Clicking the label must swap it for the text box and the OK button.
                   editorShown = Form.TextBoxCompanyName.Visible AndAlso Form.ButtonOK.Visible AndAlso Not Form.LabelCompany.Visible
                   Ui.Type(Form.TextBoxCompanyName, "Acme Store")
                   Ui.Click(Form.ButtonOK)
                   after = Form.LabelCompany.Text
                   ' Once a name is stored, a second click must not open the editor again.
                   Ui.Raise(Form.LabelCompany, "OnClick")
                   editorAfter = Form.TextBoxCompanyName.Visible
               End Sub)
        Assert.Equal("Click to input your company name.", before)
        Assert.True(editorShown)
        Assert.Equal("Acme Store", after)
        Assert.False(editorAfter)
        Assert.Equal({"Acme Store"}, Ui.Query("SELECT Company FROM Company"))
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseToTheDesktop()
        AddItem("1", "Bolt")
        Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        ' The desktop folder may not exist on this machine, and an old backup is removed so that
        ' only this click can produce the file.
        IO.Directory.CreateDirectory(desktop)
        Dim backup As String = IO.Path.Combine(desktop, "LorriVik" & Date.Now.ToString("yyyyMMdd") & ".accdb")
        IO.File.Delete(backup)
        Ui.Run(Sub()
                   Form.Show()
                   Ui.Click(Form.ButtonBackupData)
               End Sub)
        Dim copied As Byte() = IO.File.ReadAllBytes(backup)
        IO.File.Delete(backup)
        Assert.Equal({"Your inventory has been copied to desktop."}, Ui.Messages)
        ' The copy must match the database file byte for byte.
        Assert.Equal(IO.File.ReadAllBytes(LorriVik.My.MySettings.Default.DataBaseFile), copied)
    End Sub

    <Fact>
    Public Sub ButtonsAndLabelsOpenTheOtherScreens()
        Dim opened As New List(Of Boolean)
        Ui.Run(Sub()
                   Form.Show()
                   Ui.Click(Form.ButtonSearch)
                   opened.Add(LorriVik.My.MyProject.Forms.FormSearch.Visible)
                   Ui.Click(Form.ButtonPrintReport)
                   opened.Add(LorriVik.My.MyProject.Forms.FormReport.Visible)
                   Ui.Raise(Form.LabelCategory, "OnClick")
                   opened.Add(LorriVik.My.MyProject.Forms.FormCategory2.Visible)
                   ' The form is held in a local first: after Exit disposes it, reading the Form
                   ' property again would give a new default instance, not the closed one.
                   Dim screen = Form
                   Ui.Click(screen.ButtonExit)
                   opened.Add(screen.IsDisposed)
               End Sub)
        Assert.Equal({True, True, True, True}, opened)
    End Sub
End Class
