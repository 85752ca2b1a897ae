''' <summary>
''' Loads the Order Details Extended rows, with prices, quantities and discounts, into the form's
''' typed dataset, then passes the grid xdetail_ and a query to LoadDataGrid. The Load handler runs
''' LoadDataSet first, so the grid step is skipped when loading fails, and shows any exception as a
''' message box.
''' </summary>
Public Class CustomerOrdersSubform2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub CustomerOrdersSubform2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadDataSet()
            Dim strSQL As String
            strSQL = "SELECT * FROM [Order Details Extended]"
            LoadDataGrid(xdetail_, " ", strSQL)

        Catch exp As Exception
            MessageBox.Show(exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' the method called to load, the dataset
    ''' </summary>
    Private Sub LoadDataSet()
        Dim dataSet As New northwind.OrderDetailsExtendedDataSet()
        Try
            FillDataSet(dataSet)
        Catch ex As Exception
            Throw ex
        End Try

        Try
            ' Cleared only after the fill succeeded.
            objCustomerOrdersSubform2DataSet.Clear()
            objCustomerOrdersSubform2DataSet.Merge(dataSet)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub FillDataSet(ByVal dataSet As northwind.OrderDetailsExtendedDataSet)
        ' Constraints are off while rows arrive and are checked again when Finally turns them back
        ' on.
        dataSet.EnforceConstraints = False
        Try
            OleDbConnection1.Open()
            Me.OleDbDataAdapter1.Fill(dataSet)
        Catch ex As Exception
            Throw ex
        Finally
            OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try
    End Sub

End Class
