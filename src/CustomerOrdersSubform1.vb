''' <summary>
''' Loads the Orders rows from the Access database into the form's typed dataset, then passes the
''' grid xdetail_ and a query to LoadDataGrid. LoadDataSet fills a fresh dataset before replacing
''' the form's copy, and any exception from either step becomes a message box.
''' </summary>
Public Class CustomerOrdersSubform1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub Form_Current()
        ' Name is read with errors ignored; the handler is armed only if that read succeeded.
        On Error Resume Next
        Dim str As String = Me.Name
        If Err.Number = 0 Then
            On Error GoTo ErrorHandler
        End If
ExitHandler:
        Exit Sub
ErrorHandler:
        MessageBox.Show(Err.Description)
        Resume ExitHandler

    End Sub


    Private Sub CustomerOrdersSubform1_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Try
            LoadDataSet()
            Dim strSQL As String
            strSQL = "SELECT * FROM [Orders]"
            LoadDataGrid(xdetail_, " ", strSQL)

        Catch exp As Exception
            MessageBox.Show(exp.Message)
        End Try

    End Sub
    ''' <summary>
    ''' the method called to load, the dataset
    ''' </summary>
    Private Sub LoadDataSet()
        Dim dataSet As New northwind.OrdersDataSet()
        Try
            FillDataSet(dataSet)
        Catch ex As Exception
            Throw ex
        End Try

        Try
            ' Runs only after a successful fill, so a failed read keeps the earlier rows.
            objCustomerOrdersSubform1DataSet.Clear()
            objCustomerOrdersSubform1DataSet.Merge(dataSet)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub FillDataSet(ByVal dataSet As northwind.OrdersDataSet)
        dataSet.EnforceConstraints = False
        Try
            ' Opened explicitly, so Fill leaves it open and Finally must close it.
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
