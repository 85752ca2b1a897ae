Partial Class CustomerOrdersSubform1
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
    Friend WithEvents objCustomerOrdersSubform1DataSet As northwind.OrdersDataSet
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerOrdersSubform1))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.objCustomerOrdersSubform1DataSet = New northwind.OrdersDataSet
        Me.xdetail_ = New System.Windows.Forms.DataGrid
        CType(Me.xdetail_, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xdetail_.CaptionVisible = False
        Me.xdetail_.DataMember = ""
        Me.xdetail_.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.xdetail_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.xdetail_.Location = New System.Drawing.Point(3, 3)
        Me.xdetail_.Size = New System.Drawing.Size(328, 148)
        Me.xdetail_.Name = "xdetail_"
        Me.xdetail_.TabIndex = 198
        CType(Me.objCustomerOrdersSubform1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT OrderID, CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, Sh" & _
        "ipVia, Freight, ShipName, ShipAddress, ShipCity, ShipRegion, ShipPostalCode, Shi" & _
        "pCountry FROM Orders"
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Orders", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderID", "OrderID"), New System.Data.Common.DataColumnMapping("CustomerID", "CustomerID"), New System.Data.Common.DataColumnMapping("EmployeeID", "EmployeeID"), New System.Data.Common.DataColumnMapping("OrderDate", "OrderDate"), New System.Data.Common.DataColumnMapping("RequiredDate", "RequiredDate"), New System.Data.Common.DataColumnMapping("ShippedDate", "ShippedDate"), New System.Data.Common.DataColumnMapping("ShipVia", "ShipVia"), New System.Data.Common.DataColumnMapping("Freight", "Freight"), New System.Data.Common.DataColumnMapping("ShipName", "ShipName"), New System.Data.Common.DataColumnMapping("ShipAddress", "ShipAddress"), New System.Data.Common.DataColumnMapping("ShipCity", "ShipCity"), New System.Data.Common.DataColumnMapping("ShipRegion", "ShipRegion"), New System.Data.Common.DataColumnMapping("ShipPostalCode", "ShipPostalCode"), New System.Data.Common.DataColumnMapping("ShipCountry", "ShipCountry")})})
        '
        'objCustomerOrdersSubform1DataSet
        '
        Me.objCustomerOrdersSubform1DataSet.DataSetName = "CustomerOrdersSubform1DataSet"
        Me.objCustomerOrdersSubform1DataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'CustomerOrdersSubform1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(324, 147)
        Me.Controls.Add(Me.xdetail_)
        Me.Name = "Customer Orders Subform1"
        Me.Text = "Customer Orders Subform1"
        CType(Me.xdetail_, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
