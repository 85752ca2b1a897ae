Partial Class CustomerOrdersSubform2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents xdetail_ As System.Windows.Forms.DataGrid
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents objCustomerOrdersSubform2DataSet As northwind.OrderDetailsExtendedDataSet
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerOrdersSubform2))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.objCustomerOrdersSubform2DataSet = New northwind.OrderDetailsExtendedDataSet
        Me.xdetail_ = New System.Windows.Forms.DataGrid
        CType(Me.xdetail_, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xdetail_.CaptionVisible = False
        Me.xdetail_.DataMember = ""
        Me.xdetail_.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.xdetail_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.xdetail_.Location = New System.Drawing.Point(3, 3)
        Me.xdetail_.Size = New System.Drawing.Size(564, 175)
        Me.xdetail_.Name = "xdetail_"
        Me.xdetail_.TabIndex = 198
        CType(Me.objCustomerOrdersSubform2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT OrderID, ProductID, ProductName, UnitPrice, Quantity, Discount, ExtendedP" & _
        "rice FROM [Order Details Extended]"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=..\Data\northwind.mdb;Password=;Use" & _
        "r ID=Admin"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Order Details Extended", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderID", "OrderID"), New System.Data.Common.DataColumnMapping("ProductID", "ProductID"), New System.Data.Common.DataColumnMapping("ProductName", "ProductName"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("Quantity", "Quantity"), New System.Data.Common.DataColumnMapping("Discount", "Discount"), New System.Data.Common.DataColumnMapping("ExtendedPrice", "ExtendedPrice")})})
        '
        'objCustomerOrdersSubform2DataSet
        '
        Me.objCustomerOrdersSubform2DataSet.DataSetName = "CustomerOrdersSubform2DataSet"
        Me.objCustomerOrdersSubform2DataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'CustomerOrdersSubform2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(556, 173)
        Me.Controls.Add(Me.xdetail_)
        Me.Name = "Customer Orders Subform2"
        Me.Text = "Customer Orders Subform2"
        CType(Me.xdetail_, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
