Option Strict Off
Option Explicit On

Partial Public Class Orders
    Inherits System.Windows.Forms.Form


    ' have they changed the customer ID?
    Dim CustomerIDChanged As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first. It creates the connection, the adapter, the dataset and
    ''' the text box bindings that every handler below relies on.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The dates and Freight that SetTextBoxes formats are read back into their columns.
        For Each box As Control In New Control() {OrderDate_txt, RequiredDate_txt, ShippedDate_txt, Freight_txt}
            AddHandler box.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted
        Next
    End Sub

#Region "  event handlers"
    '
    '   Date: 11/6/97
    '
    '   Handles the AfterUpdate event of the Customer ID text box.
    Friend Sub CustomerIDTextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CustomerID.SelectedValueChanged
        ' This only records that a change happened. The ship-to fields are copied later, when the
        ' combo loses focus, so scrolling through entries does not overwrite them at every step.
        CustomerIDChanged = True
    End Sub
    '
    '   Date: 11/7/97
    '
    '   Handles the LostFocus event of the Customer ID combo box. If they changed the
    '   value we do an AfterUpdate the way we'd do it in Access.
    Friend Sub CustomerIDLostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CustomerID.LostFocus
        ' An empty Bill To is refused, as Access's BeforeUpdate does, and nothing is copied.
        ' Otherwise this works like an Access AfterUpdate. The copy runs once when the combo is
        ' left, and only if the selected value changed since the flag was last cleared.
        If CustomerID.Text = "" Then
            CustomerID_BeforeUpdate(eventSender, eventArgs)
        ElseIf CustomerIDChanged Then
            CustomerID_AfterUpdate()
        End If
        ' The flag is cleared whether or not a copy ran, so leaving the combo again without a new
        ' selection does not repeat the copy.
        CustomerIDChanged = False
    End Sub
    '
    '   Date: 11/7/97
    '
    '   Handles the AfterUpdate event of the customer ID combo box.
    Friend Sub CustomerID_AfterUpdate()
        ' Column 1 of the chosen entry becomes the ship-to name. The combo is loaded in
        ' InitComboBoxes from a query whose columns are CustomerID and then CompanyName.
        ShipName_.Text = northwind_m.getComboCol(CustomerID, 1)
        ' The bill-to boxes first show the chosen customer's address, as Access looks up the
        ' customer's columns of [Orders Qry] when CustomerID changes.
        Dim connection As New OleDb.OleDbConnection(northwind_m.northwindconnstr)
        Dim command As New OleDb.OleDbCommand("SELECT Address, City, Region, PostalCode, Country FROM Customers WHERE CustomerID = ?", connection)
        command.Parameters.Add(New OleDb.OleDbParameter() With {.Value = northwind_m.getComboCol(CustomerID, 0)})
        connection.Open()
        Dim customer As OleDb.OleDbDataReader = command.ExecuteReader()
        If customer.Read() Then
            Address_txt.Text = customer.GetValue(0).ToString()
            City_txt.Text = customer.GetValue(1).ToString()
            Region_.Text = customer.GetValue(2).ToString()
            PostalCode_txt.Text = customer.GetValue(3).ToString()
            Country_txt.Text = customer.GetValue(4).ToString()
        End If
        customer.Close()
        connection.Close()
        ' The ship-to address is overwritten from the bill-to text boxes as they stand now,
        ' replacing anything typed into the ship-to fields.
        ShipAddress_txt.Text = Address_txt.Text
        ShipCity_txt.Text = City_txt.Text
        ShipRegion_txt.Text = Region_.Text
        ShipPostalCode_txt.Text = PostalCode_txt.Text
        ShipCountry_txt.Text = Country_txt.Text
        ' What is shown and copied goes into the row, as typed text does when its box is left.
        For Each box As Control In New Control() {Address_txt, City_txt, Region_, PostalCode_txt, Country_txt, _
                ShipName_, ShipAddress_txt, ShipCity_txt, ShipRegion_txt, ShipPostalCode_txt, ShipCountry_txt}
            box.DataBindings("Text").WriteValue()
        Next
    End Sub
    '
    '   Date: 11/7/97
    '
    '   Handles the BeforeUpdate event of the Customer ID combo box
    Friend Function CustomerID_BeforeUpdate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) As Boolean
        Dim Cancel As Boolean 'Return value
        Dim MsgText As String
        Dim Title As String
        ' An empty Bill To entry shows the message box with Title as its caption.
        If IsDBNull(CustomerID.Text) Or CustomerID.Text = "" Then
            MsgText = "You must pick a value from the Bill To list."
            Title = "Bill To Customer Required"
            System.Windows.Forms.MessageBox.Show(MsgText, Title)
            Cancel = True
        End If
        Return Cancel
    End Function
    '
    '   Date: 11/6/97
    '
    '   Handles the Click event for the command button.

    Public Sub PrintInvoice_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintInvoice.Click
        '   Preview the invoice report.
        On Error GoTo L1
        northwind_m.DoCmdOpenReport("Invoice", 2, "", "")
L0:
        Exit Sub
        '
L1:
        ' Error 2501 from the report call ends the handler with no message. Any other error shows
        ' its description and then also leaves through L0.
        If Err.Number = 2501 Then
            Resume L0
        End If
        System.Windows.Forms.MessageBox.Show(Err.Description)
        Resume L0
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' This puts the current row back as it was loaded or saved. Other rows' changes, and the
        ' database itself, are left alone, so nothing is reloaded.
        northwind_m.RejectCurrentRow(Me.BindingContext(Me.objOrdersDataSet, "Orders Qry"))
        Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").CancelCurrentEdit()


        ' The subtotal, total, formatted dates, combos and line items are not bound, so they must
        ' be rebuilt by hand after any change of row or data.
        Me.objOrdersDataSet_PositionChanged()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The count check keeps RemoveAt from being called with position -1 on an empty list.
        If (Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").Count > 0) Then

            ' The current row is removed from the dataset only. It reaches the database later,
            ' through DELETE ... WHERE OrderID = original value, when btnUpdate saves.
            Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").RemoveAt(Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").Position)

            Me.objOrdersDataSet_PositionChanged()
        End If
    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' An order with an empty Bill To is not saved, as Cancel on Access's BeforeUpdate keeps it
        ' out of the record.
        If CustomerID_BeforeUpdate(sender, e) Then Exit Sub
        Try
            ' Any database error is shown to the user, and the dataset keeps its pending changes
            ' so the save can be tried again.
            Me.UpdateDataSet()

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

        ' This runs even after a failed save, so the unbound fields match the rows held in memory.
        Me.objOrdersDataSet_PositionChanged()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            ' The edit in progress is committed first, so values typed on the current row are kept
            ' when the new row takes over.
            Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").EndCurrentEdit()

            ' AddNew appends a blank row and moves Position to it. The row exists only in memory
            ' until a save sends it through the insert command.
            Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").AddNew()
        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Me.objOrdersDataSet_PositionChanged()
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click

        Dim position As System.Windows.Forms.BindingManagerBase
        position = Me.BindingContext(Me.objOrdersDataSet, "Orders Qry")
        position.Position = 0
        Me.objOrdersDataSet_PositionChanged()
    End Sub

    Private Sub btnNavLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavLast.Click

        Dim position As System.Windows.Forms.BindingManagerBase
        position = Me.BindingContext(Me.objOrdersDataSet, "Orders Qry")
        ' The last index is Rows.Count - 1. With 5 rows that is 4, which the label shows as "5 of
        ' 5".
        position.Position = objOrdersDataSet.Tables("Orders Qry").Rows.Count - 1
        Me.objOrdersDataSet_PositionChanged()
    End Sub
    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click

        Dim position As System.Windows.Forms.BindingManagerBase
        position = Me.BindingContext(Me.objOrdersDataSet, "Orders Qry")
        ' There is no bounds check here because the binding manager keeps Position inside the
        ' list. Prev on row 0 therefore stays on row 0.
        position.Position = position.Position - 1
        Me.objOrdersDataSet_PositionChanged()
    End Sub
    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click

        Dim position As System.Windows.Forms.BindingManagerBase
        position = Me.BindingContext(Me.objOrdersDataSet, "Orders Qry")
        position.Position = position.Position + 1
        Me.objOrdersDataSet_PositionChanged()
    End Sub
    ''' <summary>
    ''' No event is wired to this method. Every handler that moves or changes rows calls it, and it
    ''' is the only place the unbound fields are refreshed. An exception inside is shown, and the
    ''' fields keep what they showed before.
    ''' </summary>
    Private Sub objOrdersDataSet_PositionChanged()
        Try
            '
            ' This keeps track of the current location and displays it,
            ' then loads the Line Items and Ship Via option buttons.
            '
            ' We've got to reset this flag because a data load event triggers the combo, which
            ' sets the update flag; SetComboBoxes below sets the combo too, so it is reset again
            ' there.
            CustomerIDChanged = False
            ' Position 0 of 12 rows shows "1 of  12". An empty table gives -1, shown as "0 of  0",
            ' and the refresh block below is skipped. The block reads the row at that position,
            ' which after an unsaved delete or add is not Rows(Position).
            Dim iCurrent As Integer = Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").Position
            ' Set the navigator text.
            lblNavLocation.Text = CStr(iCurrent + 1) & " of  " & Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").Count.ToString

            ' If we have rows...
            If iCurrent >= 0 Then
                Dim row As DataRow = northwind_m.CurrentRow(Me.BindingContext(Me.objOrdersDataSet, "Orders Qry"))
                ' Load the order info into everything on the form.
                northwind_m.LoadDataGrid(Me.OrdersSubform, "OrdersSubform", "Select [UnitPrice],[Quantity],[Discount],[ExtendedPrice],[ProductID] From [Order Details Extended] Where [OrderID]=" & row.Item("OrderID").ToString())
                ' Ship Via, then the text fields and totals, then the combos are all refreshed
                ' from the same row.
                SetGroupBoxes(row)
                SetTextBoxes(row)
                SetComboBoxes(row)
                CustomerIDChanged = False
            End If

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' This fills both lookup combos through northwind_m.LoadComboBox. The customer query lists
    ''' CustomerID and CompanyName, sorted by company name.
    ''' </summary>
    Private Sub InitComboBoxes()
        '********************************************************************
        '
        ' This code fills the combo boxes on the orders form. The logic lives
        ' in a shared module (northwind_m) so it can be reused in multiple places.
        '
        ' Pass the list's source type ("T" for a query), an SQL string, the combobox
        ' reference and a variable that LoadComboBox sets to 1 when the list cannot be loaded.
        '
        Dim ierror As Integer
        '
        ' We declare a sql string and load it with the combo's sql string.
        Dim strSQL As String

        ' The SQL string is embedded into the combo itself.
        strSQL = "SELECT DISTINCT [Customers].[CustomerID], " & _
        "[Customers].[CompanyName] FROM Customers ORDER BY [Customers].[CompanyName]; "

        ' Note: This combobox is bound to columns 0 and 1, since you can't really bind
        ' a combobox to multiple columns. It was put into text mode so only the second
        ' column would display. Consult northwind_m for more information.

        ' Load the combo with its SQL string.
        northwind_m.LoadComboBox("T", strSQL, CustomerID, ierror)

        ' The salesperson list puts EmployeeID first and shows "LastName, FirstName" as a single
        ' Salesperson column, sorted by that combined name.
        strSQL = "SELECT DISTINCT [Employees].[EmployeeID], " & _
        "[LastName] & ', ' & [FirstName] AS Salesperson FROM Employees ORDER BY [LastName] & ', ' & [FirstName]; "

        northwind_m.LoadComboBox("T", strSQL, EmployeeID, ierror)
    End Sub

    Private Sub SetComboBoxes(ByVal row As DataRow)
        ' This sets the combo values to the values in the current
        ' row of the dataset.

        Dim strDataField As String

        ' CustomerID is a text key and EmployeeID is a number, so each goes through the helper for
        ' its type. A null field becomes an empty string through ToString.
        strDataField = row.Item("CustomerID").ToString()
        northwind_m.SetstrComboBox(Me.CustomerID, strDataField)

        strDataField = row.Item("EmployeeID").ToString()
        northwind_m.SetintComboBox(Me.EmployeeID, strDataField)

    End Sub
    Private Sub SetGroupBoxes(ByVal row As DataRow)

        '
        ' Set the Ship Via value
        Dim strRadioValue As String
        Dim iRadioValue As Integer

        ' Set the option buttons to the current value of Ship Via.

        strRadioValue = row.Item("ShipVia").ToString
        ' Val reads the leading number and gives 0 for empty or null text. An order with no
        ' shipper therefore leaves all three boxes unchecked.
        iRadioValue = CInt(Val(strRadioValue))

        ' Code 1 maps to Speedy, 2 to United and 3 to Federal. Each box is set from its own
        ' comparison, so at most one of them is checked.
        Federal.Checked = (iRadioValue = 3)
        Speedy.Checked = (iRadioValue = 1)
        United.Checked = (iRadioValue = 2)


    End Sub
    ''' <summary>
    ''' The three boxes work as one option group: the box clicked becomes the current order's Ship
    ''' Via, which Update saves, and only the three boxes are set again from the row.
    ''' </summary>
    Private Sub ShipVia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Speedy.Click, United.Click, Federal.Click
        If Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").Count = 0 Then Exit Sub
        Dim row As DataRow = northwind_m.CurrentRow(Me.BindingContext(Me.objOrdersDataSet, "Orders Qry"))
        row.Item("ShipVia") = If(sender Is Speedy, 1, If(sender Is United, 2, 3))
        SetGroupBoxes(row)
    End Sub
    ''' <summary>
    ''' This copies each field of the row into its text box, then works out Subtotal and Total
    ''' and reformats the dates and money. An exception at any step silently stops all the steps
    ''' after it.
    ''' </summary>
    Private Sub SetTextBoxes(ByVal row As DataRow)

        ' All problems should be solved if you just retrieve the
        ' data and return it. Don't try to build it formatted from
        ' the SQL. Then you're good to go.
        ' Note: Table name doesn't have the underscore.

        Try
            ' Load the text fields from text boxes on the form.

            Me.OrderID_txt.Text = row.Item("OrderID").ToString()

            ' The dates are written here as raw values and reformatted further down, after the
            ' totals have been calculated.
            Me.OrderDate_txt.Text = row.Item("OrderDate").ToString()

            Me.RequiredDate_txt.Text = row.Item("RequiredDate").ToString()

            Me.ShippedDate_txt.Text = row.Item("ShippedDate").ToString()

            Me.Freight_txt.Text = row.Item("Freight").ToString()

            Me.ShipName_.Text = row.Item("ShipName").ToString()

            Me.ShipAddress_txt.Text = row.Item("ShipAddress").ToString()

            Me.ShipCity_txt.Text = row.Item("ShipCity").ToString()

            Me.ShipRegion_txt.Text = row.Item("ShipRegion").ToString()

            Me.ShipPostalCode_txt.Text = row.Item("ShipPostalCode").ToString()

            Me.ShipCountry_txt.Text = row.Item("ShipCountry").ToString()

            Me.Address_txt.Text = row.Item("Address").ToString()

            Me.City_txt.Text = row.Item("City").ToString

            Me.Region_.Text = row.Item("Region").ToString()

            Me.PostalCode_txt.Text = row.Item("PostalCode").ToString()

            Me.Country_txt.Text = row.Item("Country").ToString()

            '
            ' The following calculate the totals down the bottom of the form, the Subtotal
            ' Freight and Total.
            '
            Dim strSQL As String
            ' Load Subtotals.
            Dim dblTemp As Double
            Dim dblTemp2 As Double

            ' The subtotal is the sum of ExtendedPrice over this order's line items, read from the
            ' database by a separate query. Line changes that have not been saved are not
            ' included.
            strSQL = "SELECT Sum([ExtendedPrice]) FROM [Order Details Extended] WHERE [OrderID] =" & row.Item("OrderID").ToString()

            ' This gets the row of data we need.
            dblTemp = northwind_m.GetValue(strSQL)
            Subtotal_txt.Text = CStr(dblTemp)
            ' The total is calculated from the numbers, not from the boxes' text, which follows the
            ' culture's decimal separator. For example, a subtotal of 440 and freight of 32.38 give
            ' 472.38; no freight counts as 0.
            dblTemp2 = dblTemp + CDbl(Nz(row.Item("Freight")))
            Total_.Text = CStr(dblTemp2)

            ' Dates are shown as dd-MMM-yyyy, for example 04-Jul-1996. An empty order date or
            ' required date makes ToDateTime throw, and the money formatting that follows is then
            ' skipped.
            OrderDate_txt.Text = System.Convert.ToDateTime(OrderDate_txt.Text).ToString("dd-MMM-yyyy")
            RequiredDate_txt.Text = System.Convert.ToDateTime(RequiredDate_txt.Text).ToString("dd-MMM-yyyy")
            ' An order that has not shipped may have no shipped date, so only a non-empty value is
            ' converted.
            If ShippedDate_txt.Text <> "" Then
                ShippedDate_txt.Text = System.Convert.ToDateTime(ShippedDate_txt.Text).ToString("dd-MMM-yyyy")
            End If

            ' A value of 1234.5 is shown as $1,234.50.
            Freight_txt.Text = CDbl(Nz(row.Item("Freight"))).ToString("$#,##0.00")
            Subtotal_txt.Text = dblTemp.ToString("$#,##0.00")
            Total_.Text = dblTemp2.ToString("$#,##0.00")

        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub CustomerID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerID.SelectedIndexChanged
        SetTextBoxes(Nothing)
    End Sub

    Private Sub DoCmdQuit()
        ' Close the form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This fills the dataset and then shows the current row. If loading fails, the error is
    ''' reported and the form still opens, showing no records.
    ''' </summary>
    Private Sub Orders_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        InitComboBoxes()


        Try
            'Fill the DataSet.
            LoadDataSet()
            InitComboBoxes()
            SetTextBoxes(Nothing)

        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

        ' After a fill that returns rows, Position is 0, so the first order is displayed.
        Me.objOrdersDataSet_PositionChanged()
    End Sub


    ''' <summary>
    ''' A fresh dataset is filled first, and only then is objOrdersDataSet cleared and merged into.
    ''' A failed fill therefore leaves the current data in place, and the controls stay bound to the
    ''' instance that InitializeComponent created.
    ''' </summary>
    Private Sub LoadDataSet()

        ' This local variable shadows the form field of the same name. The Me. references below
        ' refer to the bound field.
        Dim objOrdersDataSet As New Global.northwind.northwind.OrdersQryDataSet()

        ' Fill the temporary dataset.
        Try

            Me.FillDataSet(objOrdersDataSet)

        Catch ex As System.Exception

            ' just bubbles up any exceptions
            Throw ex

        End Try

        ' Merge the temporary dataset into the main dataset.
        ' And cleanup
        Try

            Me.objOrdersDataSet.Clear()

            Me.objOrdersDataSet.Merge(objOrdersDataSet)

        Catch ex As System.Exception

            ' Just raise any exceptions
            Throw ex

        End Try
    End Sub


    Private Sub FillDataSet(ByVal dataSet As Global.northwind.northwind.OrdersQryDataSet)

        ' Suppress constraint checking.
        dataSet.EnforceConstraints = False

        ' Fill the dataset.
        Try

            ' The connection is opened and closed here explicitly. The Close in Finally also runs
            ' when Open fails.
            Me.OleDbConnection1.Open()

            ' We don't check for zero rows.
            Me.OleDbDataAdapter1.Fill(dataSet)

        Catch ex As System.Exception

            ' Bubble the exception.
            Throw ex

        Finally

            ' The connection is closed first: turning EnforceConstraints back on checks all the
            ' filled rows at once, so a constraint error can be raised at this point.
            Me.OleDbConnection1.Close()

            ' Re-enable constraint checking.
            dataSet.EnforceConstraints = True
        End Try
    End Sub


    ' Update
    Private Sub UpdateDataSet()

        ' Only changed rows are saved. GetChanges returns Nothing when nothing has changed, so an
        ' unchanged form makes no database call.
        Dim dataSetChanges As New Global.northwind.northwind.OrdersQryDataSet()

        ' Commit current edits.
        northwind_m.SetComboColumns(Me.BindingContext(Me.objOrdersDataSet, "Orders Qry"), CustomerID, EmployeeID)
        Me.BindingContext(Me.objOrdersDataSet, "Orders Qry").EndCurrentEdit()

        ' Get the dataset's changes.
        dataSetChanges = Me.objOrdersDataSet.GetChanges()

        ' If there are changes...
        If (Not (dataSetChanges) Is Nothing) Then

            ' Persist the changes
            Try

                ' Rows marked Added, Modified and Deleted go through the adapter's INSERT, UPDATE
                ' and DELETE commands. Update and delete find the row by its original OrderID.
                Me.UpdateDataSource(dataSetChanges)

                ' Reset the dataset now that the changes were persisted.
                Me.objOrdersDataSet.Merge(dataSetChanges)
                ' After a successful save, the merged rows are marked unchanged so they are not
                ' sent again. If the save fails this step is skipped and the pending changes
                ' remain.
                Me.objOrdersDataSet.AcceptChanges()

            Catch ex As System.Exception

                ' Just bubble the exception
                Throw ex

            End Try
        End If
    End Sub


    ''' <summary>
    ''' This public entry point takes any OrdersQryDataSet of changes and does nothing when given
    ''' Nothing. The adapter raises DBConcurrencyException when an update or delete affects no row.
    ''' </summary>
    Public Sub UpdateDataSource(ByVal ChangedRows As Global.northwind.northwind.OrdersQryDataSet)

        ' Persist the changed rows to the database.
        Try

            If (Not (ChangedRows) Is Nothing) Then
                Me.OleDbConnection1.Open()

                ' We leave this routine to do error checking and return status.
                Me.OleDbDataAdapter1.Update(ChangedRows)
            End If
        Catch ex As System.Exception

            ' Bubble the exception
            Throw ex

        Finally

            ' The connection is closed on every path out of this method, so it is not left open
            ' between saves.
            Me.OleDbConnection1.Close()
        End Try
    End Sub


#End Region

End Class
