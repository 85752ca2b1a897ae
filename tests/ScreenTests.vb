''' <summary>
''' Jobs 4 to 10, 13, 14, 16 and 20: each screen opened as the menu opens it (New, then Show) on a
''' fresh database, and driven through its buttons.
''' </summary>
Public Class ScreenTests

    <Fact>
    Public Sub StartupShowsTheLogoAndOkClosesIt()
        Dim screen As Startup = Ui.Open(Of Startup)()
        Assert.NotNull(screen.Logo.Image)
        Ui.Activate(screen)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.OK.PerformClick()))
        Assert.True(screen.IsDisposed)
    End Sub

    <Fact>
    Public Sub MainSwitchboardOpensItsScreensAndClosesItself()
        Dim board As MainSwitchboard = Ui.Open(Of MainSwitchboard)()
        Assert.NotNull(board.Logo.Image)
        ' Each switchboard button must open its screen without showing a message box.
        For Each button As Button In {board.SalesReportsDialog, board.Categories, board.Products, board.Suppliers, board.Orders}
            Assert.Empty(Ui.CloseMessageBoxes(Sub() button.PerformClick()))
        Next
        ' OpenForms lists forms in the order they were opened, so the switchboard comes first,
        ' then the screens in the order of the button loop.
        Dim opened As String() = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name).ToArray()
        Assert.Equal({"MainSwitchboard", "SalesReportsDialog", "Categories", "Products", "Suppliers", "Orders"}, opened)
        ' Skip(1) keeps the switchboard open, and ToList takes a copy because closing a form
        ' changes OpenForms during the loop.
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().Skip(1).ToList()
            screen.Close()
        Next
        Ui.Activate(board)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() board.DisplayDatabaseWindow.PerformClick()))
        Assert.True(board.IsDisposed)

        ' The first board is disposed, so a new one is opened on a fresh database to test the exit
        ' button.
        board = Ui.Open(Of MainSwitchboard)()
        board.ExitMicrosoftAccess.PerformClick()
        Assert.True(board.IsDisposed)
    End Sub

    <Fact>
    Public Sub CategoriesMovesThroughItsRecordsWithTheirProductsAndPicture()
        Dim screen As Categories = Ui.Open(Of Categories)()
        ' The label puts two spaces before the count; the fresh database has four categories, and
        ' the first has two products and a picture.
        Assert.Equal("1 of  4", screen.lblNavLocation.Text)
        Assert.Equal(2, Ui.Rows(screen.ProductList).Count)
        Assert.NotNull(screen.Picture_.Image)
        screen.btnNavNext.PerformClick()
        Assert.Equal("2 of  4", screen.lblNavLocation.Text)
        Assert.Equal("Condiments", screen.CategoryName_.Text)
        ' Last, then Prev, then First walk the records 4, 3 and 1 and show the matching name.
        screen.btnNavLast.PerformClick()
        Assert.Equal("4 of  4", screen.lblNavLocation.Text)
        screen.btnNavPrev.PerformClick()
        Assert.Equal("3 of  4", screen.lblNavLocation.Text)
        screen.btnNavFirst.PerformClick()
        Assert.Equal("Beverages", screen.CategoryName_.Text)
        screen.btnClose.PerformClick()
        Assert.True(screen.IsDisposed)
    End Sub

    <Fact>
    Public Sub CategoriesStoresAnAddedRowAndDropsADeletedOne()
        Dim screen As Categories = Ui.Open(Of Categories)()
        ' A new category has no picture yet: the picture box is empty, with no message.
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnAdd.PerformClick()))
        ' Add moves to a new fifth record, so the count grows from 4 to 5.
        Assert.Equal("5 of  5", screen.lblNavLocation.Text)
        Assert.Null(screen.Picture_.Image)
        ' Ui.Type writes the text through the box's bindings, so the row holds the name before
        ' Update stores it.
        Ui.Type(screen.CategoryName_, "Seafood")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        Assert.Equal("5 of  5", screen.lblNavLocation.Text)
        ' Reopening on the same database shows that the added row and its empty picture were
        ' stored.
        screen = Ui.Reopen(screen)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnNavLast.PerformClick()))
        Assert.Equal("Seafood", screen.CategoryName_.Text)
        Assert.Null(screen.Picture_.Image)
        screen.btnDelete.PerformClick()
        ' Delete drops the row at once, so the count falls back to 4 before Update is clicked.
        Assert.Equal("4 of  4", screen.lblNavLocation.Text)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        ' After the reopen there are still four records, so the Update after the delete stored the
        ' removal.
        Assert.Equal("1 of  4", screen.lblNavLocation.Text)
    End Sub

    <Fact>
    Public Sub CustomersSetsTheCountryListToTheRowAndRefreshDropsAnEdit()
        Dim screen As Customers = Ui.Open(Of Customers)()
        ' The country box follows the current row: the first customer shows Switzerland and the
        ' second shows USA.
        Assert.Equal("Switzerland", screen.Country.Text)
        screen.btnNavNext.PerformClick()
        Assert.Equal("USA", screen.Country.Text)
        screen.CompanyName_.Text = "Not kept"
        ' Refresh throws away the unsaved company name and reloads Bay Market from the database.
        screen.btnRefresh.PerformClick()
        Assert.Equal("Bay Market", screen.CompanyName_.Text)
        screen.btnAdd.PerformClick()
        Ui.Type(screen.CustomerID_txt, "GARDN")
        Ui.Type(screen.CompanyName_, "Garden Larder")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        screen = Ui.Reopen(screen)
        screen.btnNavLast.PerformClick()
        ' Six customers plus the added one give 7 of 7, and the last record is the new one.
        Assert.Equal("7 of  7", screen.lblNavLocation.Text)
        Assert.Equal("Garden Larder", screen.CompanyName_.Text)
    End Sub

    <Fact>
    Public Sub CustomerOrdersShowsTheCustomersOrdersAndTheChosenOrdersLines()
        Dim screen As CustomerOrders = Ui.Open(Of CustomerOrders)()
        screen.btnNavNext.PerformClick()
        Assert.Equal("Bay Market", screen.CompanyName_.Text)
        Assert.Equal(2, Ui.Rows(screen.CustomerOrdersSubform1).Count)
        Assert.Equal(2, Ui.Rows(screen.CustomerOrdersSubform2).Count)
        ' The grid has no PerformClick, so the test selects the cell at row 1, column 0 and raises
        ' the protected OnClick, as a user's click would; the lines grid then shows that order's
        ' three lines.
        screen.CustomerOrdersSubform1.CurrentCell = New DataGridCell(1, 0)
        Ui.Raise(screen.CustomerOrdersSubform1, "OnClick", EventArgs.Empty)
        Assert.Equal(3, Ui.Rows(screen.CustomerOrdersSubform2).Count)
    End Sub

    <Fact>
    Public Sub CustomerOrdersShowsEmptyGridsForACustomerWithoutOrders()
        Dim screen As CustomerOrders = Ui.Open(Of CustomerOrders)()
        ' The last customer has no orders, and both grids come up empty without any message box.
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnNavLast.PerformClick()))
        Assert.Equal("Fjord Foods", screen.CompanyName_.Text)
        Assert.Empty(Ui.Rows(screen.CustomerOrdersSubform1))
        Assert.Empty(Ui.Rows(screen.CustomerOrdersSubform2))
    End Sub

    <Fact>
    Public Sub SubformsShowTheirGrids()
        ' Opened alone, the subforms show every row: five orders and eleven order lines, and the
        ' first line's ExtendedPrice is 125.
        Assert.Equal(5, Ui.Rows(Ui.Open(Of CustomerOrdersSubform1)().xdetail_).Count)
        Dim details As DataGrid = Ui.Open(Of CustomerOrdersSubform2)().xdetail_
        Assert.Equal(11, Ui.Rows(details).Count)
        Assert.Equal(125.0, CDbl(Ui.Rows(details)(0)("ExtendedPrice")))
        Assert.Equal(11, Ui.Rows(Ui.Open(Of OrdersSubform)().xdetail_).Count)
    End Sub

    <Fact>
    Public Sub EmployeesShowsPhotoListsAndDatesAndStoresAnEdit()
        Dim screen As Employees = Ui.Open(Of Employees)()
        Assert.NotNull(screen.Photo.Image)
        ' Dates are shown as day, short month name and four-digit year.
        Assert.Equal("14-Aug-1992", screen.HireDate_txt.Text)
        Assert.Equal(4, screen.TitleOfCourtesy.Items.Count)
        screen.btnNavNext.PerformClick()
        Assert.Equal("Tom Baker", screen.EmployeeName_.Text)
        Assert.Equal("Rowe, Nina", screen.ReportsTo.Text)
        Assert.Equal("Mr.", screen.TitleOfCourtesy.Text)
        Ui.Type(screen.Extension_txt, "4000")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        ' After Update the birth date is still shown in the same format.
        Assert.Equal("29-May-1968", screen.BirthDate_txt.Text)
        ' The edited extension belongs to the second employee, so the test moves there again after
        ' reopening.
        screen = Ui.Reopen(screen)
        screen.btnNavNext.PerformClick()
        Assert.Equal("4000", screen.Extension_txt.Text)
    End Sub

    <Fact>
    Public Sub EmployeesPageBreakMovesToEachSection()
        Dim screen As Employeespagebreak = Ui.Open(Of Employeespagebreak)()
        Assert.Equal("19-Feb-1960", screen.BirthDate_txt.Text)
        screen.btnNavLast.PerformClick()
        Assert.Equal("Paul Quinn", screen.EmployeeName_.Text)
        Assert.Equal("Rowe, Nina", screen.ReportsTo.Text)
        ' The screen is made active first, so that the section buttons can move the focus and
        ' ActiveControl shows where it went.
        Ui.Activate(screen)
        screen.PersonalInfo.PerformClick()
        Assert.Same(screen.Address_txt, screen.ActiveControl)
        screen.CompanyInfo.PerformClick()
        Assert.Same(screen.EmployeeID_txt, screen.ActiveControl)
    End Sub

    <Fact>
    Public Sub AScreenThatIsNotConvertedIsReportedNotOpened()
        ' No screen is opened here, so the database is made fresh directly.
        Ui.FreshDatabase()
        ' Asking for a screen that has no converted form shows exactly one message box and opens
        ' no form.
        Assert.Single(Ui.CloseMessageBoxes(Sub() northwind_m.DoCmdOpenForm("Sales Analysis", 0, "", "", 0, 0, "")))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub SalesByYearOkHidesAndCancelCloses()
        Dim screen As SalesbyYearDialog = Ui.Open(Of SalesbyYearDialog)()
        ' OK only hides the dialog and leaves it undisposed, so it can be shown again before
        ' Cancel disposes it.
        screen.OK.PerformClick()
        Assert.False(screen.Visible)
        screen.Show()
        Ui.Activate(screen)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.Cancel.PerformClick()))
        Assert.True(screen.IsDisposed)
    End Sub

End Class
