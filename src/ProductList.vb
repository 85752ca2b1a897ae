Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
''' <summary>
''' Form that shows one Products row at a time; the scroll bar value serves directly as the binding
''' position, and each move refills the text boxes and check box by hand from that row.
''' </summary>
Public Class ProductList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler UnitPrice_txt.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted

    End Sub

    ''' <summary>
    ''' The scroll range is 0 to Count-1, so the value maps one-to-one onto a row index: value 3
    ''' selects the fourth row. Nothing here subscribes to a position event, so the refresh is
    ''' called explicitly.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        BindingContext(objProductListDataSet, "Products").Position = VScrollBar1.Value
        objProductListDataSet_PositionChanged()
    End Sub
    ''' <summary>
    ''' A position of -1 (no rows) skips both updates, and any error is swallowed.
    ''' </summary>
    Private Sub objProductListDataSet_PositionChanged()
        Dim icurrent As Integer

        Try
            icurrent = BindingContext(objProductListDataSet, "Products").Position
            If icurrent >= 0 Then
                Dim row As DataRow = northwind_m.CurrentRow(BindingContext(objProductListDataSet, "Products"))
                SetTextBoxes(row)
                SetCheckBoxes(row)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Without a row (Nothing), the first lookup throws before anything is assigned, so the boxes
    ''' keep their text.
    ''' </summary>
    Private Sub SetTextBoxes(ByVal row As DataRow)
        Try
            ProductName_.Text = row("ProductName").ToString()
            QuantityPerUnit_txt.Text = row("QuantityPerUnit").ToString()
            ' The row's price is formatted: 1234.5 shows as "$1,234.50".
            UnitPrice_txt.Text = CDbl(Nz(row("UnitPrice"))).ToString("$#,##0.00")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SetCheckBoxes(ByVal row As DataRow)
        ' With no caption, the box becomes a square of its own height: 24 by 24 at the designer
        ' size.
        If Discontinued.Text = "" Then Discontinued.Width = Discontinued.Height
        ' CBool parses "True" or "False"; any exception here is caught by the caller's Try.
        Discontinued.Checked = CBool(row("Discontinued").ToString())
    End Sub


    Private Sub DoCmdQuit()
        Me.Dispose()
    End Sub
    Private Sub ProductList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ex As Exception
        Try
            ' Loads data when the form opens.
            setrecordsource()
        Catch ex
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Public so it can be rerun after the shared filter changes: it builds the query, loads rows,
    ''' resets the scroll range, then shows the first record.
    ''' </summary>
    Public Sub setrecordsource()
        Try

            ' The shared filter is a where condition without the word WHERE, such as
            ' "[SupplierID] = 3" from Suppliers' Review Products. A blank filter lists every product.
            If northwind_m._strwhere.Trim <> "" Then
                OleDbSelectCommand1.CommandText = "SELECT ProductID, ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPrice" & _
       ", UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued FROM Products WHERE " & northwind_m._strwhere
            Else
                OleDbSelectCommand1.CommandText = "SELECT ProductID, ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPrice" & _
       ", UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued FROM Products"
            End If
            LoadDataSet()
            VScrollBar1.SmallChange = 1
            VScrollBar1.LargeChange = 1
            VScrollBar1.Minimum = 0
            ' With 10 rows, Maximum is 9.
            VScrollBar1.Maximum = BindingContext(objProductListDataSet, "Products").Count - 1
            VScrollBar1.Value = 0
            SetTextBoxes(Nothing)
            objProductListDataSet_PositionChanged()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Fills a new dataset first, then clears and merges into the bound one, so a failed fill
    ''' leaves the displayed rows untouched.
    ''' </summary>
    Private Sub LoadDataSet()
        ' LoadDataSet goes here to ensure Try...Catch blocks don't interfere with binding to form controls
        Dim productsDataSet As New northwind.ProductsDataSet()
        Try
            FillDataSet(productsDataSet)
        Catch ex As Exception
            Throw ex
        End Try
        Try
            Me.objProductListDataSet.Clear()
            Me.objProductListDataSet.Merge(productsDataSet)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' The connection is open only for the fill, and constraints are restored even on failure.
    ''' </summary>
    Private Sub FillDataSet(ByVal dataSet As northwind.ProductsDataSet)
        ' FillDataSet goes here to ensure Try...Catch blocks don't interfere with binding to form controls
        dataSet.EnforceConstraints = False
        Try
            Me.OleDbConnection1.Open()
            Me.OleDbDataAdapter1.Fill(dataSet)
        Catch ex As Exception
            Throw ex
        Finally
            Me.OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try
    End Sub
End Class
