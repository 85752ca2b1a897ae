Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports northwind.northwind_m
Imports northwind.northwind

''' <summary>
''' The form edits the Products table through the BindingContext currency manager for
''' objProductsDataSet, and after every button action it calls objProductsDataSet_PositionChanged to
''' copy the current row into the controls and refresh the position label.
''' </summary>
Public Class Products
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent only builds the adapter, its commands and the bindings; no rows are read
    ''' until Products_Load runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        For Each box As Control In New Control() {UnitPrice_txt, UnitsInStock_txt, UnitsOnOrder_txt, ReorderLevel_txt}
            AddHandler box.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted
        Next

    End Sub

    'Making centralized updating solves VB6 ADO limitation in updating multi-table views.
    Dim ProductName_Changed As Boolean = False

    Sub PreviewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewReport.Click
        On Error GoTo errPreviewReport_Click
        DoCmdOpenReport("Product List", 2)
exitPreviewReport_Click:
        Exit Sub
errPreviewReport_Click:
        If Err.Number = 2501 Then Resume exitPreviewReport_Click
        MessageBox.Show(Err.Description)
        Resume exitPreviewReport_Click
    End Sub

    Sub OutputToHTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputToHTML.Click
        On Error GoTo errOutputToHTML_Click
        ' A View other than 0 (print) and 2 (preview) sends the report down DoCmdOpenReport's
        ' HTML branch.
        DoCmdOpenReport("Product List", 1)
exitOutputToHTML_Click:
        Exit Sub
errOutputToHTML_Click:
        If Err.Number = 2501 Then Resume exitOutputToHTML_Click
        MessageBox.Show(Err.Description)
        Resume exitOutputToHTML_Click
    End Sub

    ''' <summary>
    ''' Any change to the name text, including the one made when SetTextBoxes fills the box, marks
    ''' the name as changed until the next focus loss or position change.
    ''' </summary>
    Friend Sub ProductName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductName_.TextChanged
        ProductName_Changed = True
    End Sub

    ''' <summary>
    ''' ProductName_AfterUpdate runs only when the text changed since the flag was last cleared, and
    ''' the flag is cleared either way, so repeated focus loss without typing does nothing.
    ''' </summary>
    Friend Sub ProductName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductName_.LostFocus
        If ProductName_Changed Then
            Call ProductName_AfterUpdate()
        End If
        ProductName_Changed = False
    End Sub

    Friend Sub ProductName_AfterUpdate()
        If IsDBNull(Products_OpenArgs) OrElse Products_OpenArgs() Is Nothing Then
        Else
            SupplierID.Text = Products_OpenArgs
        End If
    End Sub

    ''' <summary>
    ''' CancelCurrentEdit throws away pending edits to the current row only; nothing is reread from
    ''' the database here.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RejectCurrentRow(Me.BindingContext.Item(objProductsDataSet, "Products"))
        Me.BindingContext.Item(objProductsDataSet, "Products").CancelCurrentEdit()
        objProductsDataSet_PositionChanged()
    End Sub


    ''' <summary>
    ''' RemoveAt only marks the row deleted in the DataSet; the database row goes when btnUpdate
    ''' sends the changes and the DeleteCommand matches the original ProductID. The Count check
    ''' keeps RemoveAt from running on an empty list.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.BindingContext.Item(objProductsDataSet, "Products").Count > 0 Then
            Me.BindingContext.Item(objProductsDataSet, "Products").RemoveAt(Me.BindingContext.Item(objProductsDataSet, "Products").Position)
            objProductsDataSet_PositionChanged()
        End If
    End Sub
    ''' <summary>
    ''' A failed save is reported, and the controls are still refreshed from whatever the DataSet
    ''' now holds.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Call UpdateDataSet()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objProductsDataSet_PositionChanged()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' EndCurrentEdit commits the pending edits of the current row before AddNew appends a blank
    ''' row and moves the position onto it, so the refresh below reads the new row.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Me.BindingContext.Item(objProductsDataSet, "Products").EndCurrentEdit()
            Me.BindingContext.Item(objProductsDataSet, "Products").AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objProductsDataSet_PositionChanged()
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        Me.BindingContext.Item(objProductsDataSet, "Products").Position = 0
        Call objProductsDataSet_PositionChanged()
    End Sub

    Private Sub btnNavLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavLast.Click
        Me.BindingContext.Item(objProductsDataSet, "Products").Position = Me.objProductsDataSet.Tables("Products").Rows.Count - 1
        Call objProductsDataSet_PositionChanged()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        ' The currency manager clamps Position to the valid range, so pressing Prev on the first
        ' row leaves the position at 0.
        Me.BindingContext.Item(objProductsDataSet, "Products").Position = Me.BindingContext.Item(objProductsDataSet, "Products").Position - 1
        Call objProductsDataSet_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        Me.BindingContext.Item(objProductsDataSet, "Products").Position = Me.BindingContext.Item(objProductsDataSet, "Products").Position + 1
        Call objProductsDataSet_PositionChanged()
    End Sub

    ''' <summary>
    ''' The label shows position plus one: position 0 of 77 rows gives "1 of  77", and an empty list
    ''' (position -1) gives "0 of  0". Any exception while filling the controls is swallowed, so a
    ''' bad value leaves the remaining controls unchanged.
    ''' </summary>
    Private Sub objProductsDataSet_PositionChanged()
        Try
            'Update flag needs to be reset when position changes.
            ProductName_Changed = False

            Dim ilocation As Integer
            ilocation = Me.BindingContext.Item(objProductsDataSet, "Products").Position
            lblNavLocation.Text = (ilocation + 1).ToString() + " of  " + Me.BindingContext.Item(objProductsDataSet, "Products").Count.ToString()
            If ilocation < 0 Then
                'No records
            Else
                ' The controls are filled from the row at the currency position.
                Dim row As DataRow = CurrentRow(Me.BindingContext.Item(objProductsDataSet, "Products"))
                SetTextBoxes(row)
                SetCheckBoxes(row)
                SetComboBoxes(row)
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Both lists are filled from their own queries, categories sorted by name and suppliers by
    ''' company name, so they must be loaded before SetComboBoxes selects an ID in them.
    ''' </summary>
    Private Sub InitComboBoxes()
        Dim ierror As Integer
        Dim sSQL As String
        sSQL = "SELECT DISTINCT Categories.CategoryID, Categories.CategoryName" & _
                             " FROM Categories ORDER BY [Categories].[CategoryName]; "
        LoadComboBox("T", sSQL, Me.CategoryID, ierror)

        sSQL = "SELECT DISTINCT Suppliers.SupplierID, Suppliers.CompanyName" & _
                             " FROM Suppliers ORDER BY [Suppliers].[CompanyName]; "
        LoadComboBox("T", sSQL, Me.SupplierID, ierror)

    End Sub

    ''' <summary>
    ''' Each foreign key is passed as text; a null key becomes an empty string.
    ''' </summary>
    Private Sub SetComboBoxes(ByVal row As DataRow)
        Dim svalue As String
        svalue = row.Item("CategoryID").ToString
        SetintComboBox(Me.CategoryID, svalue)
        svalue = row.Item("SupplierID").ToString
        SetintComboBox(Me.SupplierID, svalue)
    End Sub

    ''' <summary>
    ''' Without a row (Nothing), the first lookup throws and every box is left as it was.
    ''' </summary>
    Private Sub SetTextBoxes(ByVal row As DataRow)
        Try
            Me.ProductID_txt.Text = row.Item("ProductID").ToString
            Me.ProductName_.Text = row.Item("ProductName").ToString
            Me.QuantityPerUnit_txt.Text = row.Item("QuantityPerUnit").ToString
            Me.UnitsInStock_txt.Text = row.Item("UnitsInStock").ToString
            Me.UnitsOnOrder_txt.Text = row.Item("UnitsOnOrder").ToString
            Me.ReorderLevel_txt.Text = row.Item("ReorderLevel").ToString

            ' The row's price is formatted for display: 18 gives "$18.00" and 1234.5 gives
            ' "$1,234.50"; no price shows as "$0.00".
            UnitPrice_txt.Text = CDbl(Nz(row.Item("UnitPrice"))).ToString("$#,##0.00")
        Catch ex As Exception
            'too early to fill this
        End Try

    End Sub

    Private Sub SetCheckBoxes(ByVal row As DataRow)
        'check box is the height of the 3 boxes below.
        If Me.Discontinued.Text = "" Then
            ' With no caption the 15 by 24 box becomes 24 by 24.
            Me.Discontinued.Width = Me.Discontinued.Height
        End If
        ' A null value is taken as False, through Nz's 0.
        Me.Discontinued.Checked = Nz(row.Item("Discontinued"))
    End Sub

    Private Sub DoCmdQuit()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The lists are filled before any data so that the position refresh can select supplier and
    ''' category.
    ''' </summary>
    Private Sub Products_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Fill the comboboxes first so that SetTextBoxes works.
        InitComboBoxes()


        'Use this code for daily projects   
        Try
            Me.Dock = DockStyle.Fill

            'Next two lines set the title bar of stand alone forms
            Me.BackgroundImage = System.Drawing.Image.FromFile("..\Images\Products.bmp")
            Me.FormHeader_.BackgroundImage = Me.BackgroundImage

        Catch ex As Exception
            'Di nothing, in case there is no backgound image in format app does npt expect
        End Try

        Try
            Call LoadDataSet()
            Call InitComboBoxes()
            Call SetTextBoxes(Nothing)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This runs even when loading failed; on an empty DataSet it only sets the label.
        objProductsDataSet_PositionChanged()


    End Sub


    ''' <summary>
    ''' The fill goes into a separate DataSet first, so a failed read leaves the bound one
    ''' untouched; Clear and Merge then replace the rows while keeping the same instance the
    ''' bindings point to.
    ''' </summary>
    Private Sub LoadDataSet()
        Dim dsTemp As New Global.northwind.northwind.ProductsDataSet

        Try
            ' Fill a "temporary" DataSet ...
            FillDataSet(dsTemp)
        Catch ex As Exception
            ' ... to avoid problems with the "real" 
            ' one in case of exceptions during this step
            Throw ex
        End Try

        Try
            ' Put data in the "actual" DataSet
            objProductsDataSet.Clear()
            objProductsDataSet.Merge(dsTemp)

        Catch ex As Exception
            ' NOTE: The data may be no longer consistent at this point
            '       The code that calls this function is not supposed to use this DataSets data
            Throw ex
        End Try

    End Sub

    Private Sub FillDataSet(ByVal dataSet As Global.northwind.northwind.ProductsDataSet)
        ' This function takes a DataSet as an argument 
        ' and fills it using the Data Adapter

        ' The order of the Data Adapters is important when you have 
        ' more than one parent-child relationship

        dataSet.EnforceConstraints = False
        Try
            OleDbConnection1.Open()
            ' The adapter's "Table" mapping puts the SELECT result into the "Products" table of
            ' the typed DataSet.
            OleDbDataAdapter1.Fill(dataSet)

        Catch ex As Exception
            Throw ex
        Finally
            OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try

    End Sub

    ''' <summary>
    ''' EndCurrentEdit must run first so that edits still held by the bound controls reach the row
    ''' before GetChanges collects added, modified and deleted rows.
    ''' </summary>
    Private Sub UpdateDataSet()

        Dim ChangedRows As New Global.northwind.northwind.ProductsDataSet

        'End the editing.
        SetComboColumns(Me.BindingContext.Item(objProductsDataSet, "Products"), CategoryID, SupplierID)
        Me.BindingContext.Item(objProductsDataSet, "Products").EndCurrentEdit()


        ChangedRows = objProductsDataSet.GetChanges()

        ' GetChanges returns Nothing when there is nothing to save, and then the database is not
        ' contacted.
        If Not (ChangedRows Is Nothing) Then

            Try
                ' Commit all the changes
                UpdateDataSource(ChangedRows)

                ' Merge back on Successful update (DataBase confirmations
                ' Of Insertions & stuff)
                objProductsDataSet.Merge(ChangedRows)
                ' AcceptChanges marks every row unchanged, so a later save does not send these
                ' rows again.
                objProductsDataSet.AcceptChanges()
            Catch ex As Exception
                Throw ex
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Update runs the insert, update or delete command for each row according to its state;
    ''' updates and deletes bind the Original version of ProductID, so a row whose key was edited is
    ''' still found by its stored key.
    ''' </summary>
    Sub UpdateDataSource(ByVal ChangedRows As Global.northwind.northwind.ProductsDataSet)

        Try

            If Not (ChangedRows Is Nothing) Then
                OleDbConnection1.Open()
                OleDbDataAdapter1.Update(ChangedRows)

            End If
        Catch ex As Exception

            Throw ex
        Finally

            ' Close in Finally releases the connection whether or not Update succeeds.
            OleDbConnection1.Close()
        End Try

    End Sub

    Private Function Products_OpenArgs()
        ' Open args can be used to open the form with a "Filter" by setting this 
        ' Function to return a string. Example strOpenArgs = " Where ID = 5 "
        ' Open args can also be used to put the form into "add record" mode by
        ' returning the word "add" . Open args is an optional property of the DoCmd's
        ' Open Form method ( and the Application object's Hyperlink property as well)

    End Function

End Class
