''' <summary>
''' Edits inventory records through a bound data set, loading the Inventory and Company tables when
''' the form opens and writing each table back through its table adapter on save or confirm.
''' Navigation, add and delete buttons act on the current row of the inventory binding source.
''' Saving first checks the ID and item boxes. Company name entry opens from a label and is
''' committed by a confirm button. Other controls open the search, category, report, about and help
''' windows, and one copies the database file to the desktop.
''' </summary>
Public Class FormInventory

    Private Sub FormInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before anything else because every binding source and save on
        ' this form reads from this data set.
        Me.InventoryTableAdapter.Fill(Me.LorriVikDataSet.Inventory)
        Me.CompanyTableAdapter.Fill(Me.LorriVikDataSet.Company)

    End Sub


    Private Sub ButtonMoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveFirst.Click
        Me.InventoryBindingSource1.MoveFirst()

    End Sub

    Private Sub ButtonMovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMovePrevious.Click
        Me.InventoryBindingSource1.MovePrevious()
    End Sub

    Private Sub ButtonMoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveNext.Click
        Me.InventoryBindingSource1.MoveNext()
    End Sub

    Private Sub ButtonMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoveLast.Click
        Me.InventoryBindingSource1.MoveLast()
    End Sub

    Private Sub ButtonAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddNewItem.Click
        Me.InventoryBindingSource1.AddNew()
        ' Moving to the last position keeps the new blank row current, so the bound boxes show it
        ' for editing.
        Me.InventoryBindingSource1.MoveLast()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Only the ID and item boxes are checked, so any other empty field goes straight through
        ' to the adapter.
        If TextBoxID.Text = "" Then
            MsgBox("ID cannot be empty.")
        ElseIf TextBoxItems.Text = "" Then
            MsgBox("Item cannot be empty.")
        Else
            ' Validate commits the box still being edited, and EndEdit pushes pending edits into
            ' the table; without both steps, Update would miss the last change.
            Me.Validate()
            Me.InventoryBindingSource1.EndEdit()
            Me.InventoryTableAdapter.Update(Me.LorriVikDataSet.Inventory)
            Me.InventoryBindingSource1.ResetBindings(False)
        End If
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()

    End Sub

    Private Sub TextBoxID_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxID.DoubleClick
        ' Builds a 14-digit year-to-second stamp as the ID, so two double-clicks within the same
        ' second produce the same value.
        TextBoxID.Text = Date.Now.ToString("yyyyMMddHHmmss")
    End Sub

    Private Sub TextBoxDate_in_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxDate_in.DoubleClick
        ' Today is a Date assigned to a String property, so it is implicitly converted using the
        ' current culture's date format.
        TextBoxDate_in.Text = Today
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        ' Removal only changes the bound table; it reaches the database when Save next calls
        ' Update.
        Me.InventoryBindingSource1.RemoveCurrent()

    End Sub

    Private Sub LabelCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCompany.Click
        ' The entry panel opens only while the label shows this exact prompt, so a bound name
        ' can't be edited from here.
        If LabelCompany.Text = "Click to input your company name." Then
            TextBoxCompanyName.Visible = True
            TextBoxCompanyName.Text = "Input your organization or inventory name here, then click Confirm. You cannot change later!!"
            ButtonOK.Visible = True
            LabelCompany.Visible = False
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Follows the same commit order as the inventory save, but without any empty-text check.
        Me.Validate()
        Me.CompanyBindingSource.EndEdit()
        Me.CompanyTableAdapter.Update(Me.LorriVikDataSet.Company)
        Me.CompanyBindingSource.ResetBindings(False)
        TextBoxCompanyName.Visible = False
        ButtonOK.Visible = False
        LabelCompany.Visible = True
    End Sub

    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        FormSearch.Show()
    End Sub

    Private Sub LabelCategory_Click(sender As System.Object, e As System.EventArgs) Handles LabelCategory.Click
        FormCategory2.Show()
    End Sub

    Private Sub ButtonPrintReport_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPrintReport.Click
        FormReport.Show()
    End Sub

    Private Sub TextBoxCompanyName_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxCompanyName.TextChanged

    End Sub

    Private Sub LabelAbout_Click(sender As System.Object, e As System.EventArgs) Handles LabelAbout.Click
        AboutBox.Show()
    End Sub

    Private Sub LabelHelp_Click(sender As System.Object, e As System.EventArgs) Handles LabelHelp.Click
        FormHelp.Show()
    End Sub

    Private Sub ButtonBackupData_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBackupData.Click
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Dim Date_ = Date.Now.ToString("yyyyMMdd")
        ' The file name carries only the day, so every backup made on the same day gets the same
        ' name.
        FileCopy(IO.Path.Combine(My.Application.Info.DirectoryPath, My.Settings.DataBaseFile), desktop & "\LorriVik" & Date_ & ".accdb")

        MsgBox("Your inventory has been copied to desktop.")
    End Sub
End Class
