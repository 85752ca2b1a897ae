Option Strict Off
Option Explicit On
Partial Class Orders
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents objOrdersDataSet As Global.northwind.northwind.OrdersQryDataSet
	Friend WithEvents lblNavLocation As System.Windows.Forms.Label
	Friend WithEvents btnNavFirst As System.Windows.Forms.Button
	Friend WithEvents btnNavLast As System.Windows.Forms.Button
	Friend WithEvents btnNavNext As System.Windows.Forms.Button
	Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents OrderID_txt As System.Windows.Forms.TextBox
	Friend WithEvents OrderIDLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerID As System.Windows.Forms.ComboBox
	Friend WithEvents BillToLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeID As System.Windows.Forms.ComboBox
	Friend WithEvents SalespersonLabel As System.Windows.Forms.Label
	Friend WithEvents OrderDate_txt As System.Windows.Forms.TextBox
	Friend WithEvents OrderDateLabel As System.Windows.Forms.Label
	Friend WithEvents RequiredDate_txt As System.Windows.Forms.TextBox
	Friend WithEvents RequiredDateLabel As System.Windows.Forms.Label
	Friend WithEvents ShippedDate_txt As System.Windows.Forms.TextBox
	Friend WithEvents ShippedDateLabel As System.Windows.Forms.Label
	Friend WithEvents Freight_txt As System.Windows.Forms.TextBox
	Friend WithEvents FreightLabel As System.Windows.Forms.Label
    Friend WithEvents ShipName_ As System.Windows.Forms.TextBox
	Friend WithEvents ShipToLabel As System.Windows.Forms.Label
	Friend WithEvents ShipAddress_txt As System.Windows.Forms.TextBox
	Friend WithEvents ShipCity_txt As System.Windows.Forms.TextBox
	Friend WithEvents ShipRegion_txt As System.Windows.Forms.TextBox
	Friend WithEvents ShipPostalCode_txt As System.Windows.Forms.TextBox
	Friend WithEvents ShipCountry_txt As System.Windows.Forms.TextBox
    Friend WithEvents Address_txt As System.Windows.Forms.TextBox
    Friend WithEvents City_txt As System.Windows.Forms.TextBox
    Friend WithEvents Region_ As System.Windows.Forms.TextBox
    Friend WithEvents PostalCode_txt As System.Windows.Forms.TextBox
	Friend WithEvents Country_txt As System.Windows.Forms.TextBox
	Friend WithEvents OrdersSubform As System.Windows.Forms.DataGrid
    Friend WithEvents ShipVia As System.Windows.Forms.GroupBox
    Friend WithEvents Federal As System.Windows.Forms.CheckBox
    Friend WithEvents Speedy As System.Windows.Forms.CheckBox
    Friend WithEvents United As System.Windows.Forms.CheckBox
	Friend WithEvents Subtotal_txt As System.Windows.Forms.TextBox
	Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
	Friend WithEvents Total_ As System.Windows.Forms.TextBox
	Friend WithEvents TotalLabel As System.Windows.Forms.Label
	Friend WithEvents Line57 As System.Windows.Forms.Label
    Friend WithEvents Box58 As System.Windows.Forms.Label
    Friend WithEvents PrintInvoice As System.Windows.Forms.Button
    Friend WithEvents DisplayProducts As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Orders))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.objOrdersDataSet = New Global.northwind.northwind.OrdersQryDataSet
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.btnNavFirst = New System.Windows.Forms.Button
        Me.btnNavLast = New System.Windows.Forms.Button
        Me.btnNavNext = New System.Windows.Forms.Button
        Me.btnNavPrev = New System.Windows.Forms.Button
        Me.OrderID_txt = New System.Windows.Forms.TextBox
        Me.OrderIDLabel = New System.Windows.Forms.Label
        Me.CustomerID = New System.Windows.Forms.ComboBox
        Me.BillToLabel = New System.Windows.Forms.Label
        Me.EmployeeID = New System.Windows.Forms.ComboBox
        Me.SalespersonLabel = New System.Windows.Forms.Label
        Me.OrderDate_txt = New System.Windows.Forms.TextBox
        Me.OrderDateLabel = New System.Windows.Forms.Label
        Me.RequiredDate_txt = New System.Windows.Forms.TextBox
        Me.RequiredDateLabel = New System.Windows.Forms.Label
        Me.ShippedDate_txt = New System.Windows.Forms.TextBox
        Me.ShippedDateLabel = New System.Windows.Forms.Label
        Me.Freight_txt = New System.Windows.Forms.TextBox
        Me.FreightLabel = New System.Windows.Forms.Label
        Me.ShipName_ = New System.Windows.Forms.TextBox
        Me.ShipToLabel = New System.Windows.Forms.Label
        Me.ShipAddress_txt = New System.Windows.Forms.TextBox
        Me.ShipCity_txt = New System.Windows.Forms.TextBox
        Me.ShipRegion_txt = New System.Windows.Forms.TextBox
        Me.ShipPostalCode_txt = New System.Windows.Forms.TextBox
        Me.ShipCountry_txt = New System.Windows.Forms.TextBox
        Me.Address_txt = New System.Windows.Forms.TextBox
        Me.City_txt = New System.Windows.Forms.TextBox
        Me.Region_ = New System.Windows.Forms.TextBox
        Me.PostalCode_txt = New System.Windows.Forms.TextBox
        Me.Country_txt = New System.Windows.Forms.TextBox
        Me.OrdersSubform = New System.Windows.Forms.DataGrid
        Me.ShipVia = New System.Windows.Forms.GroupBox
        Me.Federal = New System.Windows.Forms.CheckBox
        Me.Speedy = New System.Windows.Forms.CheckBox
        Me.United = New System.Windows.Forms.CheckBox
        Me.Subtotal_txt = New System.Windows.Forms.TextBox
        Me.SubtotalLabel = New System.Windows.Forms.Label
        Me.Total_ = New System.Windows.Forms.TextBox
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.Line57 = New System.Windows.Forms.Label
        Me.Box58 = New System.Windows.Forms.Label
        Me.PrintInvoice = New System.Windows.Forms.Button
        Me.DisplayProducts = New System.Windows.Forms.Button
        Me.ShipVia.SuspendLayout()
        CType(Me.objOrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT OrderID, CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, Shi" & _
        "pVia, Freight, ShipName, ShipAddress, ShipCity, ShipRegion, ShipPostalCode, Ship" & _
        "Country, CompanyName, Address, City, Region, PostalCode, Country FROM [Orders Q" & _
        "ry]"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT  INTO [Orders Qry] (OrderID, CustomerID, EmployeeID, OrderDate, RequiredDa" & _
        "te, ShippedDate, ShipVia, Freight, ShipName, ShipAddress, ShipCity, ShipRegion, ShipPosta" & _
        "lCode, ShipCountry, Address, City, Region, PostalCode, Country ) VALUES (?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OrderID", System.Data.OleDb.OleDbType.[Integer], 0, "OrderID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CustomerID", System.Data.OleDb.OleDbType.VarWChar, 5, "CustomerID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployeeID", System.Data.OleDb.OleDbType.[Integer], 0, "EmployeeID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OrderDate", System.Data.OleDb.OleDbType.DBDate, 0, "OrderDate"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RequiredDate", System.Data.OleDb.OleDbType.DBDate, 0, "RequiredDate"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShippedDate", System.Data.OleDb.OleDbType.DBDate, 0, "ShippedDate"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipVia", System.Data.OleDb.OleDbType.[Integer], 0, "ShipVia"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Freight", System.Data.OleDb.OleDbType.Currency, 0, "Freight"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipName", System.Data.OleDb.OleDbType.VarWChar, 40, "ShipName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipAddress", System.Data.OleDb.OleDbType.VarWChar, 60, "ShipAddress"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipCity", System.Data.OleDb.OleDbType.VarWChar, 15, "ShipCity"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipRegion", System.Data.OleDb.OleDbType.VarWChar, 15, "ShipRegion"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipPostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "ShipPostalCode"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipCountry", System.Data.OleDb.OleDbType.VarWChar, 15, "ShipCountry"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address", System.Data.OleDb.OleDbType.VarWChar, 60, "Address"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("City", System.Data.OleDb.OleDbType.VarWChar, 15, "City"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 15, "Region"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "PostalCode"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE  [Orders Qry] SET CustomerID = ?, EmployeeID = ?, OrderDate = ?, RequiredD" & _
        "ate = ?, ShippedDate = ?, ShipVia = ?, Freight = ?, ShipName = ?, ShipAddress = ?, ShipCity =" & _
        " ?, ShipRegion = ?, ShipPostalCode = ?, ShipCountry = ?, Address = ?, City = ?, " & _
        "Region = ?, PostalCode = ?, Country = ? WHERE (OrderID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CustomerID", System.Data.OleDb.OleDbType.VarWChar, 5, "CustomerID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployeeID", System.Data.OleDb.OleDbType.[Integer], 0, "EmployeeID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OrderDate", System.Data.OleDb.OleDbType.DBDate, 0, "OrderDate"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("RequiredDate", System.Data.OleDb.OleDbType.DBDate, 0, "RequiredDate"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShippedDate", System.Data.OleDb.OleDbType.DBDate, 0, "ShippedDate"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipVia", System.Data.OleDb.OleDbType.[Integer], 0, "ShipVia"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Freight", System.Data.OleDb.OleDbType.Currency, 0, "Freight"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipName", System.Data.OleDb.OleDbType.VarWChar, 40, "ShipName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipAddress", System.Data.OleDb.OleDbType.VarWChar, 60, "ShipAddress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipCity", System.Data.OleDb.OleDbType.VarWChar, 15, "ShipCity"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipRegion", System.Data.OleDb.OleDbType.VarWChar, 15, "ShipRegion"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipPostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "ShipPostalCode"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ShipCountry", System.Data.OleDb.OleDbType.VarWChar, 15, "ShipCountry"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address", System.Data.OleDb.OleDbType.VarWChar, 60, "Address"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("City", System.Data.OleDb.OleDbType.VarWChar, 15, "City"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 15, "Region"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "PostalCode"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OrderID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OrderID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE  FROM [Orders Qry] WHERE (OrderID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OrderID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OrderID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=..\Data\northwind.mdb;Password=;User" & _
        " ID=Admin"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Orders Qry", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("OrderID", "OrderID"), New System.Data.Common.DataColumnMapping("CustomerID", "CustomerID"), New System.Data.Common.DataColumnMapping("EmployeeID", "EmployeeID"), New System.Data.Common.DataColumnMapping("OrderDate", "OrderDate"), New System.Data.Common.DataColumnMapping("RequiredDate", "RequiredDate"), New System.Data.Common.DataColumnMapping("ShippedDate", "ShippedDate"), New System.Data.Common.DataColumnMapping("ShipVia", "ShipVia"), New System.Data.Common.DataColumnMapping("Freight", "Freight"), New System.Data.Common.DataColumnMapping("ShipName", "ShipName"), New System.Data.Common.DataColumnMapping("ShipAddress", "ShipAddress"), New System.Data.Common.DataColumnMapping("ShipCity", "ShipCity"), New System.Data.Common.DataColumnMapping("ShipRegion", "ShipRegion"), New System.Data.Common.DataColumnMapping("ShipPostalCode", "ShipPostalCode"), New System.Data.Common.DataColumnMapping("ShipCountry", "ShipCountry"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("City", "City"), New System.Data.Common.DataColumnMapping("Region", "Region"), New System.Data.Common.DataColumnMapping("PostalCode", "PostalCode"), New System.Data.Common.DataColumnMapping("Country", "Country")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'objOrdersDataSet
        '
        Me.objOrdersDataSet.DataSetName = "OrdersDataSet"
        Me.objOrdersDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'btnUpdate
        '
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUpdate.TabIndex = 104
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(260, 338)
        Me.btnUpdate.Size = New System.Drawing.Size(30, 30)
        Me.btnUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 105
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnAdd.Location = New System.Drawing.Point(229, 338)
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 103
        Me.btnDelete.Enabled = True
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Size = New System.Drawing.Size(30, 30)
        Me.btnDelete.Location = New System.Drawing.Point(291, 338)
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.TabIndex = 102
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.Size = New System.Drawing.Size(30, 30)
        Me.btnRefresh.Location = New System.Drawing.Point(322, 338)
        Me.btnRefresh.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 101
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Size = New System.Drawing.Size(30, 30)
        Me.btnClose.Location = New System.Drawing.Point(353, 338)
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(104, 30)
        Me.lblNavLocation.TabIndex = 9
        Me.lblNavLocation.Text = "No Records"
        Me.lblNavLocation.Location = New System.Drawing.Point(62, 338)
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNavLocation.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnNavFirst.TabIndex = 7
        Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
        Me.btnNavFirst.Location = New System.Drawing.Point(0, 338)
        Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.TabIndex = 8
        Me.btnNavPrev.Image = CType(resources.GetObject("btnNavPrev.Image"), System.Drawing.Image)
        Me.btnNavPrev.Size = New System.Drawing.Size(30, 30)
        Me.btnNavPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavPrev.Location = New System.Drawing.Point(31, 338)
        '
        'btnNavNext
        '
        Me.btnNavNext.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Size = New System.Drawing.Size(30, 30)
        Me.btnNavNext.TabIndex = 10
        Me.btnNavNext.Image = CType(resources.GetObject("btnNavNext.Image"), System.Drawing.Image)
        Me.btnNavNext.Location = New System.Drawing.Point(167, 338)
        Me.btnNavNext.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavLast
        '
        Me.btnNavLast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavLast.Name = "btnNavLast"
        Me.btnNavLast.Size = New System.Drawing.Size(30, 30)
        Me.btnNavLast.TabIndex = 11
        Me.btnNavLast.Image = CType(resources.GetObject("btnNavLast.Image"), System.Drawing.Image)
        Me.btnNavLast.Location = New System.Drawing.Point(198, 338)
        Me.btnNavLast.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'OrderID_txt
        '
        Me.OrderID_txt.AutoSize = False
        Me.OrderID_txt.BackColor = System.Drawing.Color.White
        Me.OrderID_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderID_txt.Size = New System.Drawing.Size(47, 17)
        Me.OrderID_txt.AcceptsReturn = True
        Me.OrderID_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.OrderID_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OrderID_txt.CausesValidation = True
        Me.OrderID_txt.Enabled = True
        Me.OrderID_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OrderID_txt.HideSelection = True
        Me.OrderID_txt.ReadOnly = False
        Me.OrderID_txt.MaxLength = 0
        Me.OrderID_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OrderID_txt.Multiline = True
        Me.OrderID_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OrderID_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.OrderID_txt.TabStop = True
        Me.OrderID_txt.Visible = True
        Me.OrderID_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrderID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.OrderID"))
        Me.OrderID_txt.Location = New System.Drawing.Point(75, 127)
        Me.OrderID_txt.Name = "OrderID_txt"
        Me.OrderID_txt.TabIndex = 201
        Me.OrderID_txt.Text = ""
        '
        'OrderIDLabel
        '
        Me.OrderIDLabel.TabIndex = 202
        Me.OrderIDLabel.Text = "Order ID:"
        Me.OrderIDLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OrderIDLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderIDLabel.Size = New System.Drawing.Size(48, 17)
        Me.OrderIDLabel.Location = New System.Drawing.Point(18, 126)
        Me.OrderIDLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OrderIDLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.OrderIDLabel.Enabled = True
        Me.OrderIDLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OrderIDLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OrderIDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OrderIDLabel.UseMnemonic = True
        Me.OrderIDLabel.Visible = True
        Me.OrderIDLabel.AutoSize = False
        Me.OrderIDLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OrderIDLabel.Name = "OrderIDLabel"
        '
        'CustomerID
        '
        Me.CustomerID.BackColor = System.Drawing.Color.White
        Me.CustomerID.CausesValidation = True
        Me.CustomerID.Cursor = System.Windows.Forms.Cursors.Default
        Me.CustomerID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.CustomerID.Enabled = True
        Me.CustomerID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CustomerID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CustomerID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerID.IntegralHeight = True
        Me.CustomerID.Location = New System.Drawing.Point(70, 3)
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CustomerID.Size = New System.Drawing.Size(227, 17)
        Me.CustomerID.Sorted = False
        Me.CustomerID.TabIndex = 203
        Me.CustomerID.TabStop = True
        Me.CustomerID.Visible = True
        '
        'BillToLabel
        '
        Me.BillToLabel.TabIndex = 204
        Me.BillToLabel.Text = "Bill To:"
        Me.BillToLabel.BackColor = System.Drawing.Color.Transparent
        Me.BillToLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillToLabel.Size = New System.Drawing.Size(46, 16)
        Me.BillToLabel.Location = New System.Drawing.Point(20, 3)
        Me.BillToLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BillToLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BillToLabel.Enabled = True
        Me.BillToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BillToLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BillToLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BillToLabel.UseMnemonic = True
        Me.BillToLabel.Visible = True
        Me.BillToLabel.AutoSize = False
        Me.BillToLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BillToLabel.Name = "BillToLabel"
        '
        'EmployeeID
        '
        Me.EmployeeID.BackColor = System.Drawing.Color.White
        Me.EmployeeID.CausesValidation = True
        Me.EmployeeID.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmployeeID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.EmployeeID.Enabled = True
        Me.EmployeeID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EmployeeID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EmployeeID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeID.IntegralHeight = True
        Me.EmployeeID.Location = New System.Drawing.Point(98, 103)
        Me.EmployeeID.Name = "EmployeeID"
        Me.EmployeeID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmployeeID.Size = New System.Drawing.Size(173, 17)
        Me.EmployeeID.Sorted = False
        Me.EmployeeID.TabIndex = 205
        Me.EmployeeID.TabStop = True
        Me.EmployeeID.Visible = True
        '
        'SalespersonLabel
        '
        Me.SalespersonLabel.TabIndex = 206
        Me.SalespersonLabel.Text = "Salesperson:"
        Me.SalespersonLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SalespersonLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalespersonLabel.Size = New System.Drawing.Size(76, 17)
        Me.SalespersonLabel.Location = New System.Drawing.Point(18, 102)
        Me.SalespersonLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SalespersonLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SalespersonLabel.Enabled = True
        Me.SalespersonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SalespersonLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SalespersonLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SalespersonLabel.UseMnemonic = True
        Me.SalespersonLabel.Visible = True
        Me.SalespersonLabel.AutoSize = False
        Me.SalespersonLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SalespersonLabel.Name = "SalespersonLabel"
        '
        'OrderDate_txt
        '
        Me.OrderDate_txt.AutoSize = False
        Me.OrderDate_txt.BackColor = System.Drawing.Color.White
        Me.OrderDate_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDate_txt.Size = New System.Drawing.Size(65, 17)
        Me.OrderDate_txt.AcceptsReturn = True
        Me.OrderDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.OrderDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OrderDate_txt.CausesValidation = True
        Me.OrderDate_txt.Enabled = True
        Me.OrderDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OrderDate_txt.HideSelection = True
        Me.OrderDate_txt.ReadOnly = False
        Me.OrderDate_txt.MaxLength = 0
        Me.OrderDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OrderDate_txt.Multiline = True
        Me.OrderDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OrderDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.OrderDate_txt.TabStop = True
        Me.OrderDate_txt.Visible = True
        Me.OrderDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OrderDate_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.OrderDate"))
        Me.OrderDate_txt.Location = New System.Drawing.Point(214, 127)
        Me.OrderDate_txt.Name = "OrderDate_txt"
        Me.OrderDate_txt.TabIndex = 207
        Me.OrderDate_txt.Text = ""
        '
        'OrderDateLabel
        '
        Me.OrderDateLabel.TabIndex = 208
        Me.OrderDateLabel.Text = "Order Date:"
        Me.OrderDateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OrderDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderDateLabel.Size = New System.Drawing.Size(60, 17)
        Me.OrderDateLabel.Location = New System.Drawing.Point(152, 126)
        Me.OrderDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OrderDateLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.OrderDateLabel.Enabled = True
        Me.OrderDateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OrderDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OrderDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OrderDateLabel.UseMnemonic = True
        Me.OrderDateLabel.Visible = True
        Me.OrderDateLabel.AutoSize = False
        Me.OrderDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OrderDateLabel.Name = "OrderDateLabel"
        '
        'RequiredDate_txt
        '
        Me.RequiredDate_txt.AutoSize = False
        Me.RequiredDate_txt.BackColor = System.Drawing.Color.White
        Me.RequiredDate_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequiredDate_txt.Size = New System.Drawing.Size(65, 17)
        Me.RequiredDate_txt.AcceptsReturn = True
        Me.RequiredDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RequiredDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RequiredDate_txt.CausesValidation = True
        Me.RequiredDate_txt.Enabled = True
        Me.RequiredDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RequiredDate_txt.HideSelection = True
        Me.RequiredDate_txt.ReadOnly = False
        Me.RequiredDate_txt.MaxLength = 0
        Me.RequiredDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RequiredDate_txt.Multiline = True
        Me.RequiredDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RequiredDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.RequiredDate_txt.TabStop = True
        Me.RequiredDate_txt.Visible = True
        Me.RequiredDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RequiredDate_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.RequiredDate"))
        Me.RequiredDate_txt.Location = New System.Drawing.Point(365, 127)
        Me.RequiredDate_txt.Name = "RequiredDate_txt"
        Me.RequiredDate_txt.TabIndex = 209
        Me.RequiredDate_txt.Text = ""
        '
        'RequiredDateLabel
        '
        Me.RequiredDateLabel.TabIndex = 210
        Me.RequiredDateLabel.Text = "Required Date:"
        Me.RequiredDateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RequiredDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequiredDateLabel.Size = New System.Drawing.Size(77, 17)
        Me.RequiredDateLabel.Location = New System.Drawing.Point(286, 126)
        Me.RequiredDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RequiredDateLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RequiredDateLabel.Enabled = True
        Me.RequiredDateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RequiredDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RequiredDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RequiredDateLabel.UseMnemonic = True
        Me.RequiredDateLabel.Visible = True
        Me.RequiredDateLabel.AutoSize = False
        Me.RequiredDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RequiredDateLabel.Name = "RequiredDateLabel"
        '
        'ShippedDate_txt
        '
        Me.ShippedDate_txt.AutoSize = False
        Me.ShippedDate_txt.BackColor = System.Drawing.Color.White
        Me.ShippedDate_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippedDate_txt.Size = New System.Drawing.Size(65, 17)
        Me.ShippedDate_txt.AcceptsReturn = True
        Me.ShippedDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShippedDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShippedDate_txt.CausesValidation = True
        Me.ShippedDate_txt.Enabled = True
        Me.ShippedDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShippedDate_txt.HideSelection = True
        Me.ShippedDate_txt.ReadOnly = False
        Me.ShippedDate_txt.MaxLength = 0
        Me.ShippedDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShippedDate_txt.Multiline = True
        Me.ShippedDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippedDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShippedDate_txt.TabStop = True
        Me.ShippedDate_txt.Visible = True
        Me.ShippedDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShippedDate_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShippedDate"))
        Me.ShippedDate_txt.Location = New System.Drawing.Point(509, 127)
        Me.ShippedDate_txt.Name = "ShippedDate_txt"
        Me.ShippedDate_txt.TabIndex = 211
        Me.ShippedDate_txt.Text = ""
        '
        'ShippedDateLabel
        '
        Me.ShippedDateLabel.TabIndex = 212
        Me.ShippedDateLabel.Text = "Shipped Date:"
        Me.ShippedDateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShippedDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippedDateLabel.Size = New System.Drawing.Size(73, 17)
        Me.ShippedDateLabel.Location = New System.Drawing.Point(434, 126)
        Me.ShippedDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShippedDateLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShippedDateLabel.Enabled = True
        Me.ShippedDateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ShippedDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShippedDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShippedDateLabel.UseMnemonic = True
        Me.ShippedDateLabel.Visible = True
        Me.ShippedDateLabel.AutoSize = False
        Me.ShippedDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShippedDateLabel.Name = "ShippedDateLabel"
        '
        'Freight_txt
        '
        Me.Freight_txt.AutoSize = False
        Me.Freight_txt.BackColor = System.Drawing.Color.White
        Me.Freight_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Freight_txt.Size = New System.Drawing.Size(67, 17)
        Me.Freight_txt.AcceptsReturn = True
        Me.Freight_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Freight_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Freight_txt.CausesValidation = True
        Me.Freight_txt.Enabled = True
        Me.Freight_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Freight_txt.HideSelection = True
        Me.Freight_txt.ReadOnly = False
        Me.Freight_txt.MaxLength = 0
        Me.Freight_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Freight_txt.Multiline = True
        Me.Freight_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Freight_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Freight_txt.TabStop = True
        Me.Freight_txt.Visible = True
        Me.Freight_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Freight_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.Freight"))
        Me.Freight_txt.Location = New System.Drawing.Point(482, 245)
        Me.Freight_txt.Name = "Freight_txt"
        Me.Freight_txt.TabIndex = 213
        Me.Freight_txt.Text = ""
        '
        'FreightLabel
        '
        Me.FreightLabel.TabIndex = 214
        Me.FreightLabel.Text = "Freight"
        Me.FreightLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FreightLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreightLabel.Size = New System.Drawing.Size(54, 17)
        Me.FreightLabel.Location = New System.Drawing.Point(419, 245)
        Me.FreightLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FreightLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.FreightLabel.Enabled = True
        Me.FreightLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FreightLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FreightLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FreightLabel.UseMnemonic = True
        Me.FreightLabel.Visible = True
        Me.FreightLabel.AutoSize = False
        Me.FreightLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FreightLabel.Name = "FreightLabel"
        '
        'ShipName_
        '
        Me.ShipName_.AutoSize = False
        Me.ShipName_.BackColor = System.Drawing.Color.White
        Me.ShipName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipName_.Size = New System.Drawing.Size(227, 17)
        Me.ShipName_.AcceptsReturn = True
        Me.ShipName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShipName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipName_.CausesValidation = True
        Me.ShipName_.Enabled = True
        Me.ShipName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShipName_.HideSelection = True
        Me.ShipName_.ReadOnly = False
        Me.ShipName_.MaxLength = 0
        Me.ShipName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShipName_.Multiline = True
        Me.ShipName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShipName_.TabStop = True
        Me.ShipName_.Visible = True
        Me.ShipName_.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShipName"))
        Me.ShipName_.Location = New System.Drawing.Point(365, 3)
        Me.ShipName_.Name = "ShipName_"
        Me.ShipName_.TabIndex = 215
        Me.ShipName_.Text = ""
        '
        'ShipToLabel
        '
        Me.ShipToLabel.TabIndex = 216
        Me.ShipToLabel.Text = "Ship To:"
        Me.ShipToLabel.BackColor = System.Drawing.Color.Transparent
        Me.ShipToLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipToLabel.Size = New System.Drawing.Size(54, 16)
        Me.ShipToLabel.Location = New System.Drawing.Point(309, 3)
        Me.ShipToLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipToLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShipToLabel.Enabled = True
        Me.ShipToLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ShipToLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShipToLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipToLabel.UseMnemonic = True
        Me.ShipToLabel.Visible = True
        Me.ShipToLabel.AutoSize = False
        Me.ShipToLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipToLabel.Name = "ShipToLabel"
        '
        'ShipAddress_txt
        '
        Me.ShipAddress_txt.AutoSize = False
        Me.ShipAddress_txt.BackColor = System.Drawing.Color.White
        Me.ShipAddress_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipAddress_txt.Size = New System.Drawing.Size(227, 24)
        Me.ShipAddress_txt.AcceptsReturn = True
        Me.ShipAddress_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShipAddress_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipAddress_txt.CausesValidation = True
        Me.ShipAddress_txt.Enabled = True
        Me.ShipAddress_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShipAddress_txt.HideSelection = True
        Me.ShipAddress_txt.ReadOnly = False
        Me.ShipAddress_txt.MaxLength = 0
        Me.ShipAddress_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShipAddress_txt.Multiline = True
        Me.ShipAddress_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipAddress_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShipAddress_txt.TabStop = True
        Me.ShipAddress_txt.Visible = True
        Me.ShipAddress_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipAddress_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShipAddress"))
        Me.ShipAddress_txt.Location = New System.Drawing.Point(365, 24)
        Me.ShipAddress_txt.Name = "ShipAddress_txt"
        Me.ShipAddress_txt.TabIndex = 217
        Me.ShipAddress_txt.Text = ""
        '
        'ShipCity_txt
        '
        Me.ShipCity_txt.AutoSize = False
        Me.ShipCity_txt.BackColor = System.Drawing.Color.White
        Me.ShipCity_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipCity_txt.Size = New System.Drawing.Size(83, 17)
        Me.ShipCity_txt.AcceptsReturn = True
        Me.ShipCity_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShipCity_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipCity_txt.CausesValidation = True
        Me.ShipCity_txt.Enabled = True
        Me.ShipCity_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShipCity_txt.HideSelection = True
        Me.ShipCity_txt.ReadOnly = False
        Me.ShipCity_txt.MaxLength = 0
        Me.ShipCity_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShipCity_txt.Multiline = True
        Me.ShipCity_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipCity_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShipCity_txt.TabStop = True
        Me.ShipCity_txt.Visible = True
        Me.ShipCity_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipCity_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShipCity"))
        Me.ShipCity_txt.Location = New System.Drawing.Point(365, 56)
        Me.ShipCity_txt.Name = "ShipCity_txt"
        Me.ShipCity_txt.TabIndex = 218
        Me.ShipCity_txt.Text = ""
        '
        'ShipRegion_txt
        '
        Me.ShipRegion_txt.AutoSize = False
        Me.ShipRegion_txt.BackColor = System.Drawing.Color.White
        Me.ShipRegion_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipRegion_txt.Size = New System.Drawing.Size(72, 17)
        Me.ShipRegion_txt.AcceptsReturn = True
        Me.ShipRegion_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShipRegion_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipRegion_txt.CausesValidation = True
        Me.ShipRegion_txt.Enabled = True
        Me.ShipRegion_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShipRegion_txt.HideSelection = True
        Me.ShipRegion_txt.ReadOnly = False
        Me.ShipRegion_txt.MaxLength = 0
        Me.ShipRegion_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShipRegion_txt.Multiline = True
        Me.ShipRegion_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipRegion_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShipRegion_txt.TabStop = True
        Me.ShipRegion_txt.Visible = True
        Me.ShipRegion_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipRegion_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShipRegion"))
        Me.ShipRegion_txt.Location = New System.Drawing.Point(453, 56)
        Me.ShipRegion_txt.Name = "ShipRegion_txt"
        Me.ShipRegion_txt.TabIndex = 219
        Me.ShipRegion_txt.Text = ""
        '
        'ShipPostalCode_txt
        '
        Me.ShipPostalCode_txt.AutoSize = False
        Me.ShipPostalCode_txt.BackColor = System.Drawing.Color.White
        Me.ShipPostalCode_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipPostalCode_txt.Size = New System.Drawing.Size(63, 17)
        Me.ShipPostalCode_txt.AcceptsReturn = True
        Me.ShipPostalCode_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShipPostalCode_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipPostalCode_txt.CausesValidation = True
        Me.ShipPostalCode_txt.Enabled = True
        Me.ShipPostalCode_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShipPostalCode_txt.HideSelection = True
        Me.ShipPostalCode_txt.ReadOnly = False
        Me.ShipPostalCode_txt.MaxLength = 0
        Me.ShipPostalCode_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShipPostalCode_txt.Multiline = True
        Me.ShipPostalCode_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipPostalCode_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShipPostalCode_txt.TabStop = True
        Me.ShipPostalCode_txt.Visible = True
        Me.ShipPostalCode_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipPostalCode_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShipPostalCode"))
        Me.ShipPostalCode_txt.Location = New System.Drawing.Point(530, 56)
        Me.ShipPostalCode_txt.Name = "ShipPostalCode_txt"
        Me.ShipPostalCode_txt.TabIndex = 220
        Me.ShipPostalCode_txt.Text = ""
        '
        'ShipCountry_txt
        '
        Me.ShipCountry_txt.AutoSize = False
        Me.ShipCountry_txt.BackColor = System.Drawing.Color.White
        Me.ShipCountry_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipCountry_txt.Size = New System.Drawing.Size(109, 17)
        Me.ShipCountry_txt.AcceptsReturn = True
        Me.ShipCountry_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ShipCountry_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipCountry_txt.CausesValidation = True
        Me.ShipCountry_txt.Enabled = True
        Me.ShipCountry_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShipCountry_txt.HideSelection = True
        Me.ShipCountry_txt.ReadOnly = False
        Me.ShipCountry_txt.MaxLength = 0
        Me.ShipCountry_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShipCountry_txt.Multiline = True
        Me.ShipCountry_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShipCountry_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ShipCountry_txt.TabStop = True
        Me.ShipCountry_txt.Visible = True
        Me.ShipCountry_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShipCountry_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.ShipCountry"))
        Me.ShipCountry_txt.Location = New System.Drawing.Point(482, 77)
        Me.ShipCountry_txt.Name = "ShipCountry_txt"
        Me.ShipCountry_txt.TabIndex = 221
        Me.ShipCountry_txt.Text = ""
        '
        'Address_txt
        '
        Me.Address_txt.AutoSize = False
        Me.Address_txt.BackColor = System.Drawing.Color.White
        Me.Address_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_txt.Size = New System.Drawing.Size(227, 24)
        Me.Address_txt.AcceptsReturn = True
        Me.Address_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Address_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Address_txt.CausesValidation = True
        Me.Address_txt.Enabled = True
        Me.Address_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Address_txt.HideSelection = True
        Me.Address_txt.ReadOnly = False
        Me.Address_txt.MaxLength = 0
        Me.Address_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Address_txt.Multiline = True
        Me.Address_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Address_txt.TabStop = True
        Me.Address_txt.Visible = True
        Me.Address_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.Address"))
        Me.Address_txt.Location = New System.Drawing.Point(75, 24)
        Me.Address_txt.Name = "Address_txt"
        Me.Address_txt.TabIndex = 222
        Me.Address_txt.Text = ""
        '
        'City_txt
        '
        Me.City_txt.AutoSize = False
        Me.City_txt.BackColor = System.Drawing.Color.White
        Me.City_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.City_txt.Size = New System.Drawing.Size(83, 17)
        Me.City_txt.AcceptsReturn = True
        Me.City_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.City_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.City_txt.CausesValidation = True
        Me.City_txt.Enabled = True
        Me.City_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.City_txt.HideSelection = True
        Me.City_txt.ReadOnly = False
        Me.City_txt.MaxLength = 0
        Me.City_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.City_txt.Multiline = True
        Me.City_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.City_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.City_txt.TabStop = True
        Me.City_txt.Visible = True
        Me.City_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.City_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.City"))
        Me.City_txt.Location = New System.Drawing.Point(75, 56)
        Me.City_txt.Name = "City_txt"
        Me.City_txt.TabIndex = 223
        Me.City_txt.Text = ""
        '
        'Region_
        '
        Me.Region_.AutoSize = False
        Me.Region_.BackColor = System.Drawing.Color.White
        Me.Region_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Region_.Size = New System.Drawing.Size(72, 17)
        Me.Region_.AcceptsReturn = True
        Me.Region_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Region_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Region_.CausesValidation = True
        Me.Region_.Enabled = True
        Me.Region_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Region_.HideSelection = True
        Me.Region_.ReadOnly = False
        Me.Region_.MaxLength = 0
        Me.Region_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Region_.Multiline = True
        Me.Region_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Region_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Region_.TabStop = True
        Me.Region_.Visible = True
        Me.Region_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Region_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.Region"))
        Me.Region_.Location = New System.Drawing.Point(158, 56)
        Me.Region_.Name = "Region_"
        Me.Region_.TabIndex = 224
        Me.Region_.Text = ""
        '
        'PostalCode_txt
        '
        Me.PostalCode_txt.AutoSize = False
        Me.PostalCode_txt.BackColor = System.Drawing.Color.White
        Me.PostalCode_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCode_txt.Size = New System.Drawing.Size(63, 17)
        Me.PostalCode_txt.AcceptsReturn = True
        Me.PostalCode_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.PostalCode_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostalCode_txt.CausesValidation = True
        Me.PostalCode_txt.Enabled = True
        Me.PostalCode_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostalCode_txt.HideSelection = True
        Me.PostalCode_txt.ReadOnly = False
        Me.PostalCode_txt.MaxLength = 0
        Me.PostalCode_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PostalCode_txt.Multiline = True
        Me.PostalCode_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostalCode_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PostalCode_txt.TabStop = True
        Me.PostalCode_txt.Visible = True
        Me.PostalCode_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCode_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.PostalCode"))
        Me.PostalCode_txt.Location = New System.Drawing.Point(235, 56)
        Me.PostalCode_txt.Name = "PostalCode_txt"
        Me.PostalCode_txt.TabIndex = 225
        Me.PostalCode_txt.Text = ""
        '
        'Country_txt
        '
        Me.Country_txt.AutoSize = False
        Me.Country_txt.BackColor = System.Drawing.Color.White
        Me.Country_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Country_txt.Size = New System.Drawing.Size(109, 17)
        Me.Country_txt.AcceptsReturn = True
        Me.Country_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Country_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Country_txt.CausesValidation = True
        Me.Country_txt.Enabled = True
        Me.Country_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Country_txt.HideSelection = True
        Me.Country_txt.ReadOnly = False
        Me.Country_txt.MaxLength = 0
        Me.Country_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Country_txt.Multiline = True
        Me.Country_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Country_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Country_txt.TabStop = True
        Me.Country_txt.Visible = True
        Me.Country_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Country_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objOrdersDataSet, "Orders Qry.Country"))
        Me.Country_txt.Location = New System.Drawing.Point(189, 77)
        Me.Country_txt.Name = "Country_txt"
        Me.Country_txt.TabIndex = 226
        Me.Country_txt.Text = ""
        '
        'OrdersSubform
        '
        Me.OrdersSubform.Location = New System.Drawing.Point(23, 147)
        Me.OrdersSubform.Size = New System.Drawing.Size(570, 75)
        Me.OrdersSubform.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OrdersSubform.Name = "OrdersSubform"
        Me.OrdersSubform.TabIndex = 227
        '
        'ShipVia
        '
        Me.ShipVia.Controls.Add(Me.Federal)
        Me.ShipVia.Controls.Add(Me.Speedy)
        Me.ShipVia.Controls.Add(Me.United)
        Me.ShipVia.TabIndex = 228
        Me.ShipVia.Text = "Ship Via:"
        Me.ShipVia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShipVia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShipVia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipVia.Size = New System.Drawing.Size(297, 29)
        Me.ShipVia.Location = New System.Drawing.Point(303, 93)
        Me.ShipVia.Enabled = True
        Me.ShipVia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ShipVia.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShipVia.Visible = True
        Me.ShipVia.Name = "ShipVia"
        '
        'Federal
        '
        Me.Federal.Text = "Federal"
        Me.Federal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Federal.BackColor = System.Drawing.SystemColors.Control
        Me.Federal.Cursor = System.Windows.Forms.Cursors.Default
        Me.Federal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Federal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Federal.Location = New System.Drawing.Point(211, 8)
        Me.Federal.Name = "Federal"
        Me.Federal.Size = New System.Drawing.Size(95, 16)
        Me.Federal.TabIndex = 229
        Me.Federal.TabStop = True
        Me.Federal.Visible = True
        '
        'Speedy
        '
        Me.Speedy.Text = "Speedy"
        Me.Speedy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Speedy.BackColor = System.Drawing.SystemColors.Control
        Me.Speedy.Cursor = System.Windows.Forms.Cursors.Default
        Me.Speedy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Speedy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speedy.Location = New System.Drawing.Point(27, 9)
        Me.Speedy.Name = "Speedy"
        Me.Speedy.Size = New System.Drawing.Size(90, 16)
        Me.Speedy.TabIndex = 230
        Me.Speedy.TabStop = True
        Me.Speedy.Visible = True
        '
        'United
        '
        Me.United.Text = "United"
        Me.United.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.United.BackColor = System.Drawing.SystemColors.Control
        Me.United.Cursor = System.Windows.Forms.Cursors.Default
        Me.United.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.United.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.United.Location = New System.Drawing.Point(122, 9)
        Me.United.Name = "United"
        Me.United.Size = New System.Drawing.Size(90, 16)
        Me.United.TabIndex = 231
        Me.United.TabStop = True
        Me.United.Visible = True
        '
        'Subtotal_txt
        '
        Me.Subtotal_txt.AutoSize = False
        Me.Subtotal_txt.BackColor = System.Drawing.Color.White
        Me.Subtotal_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subtotal_txt.Size = New System.Drawing.Size(67, 20)
        Me.Subtotal_txt.AcceptsReturn = True
        Me.Subtotal_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Subtotal_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Subtotal_txt.CausesValidation = True
        Me.Subtotal_txt.Enabled = True
        Me.Subtotal_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Subtotal_txt.HideSelection = True
        Me.Subtotal_txt.ReadOnly = False
        Me.Subtotal_txt.MaxLength = 0
        Me.Subtotal_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Subtotal_txt.Multiline = True
        Me.Subtotal_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Subtotal_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Subtotal_txt.TabStop = True
        Me.Subtotal_txt.Visible = True
        Me.Subtotal_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Subtotal_txt.Location = New System.Drawing.Point(482, 226)
        Me.Subtotal_txt.Name = "Subtotal_txt"
        Me.Subtotal_txt.TabIndex = 232
        Me.Subtotal_txt.Text = ""
        '
        'SubtotalLabel
        '
        Me.SubtotalLabel.TabIndex = 233
        Me.SubtotalLabel.Text = "Subtotal:"
        Me.SubtotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubtotalLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtotalLabel.Size = New System.Drawing.Size(54, 16)
        Me.SubtotalLabel.Location = New System.Drawing.Point(419, 226)
        Me.SubtotalLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SubtotalLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.SubtotalLabel.Enabled = True
        Me.SubtotalLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SubtotalLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SubtotalLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SubtotalLabel.UseMnemonic = True
        Me.SubtotalLabel.Visible = True
        Me.SubtotalLabel.AutoSize = False
        Me.SubtotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SubtotalLabel.Name = "SubtotalLabel"
        '
        'Total_
        '
        Me.Total_.AutoSize = False
        Me.Total_.BackColor = System.Drawing.Color.White
        Me.Total_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_.Size = New System.Drawing.Size(67, 20)
        Me.Total_.AcceptsReturn = True
        Me.Total_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Total_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Total_.CausesValidation = True
        Me.Total_.Enabled = True
        Me.Total_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Total_.HideSelection = True
        Me.Total_.ReadOnly = False
        Me.Total_.MaxLength = 0
        Me.Total_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Total_.Multiline = True
        Me.Total_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Total_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Total_.TabStop = True
        Me.Total_.Visible = True
        Me.Total_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_.Location = New System.Drawing.Point(482, 268)
        Me.Total_.Name = "Total_"
        Me.Total_.TabIndex = 234
        Me.Total_.Text = ""
        '
        'TotalLabel
        '
        Me.TotalLabel.TabIndex = 235
        Me.TotalLabel.Text = "Total:"
        Me.TotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Size = New System.Drawing.Size(54, 16)
        Me.TotalLabel.Location = New System.Drawing.Point(419, 268)
        Me.TotalLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TotalLabel.Enabled = True
        Me.TotalLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TotalLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalLabel.UseMnemonic = True
        Me.TotalLabel.Visible = True
        Me.TotalLabel.AutoSize = False
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalLabel.Name = "TotalLabel"
        '
        'Line57
        '
        Me.Line57.TabIndex = 236
        Me.Line57.Text = ""
        Me.Line57.BackColor = System.Drawing.SystemColors.Control
        Me.Line57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line57.Size = New System.Drawing.Size(67, 24)
        Me.Line57.Location = New System.Drawing.Point(482, 268)
        Me.Line57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Line57.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Line57.Enabled = True
        Me.Line57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Line57.UseMnemonic = True
        Me.Line57.Visible = True
        Me.Line57.AutoSize = False
        Me.Line57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Line57.Name = "Line57"
        '
        'Box58
        '
        Me.Box58.BackColor = System.Drawing.SystemColors.Control
        Me.Box58.Name = "Box58"
        Me.Box58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Box58.Size = New System.Drawing.Size(181, 64)
        Me.Box58.Location = New System.Drawing.Point(411, 223)
        Me.Box58.TabIndex = 236
        '
        'PrintInvoice
        '
        Me.PrintInvoice.Text = "Print Invoice"
        Me.PrintInvoice.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PrintInvoice.BackColor = System.Drawing.SystemColors.Control
        Me.PrintInvoice.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintInvoice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PrintInvoice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintInvoice.Size = New System.Drawing.Size(108, 24)
        Me.PrintInvoice.Location = New System.Drawing.Point(284, 240)
        Me.PrintInvoice.Name = "PrintInvoice"
        Me.PrintInvoice.TabIndex = 237
        Me.PrintInvoice.TabStop = True
        Me.PrintInvoice.Visible = True
        '
        'DisplayProducts
        '
        Me.DisplayProducts.Text = "Display products of the month"
        Me.DisplayProducts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DisplayProducts.BackColor = System.Drawing.SystemColors.Control
        Me.DisplayProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.DisplayProducts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisplayProducts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayProducts.Size = New System.Drawing.Size(174, 24)
        Me.DisplayProducts.Location = New System.Drawing.Point(56, 240)
        Me.DisplayProducts.Name = "DisplayProducts"
        Me.DisplayProducts.TabIndex = 238
        Me.DisplayProducts.TabStop = True
        Me.DisplayProducts.Visible = True
        '
        'Orders
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(594, 366)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.SubtotalLabel)
        Me.Controls.Add(Me.FreightLabel)
        Me.Controls.Add(Me.ShipToLabel)
        Me.Controls.Add(Me.ShippedDateLabel)
        Me.Controls.Add(Me.RequiredDateLabel)
        Me.Controls.Add(Me.OrderDateLabel)
        Me.Controls.Add(Me.SalespersonLabel)
        Me.Controls.Add(Me.BillToLabel)
        Me.Controls.Add(Me.OrderIDLabel)
        Me.Controls.Add(Me.OrderID_txt)
        Me.Controls.Add(Me.CustomerID)
        Me.Controls.Add(Me.EmployeeID)
        Me.Controls.Add(Me.OrderDate_txt)
        Me.Controls.Add(Me.RequiredDate_txt)
        Me.Controls.Add(Me.ShippedDate_txt)
        Me.Controls.Add(Me.Freight_txt)
        Me.Controls.Add(Me.ShipName_)
        Me.Controls.Add(Me.ShipAddress_txt)
        Me.Controls.Add(Me.ShipCity_txt)
        Me.Controls.Add(Me.ShipRegion_txt)
        Me.Controls.Add(Me.ShipPostalCode_txt)
        Me.Controls.Add(Me.ShipCountry_txt)
        Me.Controls.Add(Me.Address_txt)
        Me.Controls.Add(Me.City_txt)
        Me.Controls.Add(Me.Region_)
        Me.Controls.Add(Me.PostalCode_txt)
        Me.Controls.Add(Me.Country_txt)
        Me.Controls.Add(Me.OrdersSubform)
        Me.Controls.Add(Me.ShipVia)
        Me.Controls.Add(Me.Subtotal_txt)
        Me.Controls.Add(Me.Total_)
        Me.Controls.Add(Me.Line57)
        Me.Controls.Add(Me.PrintInvoice)
        Me.Controls.Add(Me.DisplayProducts)
        Me.Controls.Add(Me.Box58)
        Me.Controls.Add(Me.btnNavFirst)
        Me.Controls.Add(Me.lblNavLocation)
        Me.Controls.Add(Me.btnNavLast)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnNavPrev)
        Me.Controls.Add(Me.btnNavNext)
        Me.Name = "Orders"
        Me.Text = "Orders"
        Me.ShipVia.ResumeLayout(False)
        CType(Me.objOrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
