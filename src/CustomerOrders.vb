''' <summary>
''' Binds two text boxes to the Customers table of objCustomerOrdersDataSet. Every handler works
''' through the one currency manager that BindingContext(objCustomerOrdersDataSet, "Customers")
''' returns, which those bindings share, and then calls objCustomerOrdersDataSet_PositionChanged so
''' the counter and both grids follow the current row.
''' </summary>
Public Class CustomerOrders

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "   Button Click Code "
    ''' <summary>
    '''   Cancels any changes made to the current record,
    '''   then refreshes the subforms.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnRefresh.Click

        ' The current row goes back to its loaded or saved values; other rows' changes stay in the
        ' dataset until saved.
        northwind_m.RejectCurrentRow(BindingContext(objCustomerOrdersDataSet, "Customers"))
        BindingContext(objCustomerOrdersDataSet, "Customers").CancelCurrentEdit()
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Deletes the current record from the dataset.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnDelete.Click

        'Delete the current record
        If BindingContext(objCustomerOrdersDataSet, "Customers").Count > 0 Then
            ' RemoveAt marks a loaded row as deleted, so a later save sends a DELETE keyed on its
            ' original CustomerID; the Count check avoids removing at position -1. The designer
            ' settings start this button disabled.
            BindingContext(objCustomerOrdersDataSet, "Customers").RemoveAt( _
                BindingContext(objCustomerOrdersDataSet, "Customers").Position)
            objCustomerOrdersDataSet_PositionChanged()
        End If

    End Sub
    ''' <summary>
    '''   Updates the database table with any changes in the dataset.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' A failed save is reported, but the grids are still refreshed.
        Try
            UpdateDataSet()
        Catch err As Exception
            MessageBox.Show(err.Message)
        End Try
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Closes the form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
    ''' <summary>
    '''   Adds a new row to the dataset.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnAdd.Click

        'Add a new record to the dataset.
        Try
            ' Committing the open edit first keeps what was typed before AddNew appends a blank
            ' row and moves onto it.
            BindingContext(objCustomerOrdersDataSet, "Customers").EndCurrentEdit()
            BindingContext(objCustomerOrdersDataSet, "Customers").AddNew()
        Catch err As Exception
            MessageBox.Show(err.Message)
        End Try
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Moves to the first record in the dataset.
    ''' </summary>
    Private Sub btnNavFirst_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnNavFirst.Click

        BindingContext(objCustomerOrdersDataSet, "Customers").Position = 0
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Moves to the last record in the dataset.
    ''' </summary>
    Private Sub btnNavLast_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnNavLast.Click

        ' The last index is the row count minus one, e.g. 91 rows give Position 90.
        BindingContext(objCustomerOrdersDataSet, "Customers").Position = _
            objCustomerOrdersDataSet.Tables("Customers").Rows.Count - 1
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Moves back to previous record in dataset.
    ''' </summary>
    Private Sub btnNavPrev_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnNavPrev.Click

        ' At the first record this asks for -1, but the currency manager keeps Position within its
        ' list, so it stays 0; Next at the last record likewise stays put.
        BindingContext(objCustomerOrdersDataSet, "Customers").Position -= 1
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Moves to the next record in the dataset.
    ''' </summary>
    Private Sub btnNavNext_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles btnNavNext.Click

        BindingContext(objCustomerOrdersDataSet, "Customers").Position += 1
        objCustomerOrdersDataSet_PositionChanged()

    End Sub
    ''' <summary>
    '''   Shows the current position and reloads both subforms
    '''   for the current record. Errors are ignored.
    ''' </summary>
    Private Sub objCustomerOrdersDataSet_PositionChanged()
        ' Any exception ends the refresh silently, so a failing step leaves the grids after it
        ' unreloaded.
        Try
            Dim strSQL As String
            'When current is in a valid record, go ahead and refresh
            Dim intRec As Integer
            ' Position is zero-based: Position 0 of 91 rows reads "1 of  91", and an empty list
            ' (Position -1) reads "0 of  0".
            intRec = BindingContext(objCustomerOrdersDataSet, "Customers").Position
            lblNavLocation.Text = (intRec + 1).ToString + " of  " + _
            BindingContext(objCustomerOrdersDataSet, "Customers").Count.ToString()
            ' A negative position means there is no current row, so the grids are left alone.
            If intRec >= 0 Then
                ' Apostrophes are doubled so the ID stays one SQL literal, e.g. O'K becomes
                ' 'O''K'.
                strSQL = "Select [OrderID],[OrderDate],[RequiredDate],[ShippedDate] " & _
                "From [Orders] Where [CustomerID]='" & _
                CurrentRow(BindingContext(objCustomerOrdersDataSet, "Customers"))("CustomerID").ToString().Replace("'", "''") & "'"
                LoadDataGrid(CustomerOrdersSubform1, "CustomerOrdersSubform1", strSQL)
                ' Column 0 of the orders grid's current row is OrderID, the first column of the
                ' query above, so this must follow that reload; the ID goes in unquoted, as a
                ' number. A customer without orders gives 0, which no order has.
                strSQL = "Select [ProductName],[UnitPrice],[Quantity],[Discount],[ExtendedPrice] " & _
                "From [Order Details Extended] Where [OrderID]= " & _
                Val(CustomerOrdersSubform1.Item(CustomerOrdersSubform1.CurrentCell.RowNumber, 0).ToString())
                LoadDataGrid(CustomerOrdersSubform2, "CustomerOrdersSubform2", strSQL)
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
    Private Sub DoCmdQuit()
        Dispose()
    End Sub

#Region "   Form Load Code "

    ''' <summary>
    ''' Load errors are shown, but the refresh still runs.
    ''' </summary>
    Private Sub CustomerOrders_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load


        'Load the data into the dataset.
        Try
            LoadDataSet()
        Catch err As Exception
            MessageBox.Show(err.Message)
        End Try
        objCustomerOrdersDataSet_PositionChanged()

    End Sub

    ''' <summary>
    ''' Reloads the details for whichever order row is now current, using the same query as the
    ''' position refresh.
    ''' </summary>
    Private Sub CustomerOrdersSubform1_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles CustomerOrdersSubform1.Click
        Dim strSQL As String
        strSQL = "Select [ProductName],[UnitPrice],[Quantity],[Discount],[ExtendedPrice] " & _
            "From [Order Details Extended] Where [OrderID]= " & _
            Val(CustomerOrdersSubform1.Item(CustomerOrdersSubform1.CurrentCell.RowNumber, 0).ToString())
        LoadDataGrid(CustomerOrdersSubform2, "CustomerOrdersSubform2", strSQL)
    End Sub

    Private Sub LoadDataSet()

        ' Filling a separate set and merging it keeps the bound dataset the same object, so the
        ' text box bindings stay attached.
        Dim localDataSet As New northwind.CustomersDataSet
        Dim ex As Exception

        ' Load the local DataSet with data from the table.
        Try
            FillDataSet(localDataSet)
        Catch ex
            Throw (ex)
        End Try

        ' Load the form-level DataSet with data from the local DataSet.
        Try
            ' Clearing before Merge leaves only freshly fetched rows.
            objCustomerOrdersDataSet.Clear()
            objCustomerOrdersDataSet.Merge(localDataSet)
        Catch ex
            Throw (ex)
        End Try

    End Sub

    Private Sub FillDataSet(ByVal dataSet As northwind.CustomersDataSet)

        ' Constraints are off while Fill adds rows; turning them back on in Finally checks the
        ' loaded rows and throws if any of them breaks a constraint.
        dataSet.EnforceConstraints = False

        Try
            ' Fill leaves a connection it did not open still open, hence the Close in Finally.
            OleDbConnection1.Open()
            OleDbDataAdapter1.Fill(dataSet)
        Catch ex As Exception
            Throw (ex)
        Finally
            OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try

    End Sub

#End Region

#Region "   Update Code "

    Private Sub UpdateDataSet()

        ' Create a temporary DataSet to be filled with 
        ' the set of changes from the DataSet.
        Dim changeRecords As New northwind.CustomersDataSet

        ' Retrieve the set of changes and leave the
        ' original DataSet unchanged.
        BindingContext(objCustomerOrdersDataSet, "Customers").EndCurrentEdit()
        ' GetChanges returns Nothing when no row was added, modified or deleted, and then nothing
        ' is sent.
        changeRecords = objCustomerOrdersDataSet.GetChanges()

        If Not (changeRecords Is Nothing) Then
            Try
                ' Update the database.
                UpdateDataSource(changeRecords)

                ' Merge the updates from the database into
                ' the original DataSet. This step is necessary 
                ' because the updates from the database may include 
                ' database-generated values 
                ' such as identity or timestamp column values.
                objCustomerOrdersDataSet.Merge(changeRecords)
                ' AcceptChanges marks every row unchanged and drops deleted ones, so the next save
                ' does not resend them.
                objCustomerOrdersDataSet.AcceptChanges()
            Catch ex As Exception
                Throw ex
            End Try
        End If

    End Sub

    Public Sub UpdateDataSource( _
    ByVal ChangedRows As northwind.CustomersDataSet)

        Try

            If Not (ChangedRows Is Nothing) Then
                OleDbConnection1.Open()
                ' Update runs the INSERT, UPDATE or DELETE command that matches each row's state;
                ' only CompanyName and Country are written, and UPDATE and DELETE match on the
                ' original CustomerID.
                OleDbDataAdapter1.Update(ChangedRows)
            End If

        Catch
            ' An error in a derived class might occur if
            ' there is a table or column name or type that
            ' is not valid.
            Throw
        Finally
            OleDbConnection1.Close()
        End Try

    End Sub

#End Region
End Class
