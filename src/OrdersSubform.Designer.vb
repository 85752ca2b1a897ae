Partial Class OrdersSubform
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents xdetail_ As System.Windows.Forms.DataGrid
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents objOrdersSubformDataSet As northwind.OrderDetailsExtendedDataSet
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdersSubform))
        OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        objOrdersSubformDataSet = New northwind.OrderDetailsExtendedDataSet()
        xdetail_ = New System.Windows.Forms.DataGrid()
        CType(xdetail_, System.ComponentModel.ISupportInitialize).BeginInit()
        xdetail_.CaptionVisible = False
        xdetail_.DataMember = ""
        xdetail_.HeaderForeColor = System.Drawing.SystemColors.ControlText
        xdetail_.Anchor = System.Windows.Forms.AnchorStyles.None
        xdetail_.Location = New System.Drawing.Point(3, 3)
        xdetail_.Size = New System.Drawing.Size(496, 129)
        xdetail_.Name = "xdetail_"
        xdetail_.TabIndex = 198
        CType(objOrdersSubformDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' OleDbSelectCommand1
        ' 
        OleDbSelectCommand1.CommandText = "SELECT OrderID, ProductID, ProductName, UnitPrice, Quantity, Discount, Extended" & "Price FROM [Order Details Extended]"
        OleDbSelectCommand1.Connection = OleDbConnection1
        ' 
        ' OleDbConnection1
        ' 
        OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=..\Data\northwind.mdb;Password=;Us" & "er ID=Admin"
        ' 
        ' OleDbDataAdapter1
        ' 
        OleDbDataAdapter1.SelectCommand = OleDbSelectCommand1
        OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Order Details Extended", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderID", "OrderID"), New System.Data.Common.DataColumnMapping("ProductID", "ProductID"), New System.Data.Common.DataColumnMapping("ProductName", "ProductName"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("Quantity", "Quantity"), New System.Data.Common.DataColumnMapping("Discount", "Discount"), New System.Data.Common.DataColumnMapping("ExtendedPrice", "ExtendedPrice")})})
        ' 
        ' objOrdersSubformDataSet
        ' 
        objOrdersSubformDataSet.DataSetName = "OrdersSubformDataSet"
        objOrdersSubformDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        ' 
        ' OrdersSubform
        ' 
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        BackColor = System.Drawing.Color.FromArgb((CType(192, Byte)), (CType(192, Byte)), (CType(192, Byte)))
        ClientSize = New System.Drawing.Size(490, 128)
        Controls.Add(xdetail_)
        Name = "Orders Subform"
        Text = "Orders Subform"
        CType(xdetail_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(objOrdersSubformDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

End Class
