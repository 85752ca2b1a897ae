''' <summary>
''' The database: the module's helpers and a form's adapter, each on a fresh database made from
''' src/Data/northwind.sql, as the forms call them.
''' </summary>
Public Class DatabaseTests

    ''' <summary>
    ''' Hosts the combo on a shown form, as a screen would. The test fails unless LoadComboBox
    ''' reports 0 through ierror.
    ''' </summary>
    Private Shared Function LoadCombo(ByVal sql As String) As ComboBox
        Dim form As New Form()
        Dim combo As New ComboBox()
        form.Controls.Add(combo)
        form.Show()
        Dim ierror As Integer
        northwind_m.LoadComboBox("T", sql, combo, ierror)
        Assert.Equal(0, ierror)
        Return combo
    End Function

    <Fact>
    Public Sub LoadComboBoxKeysNumbersAndJoinsTextWithJetAmpersand()
        Ui.FreshDatabase()
        ' An integer first column gives clCombointIDName items. The & joins pass through
        ' JetToSqlite as ||, so the first item after sorting by last name is ID 2 with "Baker,
        ' Tom".
        Dim combo As ComboBox = LoadCombo("SELECT Employees.EmployeeID, [LastName] & ', ' & [FirstName] AS ReportsTo FROM Employees ORDER BY [Employees].[LastName], [Employees].[FirstName]; ")
        Assert.Equal(4, combo.Items.Count)
        Dim first As clCombointIDName = combo.Items(0)
        Assert.Equal(2, first.ID)
        Assert.Equal("Baker, Tom", first.Name)
    End Sub

    <Fact>
    Public Sub LoadComboBoxKeysTextAndShowsEveryColumn()
        Ui.FreshDatabase()
        ' A text first column gives clCombostrIDName items. Their Name joins every selected column
        ' with "|", e.g. "ALPIN" and "Alpine Deli" give "ALPIN|Alpine Deli".
        Dim combo As ComboBox = LoadCombo("SELECT DISTINCT [Customers].[CustomerID], [Customers].[CompanyName] FROM Customers ORDER BY [Customers].[CompanyName]; ")
        Assert.Equal(6, combo.Items.Count)
        Dim first As clCombostrIDName = combo.Items(0)
        Assert.Equal("ALPIN", first.ID)
        Assert.Equal("ALPIN|Alpine Deli", first.Name)
    End Sub

    <Fact>
    Public Sub GetValueSumsExtendedPricesAndAnswersZeroOnError()
        Ui.FreshDatabase()
        ' The sum is compared to 2 decimals. The second query names a table that does not exist
        ' and must yield 0.0, not an exception.
        Assert.Equal(160.1, northwind_m.GetValue("SELECT Sum([ExtendedPrice]) FROM [Order Details Extended] WHERE [OrderID] =1"), 2)
        Assert.Equal(0.0, northwind_m.GetValue("SELECT Sum([ExtendedPrice]) FROM [No Such Table]"))
    End Sub

    <Fact>
    Public Sub LoadDataGridShowsTheRowsOfItsQuery()
        Ui.FreshDatabase()
        Dim grid As New DataGrid()
        ' The name passed in becomes both the grid's DataMember and the name of the table in its
        ' data set.
        northwind_m.LoadDataGrid(grid, "OrdersSubform", "Select [UnitPrice],[Quantity],[Discount],[ExtendedPrice],[ProductID] From [Order Details Extended] Where [OrderID]=3")
        Dim data As DataSet = grid.DataSource
        Assert.Equal("OrdersSubform", grid.DataMember)
        Assert.Equal(3, data.Tables("OrdersSubform").Rows.Count)
    End Sub

    <Fact>
    Public Sub AnEditSavedWithUpdateIsThereWhenTheScreenOpensAgain()
        Ui.FreshDatabase()
        Using screen As New Customers()
            screen.Show()
            Ui.Type(screen.CompanyName_, "Alpine Deli and Bakery")
            Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        End Using
        ' A second, new screen reads the database again. Seeing the edit there proves the update
        ' was stored, and "1 of  6" shows the customer count is unchanged.
        Using screen As New Customers()
            screen.Show()
            Assert.Equal("Alpine Deli and Bakery", screen.CompanyName_.Text)
            Assert.Equal("1 of  6", screen.lblNavLocation.Text)
        End Using
    End Sub

End Class
