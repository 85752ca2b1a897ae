''' <summary>
''' Jobs 11, 15, 17, 18 and 19: Orders, Products, Product List, Suppliers and Customer Phone List,
''' each opened as the menu opens it on a fresh database.
''' </summary>
Public Class RecordScreenTests

    <Fact>
    Public Sub OrdersShowsTheOrderWithItsListsLinesAndTotals()
        ' The first order's totals add up: Subtotal $160.10 plus Freight $32.38 gives Total
        ' $192.48. Federal being checked reflects the shipper stored with the order.
        Dim screen As Orders = Ui.Open(Of Orders)()
        Assert.Equal("BAYMA|Bay Market", screen.CustomerID.Text)
        Assert.Equal("Baker, Tom", screen.EmployeeID.Text)
        Assert.True(screen.Federal.Checked)
        Assert.Equal(2, Ui.Rows(screen.OrdersSubform).Count)
        Assert.Equal("$160.10", screen.Subtotal_txt.Text)
        Assert.Equal("$32.38", screen.Freight_txt.Text)
        Assert.Equal("$192.48", screen.Total_.Text)
        Assert.Equal("04-Jul-1996", screen.OrderDate_txt.Text)
        screen.btnNavNext.PerformClick()
        Assert.Equal("2 of  5", screen.lblNavLocation.Text)
        Assert.True(screen.Speedy.Checked)
    End Sub

    <Fact>
    Public Sub OrdersAndProductsShowMoneyInACommaCulture()
        ' In de-DE the decimal separator is a comma, so the same amounts read "$160,10" and so on.
        ' The prior culture is restored in Finally so later tests keep it.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Dim screen As Orders = Ui.Open(Of Orders)()
            Assert.Equal("$160,10", screen.Subtotal_txt.Text)
            Assert.Equal("$32,38", screen.Freight_txt.Text)
            Assert.Equal("$192,48", screen.Total_.Text)
            Assert.Equal("$12,50", Ui.Open(Of Products)().UnitPrice_txt.Text)
            Assert.Equal("$12,50", Ui.Open(Of ProductList)().UnitPrice_txt.Text)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub OrdersStoresTheShipperChosenInShipViaWithTheListsChosenBefore()
        ' On the second order, index 3 of the Bill To list is DUNES and index 2 of the employee
        ' list is Quinn, Paul. Both are chosen before the shipper.
        Dim screen As Orders = Ui.Open(Of Orders)()
        screen.btnNavNext.PerformClick()
        screen.CustomerID.SelectedIndex = 3
        Assert.Empty(LeaveBillTo(screen))
        screen.EmployeeID.SelectedIndex = 2
        ' OnClick is raised directly on the Federal button. Checking it must clear Speedy, so only
        ' one shipper is checked at a time.
        Ui.Raise(screen.Federal, "OnClick", EventArgs.Empty)
        Assert.False(screen.Speedy.Checked)
        Assert.True(screen.Federal.Checked)
        Assert.Equal("DUNES|Dunes Pantry", screen.CustomerID.Text)
        Assert.Equal("Quinn, Paul", screen.EmployeeID.Text)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavNext.PerformClick()
        Assert.True(screen.Federal.Checked)
        Assert.False(screen.Speedy.Checked)
        ' After reopening, the stored row holds DUNES and EmployeeID 4, the ID behind the list's
        ' index 2. ShipCity is Portland.
        Dim row As DataRow = screen.objOrdersDataSet.Tables("Orders Qry").Rows(1)
        Assert.Equal("DUNES", row("CustomerID"))
        Assert.Equal(4, row("EmployeeID"))
        Assert.Equal("Portland", row("ShipCity"))
    End Sub

    <Fact>
    Public Sub OrdersStoresAnAddAnEditAndADeleteThroughOrdersQry()
        ' Three saves in a row: an edit of the first order, a delete of the last, and an add. With
        ' 5 orders, less 1, plus 1, the reopened screen still shows "1 of  5".
        Dim screen As Orders = Ui.Open(Of Orders)()
        Ui.Type(screen.ShipName_, "Bay Market Annex")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen.btnNavLast.PerformClick()
        screen.btnDelete.PerformClick()
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen.btnAdd.PerformClick()
        screen.CustomerID.SelectedIndex = 5
        Ui.Type(screen.ShipName_, "Fjord Foods")
        ' The date is typed as 1996-08-02 and must come back in the screen's own form,
        ' "02-Aug-1996".
        Ui.Type(screen.OrderDate_txt, "1996-08-02")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        Assert.Equal("1 of  5", screen.lblNavLocation.Text)
        Assert.Equal("Bay Market Annex", screen.ShipName_.Text)
        screen.btnNavLast.PerformClick()
        Assert.Equal("Fjord Foods", screen.ShipName_.Text)
        Assert.Equal("02-Aug-1996", screen.OrderDate_txt.Text)
    End Sub

    ''' <summary>
    ''' Raises OnLostFocus on Bill To, as leaving the box would, and returns the texts of the
    ''' message boxes that this raised.
    ''' </summary>
    Private Shared Function LeaveBillTo(ByVal screen As Orders) As List(Of String)
        Return Ui.CloseMessageBoxes(Sub() Ui.Raise(screen.CustomerID, "OnLostFocus", EventArgs.Empty))
    End Function

    <Fact>
    Public Sub OrdersStoresANewOrderWithItsListsAndTheCopiedShipTo()
        ' A new order takes index 1 of Bill To, Bay Market. Leaving the box copies that customer's
        ' name, address, city and country into the ship-to boxes.
        Dim screen As Orders = Ui.Open(Of Orders)()
        screen.btnAdd.PerformClick()
        screen.CustomerID.SelectedIndex = 1
        Assert.Equal("BAYMA|Bay Market", screen.CustomerID.Text)
        Assert.Empty(LeaveBillTo(screen))
        Assert.Equal("Bay Market", screen.ShipName_.Text)
        Assert.Equal("77 Shore Road", screen.ShipAddress_txt.Text)
        Assert.Equal("Seattle", screen.ShipCity_txt.Text)
        Assert.Equal("USA", screen.ShipCountry_txt.Text)
        ' Index 0 of the employee list is Baker, Tom, whose EmployeeID is 2. So the stored row is
        ' checked for 2, not for the index.
        screen.EmployeeID.SelectedIndex = 0
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavLast.PerformClick()
        ' Five orders were loaded, so the new one is Rows(5), the sixth.
        Dim row As DataRow = screen.objOrdersDataSet.Tables("Orders Qry").Rows(5)
        Assert.Equal("BAYMA", row("CustomerID"))
        Assert.Equal(2, row("EmployeeID"))
        Assert.Equal("Seattle", row("ShipCity"))
        Assert.Equal("BAYMA|Bay Market", screen.CustomerID.Text)
        Assert.Equal("Baker, Tom", screen.EmployeeID.Text)
    End Sub

    <Fact>
    Public Sub LeavingBillToCopiesOnlyAChangedCustomerAndTakesTypedText()
        ' The customer is not changed, so leaving Bill To keeps the typed ship name. Text that is
        ' not in the list ("Nobody") must also pass without a message.
        Dim screen As Orders = Ui.Open(Of Orders)()
        screen.btnNavNext.PerformClick()
        Ui.Type(screen.ShipName_, "Etoile Depot")
        Assert.Empty(LeaveBillTo(screen))
        Assert.Equal("Etoile Depot", screen.ShipName_.Text)
        screen.CustomerID.SelectedIndex = 3
        screen.CustomerID.Text = "Nobody"
        Assert.Empty(LeaveBillTo(screen))
    End Sub

    <Fact>
    Public Sub OrdersRefusesAnEmptyBillToWhenItIsLeftAndAtEveryUpdate()
        ' Clearing Bill To gives the same message when the box is left and again at each update.
        ' The reopened data still holds ETOIL, so nothing was saved.
        Dim screen As Orders = Ui.Open(Of Orders)()
        screen.btnNavNext.PerformClick()
        screen.CustomerID.Text = ""
        Assert.Equal({"Bill To Customer Required"}, LeaveBillTo(screen))
        Assert.Equal({"Bill To Customer Required"}, Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        Assert.Equal({"Bill To Customer Required"}, Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavNext.PerformClick()
        Assert.Equal("ETOIL", screen.objOrdersDataSet.Tables("Orders Qry").Rows(1)("CustomerID"))
    End Sub

    <Fact>
    Public Sub ProductsShowsItsListsPriceAndDiscontinuedBox()
        ' Three Nexts reach the fourth product, Chili Relish. A new product is then added with
        ' list choices and saved. Moving away and back shows the stored values, and Discontinued
        ' starts unchecked.
        Dim screen As Products = Ui.Open(Of Products)()
        Assert.Equal("$12.50", screen.UnitPrice_txt.Text)
        screen.btnNavNext.PerformClick()
        screen.btnNavNext.PerformClick()
        screen.btnNavNext.PerformClick()
        Assert.Equal("Chili Relish", screen.ProductName_.Text)
        Assert.Equal("Condiments", screen.CategoryID.Text)
        Assert.Equal("Harbour Foods", screen.SupplierID.Text)
        Assert.True(screen.Discontinued.Checked)
        screen.btnAdd.PerformClick()
        Ui.Type(screen.ProductName_, "Oat Crackers")
        screen.SupplierID.SelectedIndex = 1
        screen.CategoryID.SelectedIndex = 0
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen.btnNavPrev.PerformClick()
        screen.btnNavNext.PerformClick()
        Assert.Equal("Erable Fin", screen.SupplierID.Text)
        Assert.Equal("Beverages", screen.CategoryID.Text)
        Assert.False(screen.Discontinued.Checked)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen.btnClose.PerformClick()
        Assert.True(screen.IsDisposed)
        screen = Ui.Reopen(screen)
        screen.btnNavLast.PerformClick()
        Assert.Equal("9 of  9", screen.lblNavLocation.Text)
        Assert.Equal("Oat Crackers", screen.ProductName_.Text)
        ' Nine products now exist, so the new one is Rows(8). List index 1 maps to SupplierID 4
        ' and index 0 to CategoryID 1, and UnitsInStock, never typed, is stored as DBNull.
        Dim row As DataRow = screen.objProductsDataSet.Tables("Products").Rows(8)
        Assert.Equal(4, row("SupplierID"))
        Assert.Equal(1, row("CategoryID"))
        Assert.True(IsDBNull(row("UnitsInStock")))
    End Sub

    <Fact>
    Public Sub ProductListWalksTheProductsThroughTheScrollBar()
        ' Maximum 7 spans 8 products (0 to 7). Value 3 selects the fourth product. OnScroll is
        ' raised by hand because setting Value does not raise Scroll.
        Dim screen As ProductList = Ui.Open(Of ProductList)()
        Assert.Equal(7, screen.VScrollBar1.Maximum)
        screen.VScrollBar1.Value = 3
        Ui.Raise(screen.VScrollBar1, "OnScroll", New ScrollEventArgs(ScrollEventType.SmallIncrement, 3))
        Assert.Equal("Chili Relish", screen.ProductName_.Text)
        Assert.Equal("$14.00", screen.UnitPrice_txt.Text)
        Assert.True(screen.Discontinued.Checked)
    End Sub

    <Fact>
    Public Sub ProductListShowsALoadFailure()
        ' Deleting the script means the fresh database file cannot be created. Opening the list
        ' must then show exactly one message box.
        Dim root As String = Ui.FreshDatabase()
        IO.File.Delete(IO.Path.Combine(root, "Data", "northwind.sql"))
        Assert.Single(Ui.CloseMessageBoxes(Sub() Call New ProductList().Show()))
    End Sub

    <Fact>
    Public Sub SuppliersReviewProductsListsOnlyThatSuppliersProducts()
        ' The second supplier's ReviewProducts opens a list of 3 products (Maximum 2). Clearing
        ' _strwhere and reloading gives all 8 again (Maximum 7).
        Dim screen As Suppliers = Ui.Open(Of Suppliers)()
        screen.btnNavNext.PerformClick()
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.ReviewProducts.PerformClick()))
        Dim list As ProductList = Application.OpenForms.OfType(Of ProductList)().Single()
        Assert.Equal(2, list.VScrollBar1.Maximum)
        Assert.Equal("Lemon Cordial", list.ProductName_.Text)
        northwind_m._strwhere = ""
        list.setrecordsource()
        Assert.Equal(7, list.VScrollBar1.Maximum)

        ' A list opened from the menu must also show all 8 products.
        Using menu As New FormMenu()
            menu.MfrmProductList.PerformClick()
        End Using
        list = Application.OpenForms.OfType(Of ProductList)().Last()
        Assert.Equal(7, list.VScrollBar1.Maximum)
    End Sub

    <Fact>
    Public Sub SuppliersAddProductsOpensProductsAndClosesSuppliers()
        ' AddProducts must dispose Suppliers and leave exactly one Products screen open.
        Dim screen As Suppliers = Ui.Open(Of Suppliers)()
        Ui.Activate(screen)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.AddProducts.PerformClick()))
        Assert.True(screen.IsDisposed)
        Assert.Single(Application.OpenForms.OfType(Of Products)())
    End Sub

    <Fact>
    Public Sub SuppliersChecksTheCanadianPostalCodeBeforeASave()
        ' The next-to-last supplier is in Canada. The code without a space is refused with "Postal
        ' Code Error", while "H2X 1X9" is saved and read back after reopening.
        Dim screen As Suppliers = Ui.Open(Of Suppliers)()
        screen.btnNavLast.PerformClick()
        screen.btnNavPrev.PerformClick()
        Assert.Equal("Canada", screen.Country_txt.Text)
        Ui.Type(screen.PostalCode_txt, "H2X1X8")
        Assert.Equal({"Postal Code Error"}, Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        Ui.Type(screen.PostalCode_txt, "H2X 1X9")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavLast.PerformClick()
        screen.btnNavPrev.PerformClick()
        Assert.Equal("H2X 1X9", screen.PostalCode_txt.Text)
    End Sub

    <Fact>
    Public Sub SuppliersSavesACountryWithoutAPostalCodeRule()
        ' A country changed to Germany must be saved with no postal code message.
        Dim screen As Suppliers = Ui.Open(Of Suppliers)()
        screen.btnNavNext.PerformClick()
        Ui.Type(screen.Country_txt, "Germany")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavNext.PerformClick()
        Assert.Equal("Germany", screen.Country_txt.Text)
    End Sub

    <Fact>
    Public Sub SuppliersChecksTheLengthOfOtherCountriesCodes()
        ' Codes of a length that does not fit their supplier's country are refused. "6900" on the
        ' first supplier and "05123" on the last each raise "Postal Code Error".
        Dim screen As Suppliers = Ui.Open(Of Suppliers)()
        Ui.Type(screen.PostalCode_txt, "6900")
        Assert.Equal({"Postal Code Error"}, Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen.btnNavLast.PerformClick()
        Ui.Type(screen.PostalCode_txt, "05123")
        Assert.Equal({"Postal Code Error"}, Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
    End Sub

    <Fact>
    Public Sub CustomerPhoneListShowsTheCompaniesOfTheChosenInitial()
        ' All 6 customers show at first. Initial B leaves only Bay Market, Q leaves none, and All
        ' brings back the 6.
        Dim screen As CustomerPhoneList = Ui.Open(Of CustomerPhoneList)()
        Assert.Equal(6, Ui.Rows(screen.xdetail_).Count)
        screen.B.PerformClick()
        Assert.Equal("Bay Market", Ui.Rows(screen.xdetail_).Cast(Of DataRow)().Single()("CompanyName"))
        screen.Q.PerformClick()
        Assert.Empty(Ui.Rows(screen.xdetail_))
        screen.All.PerformClick()
        Assert.Equal(6, Ui.Rows(screen.xdetail_).Count)
    End Sub

End Class
