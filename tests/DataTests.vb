''' <summary>
''' Checks the database the build produces, and that each table adapter's inserts, updates and
''' deletes are read back by a fresh fill into a new data set.
''' </summary>
Public Class DataTests
    Public Sub New()
        Ui.Fresh()
    End Sub

    <Fact>
    Public Sub TheDatabaseTheBuildMakesHoldsOnlyTheCompanyRow()
        Assert.Equal({"Click to input your company name."}, Ui.Query("SELECT Company FROM Company"))
        Assert.Empty(Ui.Query("SELECT * FROM Account"))
        Assert.Empty(Ui.Query("SELECT * FROM Inventory"))
    End Sub

    <Fact>
    Public Sub WhatEachAdapterUpdatesIsReadBackByANewFill()
        Dim data As New LorriVik.LorriVikDataSet()
        data.Account.Rows.Add(Nothing, "ann", "pw")
        data.Inventory.Rows.Add("20260101000001", "Bolt", "Metal")
        Dim accounts As New LorriVik.LorriVikDataSetTableAdapters.AccountTableAdapter()
        Dim inventory As New LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter()
        Dim company As New LorriVik.LorriVikDataSetTableAdapters.CompanyTableAdapter()
        ' The company row has to be filled first: the build's database holds exactly one, which is
        ' then changed in place.
        company.Fill(data.Company)
        data.Company.Rows(0)("Company") = "Acme Store"
        accounts.Update(data.Account)
        inventory.Update(data.Inventory)
        company.Update(data.Company)
        ' After the first Update the row counts as unchanged, so this change makes the second
        ' Update write to the existing row instead of inserting another.
        data.Inventory.Rows(0)("Amount") = "5"
        inventory.Update(data.Inventory)

        Dim again As New LorriVik.LorriVikDataSet()
        accounts.Fill(again.Account)
        inventory.Fill(again.Inventory)
        company.Fill(again.Company)
        Assert.Equal("ann|pw", again.Account.Rows(0)("User_name") & "|" & again.Account.Rows(0)("Password"))
        Assert.Equal("Bolt|5", again.Inventory.Rows(0)("Items") & "|" & again.Inventory.Rows(0)("Amount"))
        Assert.Equal("Acme Store", again.Company.Rows.Cast(Of DataRow)().Single()("Company"))
        ' Deleting through the newly filled set checks that the adapter's delete finds the stored
        ' row.
        again.Inventory.Rows(0).Delete()
        inventory.Update(again.Inventory)
        Assert.Empty(Ui.Query("SELECT * FROM Inventory"))
    End Sub
End Class
