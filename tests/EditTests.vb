''' <summary>
''' Edits on the record screens, made after a move as a user makes them: the boxes that a screen
''' formats read back into their columns, Refresh, the value chosen in a list, and the record shown
''' after an unsaved Delete.
''' </summary>
Public Class EditTests

    <Fact>
    Public Sub ProductsAndOrdersCloseThroughTheirCloseButton()
        Dim products As Products = Ui.Open(Of Products)()
        products.btnClose.PerformClick()
        Assert.True(products.IsDisposed)
        Dim orders As Orders = Ui.Open(Of Orders)()
        orders.btnClose.PerformClick()
        Assert.True(orders.IsDisposed)
    End Sub

    <Fact>
    Public Sub FormattedMoneyDatesAndEmptyBoxesAreReadBackIntoTheirColumns()
        ' The second order is edited with text the boxes themselves show: a money string with "$"
        ' and a thousands comma, a dd-MMM-yyyy date, and an empty box.
        Dim screen As Orders = Ui.Open(Of Orders)()
        screen.btnNavNext.PerformClick()
        Ui.Type(screen.Freight_txt, "$1,234.50")
        Ui.Type(screen.RequiredDate_txt, "05-Sep-1996")
        Ui.Type(screen.ShippedDate_txt, "")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        Assert.Equal("$1,234.50", screen.Freight_txt.Text)
        screen = Ui.Reopen(screen)
        screen.btnNavNext.PerformClick()
        ' Rows(1) is the order reached by one Next. The money text must come back as the decimal
        ' 1234.5, the date as 5 September 1996, and the empty box as DBNull.
        Dim row As DataRow = screen.objOrdersDataSet.Tables("Orders Qry").Rows(1)
        Assert.Equal(1234.5D, row("Freight"))
        Assert.Equal(New Date(1996, 9, 5), row("RequiredDate"))
        Assert.True(IsDBNull(row("ShippedDate")))
        Assert.Equal("", screen.ShippedDate_txt.Text)
    End Sub

    <Fact>
    Public Sub RefreshPutsTheCurrentRecordBackAsItWasLoaded()
        ' Two Nexts reach the third customer, Rows(2). After Refresh, both the box and the row
        ' hold the loaded name. GetChanges returning Nothing shows the typed edit left no pending
        ' change.
        Dim screen As Customers = Ui.Open(Of Customers)()
        screen.btnNavNext.PerformClick()
        screen.btnNavNext.PerformClick()
        Ui.Type(screen.ContactName_, "Zed Zimmer")
        screen.btnRefresh.PerformClick()
        Assert.Equal("Ruth Cole", screen.ContactName_.Text)
        Assert.Equal("Ruth Cole", screen.objCustomersDataSet.Tables("Customers").Rows(2)("ContactName"))
        Assert.Null(screen.objCustomersDataSet.GetChanges())
    End Sub

    <Fact>
    Public Sub RefreshDropsARecordJustAdded()
        ' The record added but not saved must vanish on Refresh. The screen stays open and shows
        ' the last of the 4 stored categories, "4 of  4".
        Dim screen As Categories = Ui.Open(Of Categories)()
        screen.btnAdd.PerformClick()
        Ui.Type(screen.CategoryName_, "Snacks")
        screen.btnRefresh.PerformClick()
        Assert.False(screen.IsDisposed)
        Assert.Equal("4 of  4", screen.lblNavLocation.Text)
        Assert.Equal(4, screen.objCategoriesDataSet.Tables("Categories").Rows.Count)
        Assert.Null(screen.objCategoriesDataSet.GetChanges())
    End Sub

    <Fact>
    Public Sub TheCountryChosenInTheListIsSaved()
        ' Last then Prev reaches the next-to-last customer. The country is set as the list's text,
        ' and after reopening it must be read back from the database.
        Dim screen As Customers = Ui.Open(Of Customers)()
        screen.btnNavLast.PerformClick()
        screen.btnNavPrev.PerformClick()
        screen.Country.Text = "Norway"
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavLast.PerformClick()
        screen.btnNavPrev.PerformClick()
        Assert.Equal("Etoile Epicerie", screen.CompanyName_.Text)
        Assert.Equal("Norway", screen.Country.Text)
    End Sub

    <Fact>
    Public Sub AfterAnUnsavedDeleteTheListsShowTheShownRecordsValues()
        ' Delete is not followed by an update here. The asserts check that the Country list
        ' follows each record the screen then shows, not the deleted one.
        Dim screen As Customers = Ui.Open(Of Customers)()
        screen.btnNavNext.PerformClick()
        screen.btnDelete.PerformClick()
        Assert.Equal("Corner Grocer", screen.CompanyName_.Text)
        Assert.Equal("UK", screen.Country.Text)
        screen.btnNavNext.PerformClick()
        screen.btnNavNext.PerformClick()
        Assert.Equal("Etoile Epicerie", screen.CompanyName_.Text)
        Assert.Equal("France", screen.Country.Text)
    End Sub

End Class
