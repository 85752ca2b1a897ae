Partial Class Customers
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
	Friend WithEvents objCustomersDataSet As Global.northwind.northwind.CustomersDataSet
	Friend WithEvents lblNavLocation As System.Windows.Forms.Label
	Friend WithEvents btnNavFirst As System.Windows.Forms.Button
	Friend WithEvents btnNavLast As System.Windows.Forms.Button
	Friend WithEvents btnNavNext As System.Windows.Forms.Button
	Friend WithEvents btnNavPrev As System.Windows.Forms.Button
	Friend WithEvents CustomersLabel As System.Windows.Forms.Label
	Friend WithEvents CustomerID_txt As System.Windows.Forms.TextBox
	Friend WithEvents CustomerIDLabel As System.Windows.Forms.Label
	Friend WithEvents CompanyName_ As System.Windows.Forms.TextBox
	Friend WithEvents CompanyNameLabel As System.Windows.Forms.Label
	Friend WithEvents ContactName_ As System.Windows.Forms.TextBox
	Friend WithEvents ContactNameLabel As System.Windows.Forms.Label
	Friend WithEvents ContactTitle_txt As System.Windows.Forms.TextBox
	Friend WithEvents TitleLabel As System.Windows.Forms.Label
	Friend WithEvents Address_txt As System.Windows.Forms.TextBox
	Friend WithEvents AddressLabel As System.Windows.Forms.Label
	Friend WithEvents City_txt As System.Windows.Forms.TextBox
	Friend WithEvents CityLabel As System.Windows.Forms.Label
	Friend WithEvents Region_ As System.Windows.Forms.TextBox
	Friend WithEvents RegionLabel As System.Windows.Forms.Label
	Friend WithEvents PostalCode_txt As System.Windows.Forms.TextBox
	Friend WithEvents PostalCodeLabel As System.Windows.Forms.Label
	Friend WithEvents Phone_txt As System.Windows.Forms.TextBox
	Friend WithEvents PhoneLabel As System.Windows.Forms.Label
	Friend WithEvents Fax_txt As System.Windows.Forms.TextBox
	Friend WithEvents FaxLabel As System.Windows.Forms.Label
	Friend WithEvents Country As System.Windows.Forms.ComboBox
	Friend WithEvents CountryLabel As System.Windows.Forms.Label
	Friend WithEvents FormHeader_ As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Customers))
		Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
		Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
		Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
		Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
		Me.objCustomersDataSet = New Global.northwind.northwind.CustomersDataSet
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
		Me.CustomersLabel = New System.Windows.Forms.Label
		Me.CustomerID_txt = New System.Windows.Forms.TextBox
		Me.CustomerIDLabel = New System.Windows.Forms.Label
		Me.CompanyName_ = New System.Windows.Forms.TextBox
		Me.CompanyNameLabel = New System.Windows.Forms.Label
		Me.ContactName_ = New System.Windows.Forms.TextBox
		Me.ContactNameLabel = New System.Windows.Forms.Label
		Me.ContactTitle_txt = New System.Windows.Forms.TextBox
		Me.TitleLabel = New System.Windows.Forms.Label
		Me.Address_txt = New System.Windows.Forms.TextBox
		Me.AddressLabel = New System.Windows.Forms.Label
		Me.City_txt = New System.Windows.Forms.TextBox
		Me.CityLabel = New System.Windows.Forms.Label
		Me.Region_ = New System.Windows.Forms.TextBox
		Me.RegionLabel = New System.Windows.Forms.Label
		Me.PostalCode_txt = New System.Windows.Forms.TextBox
		Me.PostalCodeLabel = New System.Windows.Forms.Label
		Me.Phone_txt = New System.Windows.Forms.TextBox
		Me.PhoneLabel = New System.Windows.Forms.Label
		Me.Fax_txt = New System.Windows.Forms.TextBox
		Me.FaxLabel = New System.Windows.Forms.Label
		Me.Country = New System.Windows.Forms.ComboBox
		Me.CountryLabel = New System.Windows.Forms.Label
		Me.FormHeader_ = New System.Windows.Forms.Label
		Me.FormHeader_.TabIndex = 199
		Me.FormHeader_.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.FormHeader_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.FormHeader_.Location = New System.Drawing.Point(1, 0)
		Me.FormHeader_.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.FormHeader_.Size = New System.Drawing.Size(538, 40)
		Me.FormHeader_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		CType(Me.objCustomersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'OleDbSelectCommand1
		'
		Me.OleDbSelectCommand1.CommandText = "SELECT CustomerID, CompanyName, ContactName, ContactTitle, Address, City, Region" & _
			", PostalCode, Country, Phone, Fax FROM Customers"
		Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
		'
		'OleDbInsertCommand1
		'
		Me.OleDbInsertCommand1.CommandText = "INSERT  INTO Customers (CustomerID, CompanyName, ContactName, ContactTitle, Addre" & _
			"ss, City, Region, PostalCode, Country, Phone, Fax ) VALUES (?, ?, ?, ?, ?, ?, ?," & _
			" ?, ?, ?, ?)"
		Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CustomerID", System.Data.OleDb.OleDbType.VarWChar, 5, "CustomerID"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompanyName", System.Data.OleDb.OleDbType.VarWChar, 40, "CompanyName"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ContactName", System.Data.OleDb.OleDbType.VarWChar, 30, "ContactName"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ContactTitle", System.Data.OleDb.OleDbType.VarWChar, 30, "ContactTitle"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address", System.Data.OleDb.OleDbType.VarWChar, 60, "Address"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("City", System.Data.OleDb.OleDbType.VarWChar, 15, "City"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 15, "Region"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "PostalCode"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Phone", System.Data.OleDb.OleDbType.VarWChar, 24, "Phone"))
		Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fax", System.Data.OleDb.OleDbType.VarWChar, 24, "Fax"))
		'
		'OleDbUpdateCommand1
		'
		Me.OleDbUpdateCommand1.CommandText = "UPDATE  Customers SET CompanyName = ?, ContactName = ?, ContactTitle = ?, Address" & _
			" = ?, City = ?, Region = ?, PostalCode = ?, Country = ?, Phone = ?, Fax = ? WHER" & _
			"E (CustomerID = ?)"
		Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompanyName", System.Data.OleDb.OleDbType.VarWChar, 40, "CompanyName"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ContactName", System.Data.OleDb.OleDbType.VarWChar, 30, "ContactName"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ContactTitle", System.Data.OleDb.OleDbType.VarWChar, 30, "ContactTitle"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address", System.Data.OleDb.OleDbType.VarWChar, 60, "Address"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("City", System.Data.OleDb.OleDbType.VarWChar, 15, "City"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 15, "Region"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "PostalCode"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Phone", System.Data.OleDb.OleDbType.VarWChar, 24, "Phone"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Fax", System.Data.OleDb.OleDbType.VarWChar, 24, "Fax"))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CustomerID", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CustomerID", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbDeleteCommand1
		'
		Me.OleDbDeleteCommand1.CommandText = "DELETE  FROM Customers WHERE (CustomerID = ?)"
		Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
		Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CustomerID", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CustomerID", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbConnection1
		'
		Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=..\Data\northwind.mdb;Password=;User " & _
			"ID=Admin"
		'
		'OleDbDataAdapter1
		'
		Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
		Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
		Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
		Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Customers", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CustomerID", "CustomerID"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("ContactName", "ContactName"), New System.Data.Common.DataColumnMapping("ContactTitle", "ContactTitle"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("City", "City"), New System.Data.Common.DataColumnMapping("Region", "Region"), New System.Data.Common.DataColumnMapping("PostalCode", "PostalCode"), New System.Data.Common.DataColumnMapping("Country", "Country"), New System.Data.Common.DataColumnMapping("Phone", "Phone"), New System.Data.Common.DataColumnMapping("Fax", "Fax")})})
		Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
		'
		'objCustomersDataSet
		'
		Me.objCustomersDataSet.DataSetName = "CustomersDataSet"
		Me.objCustomersDataSet.Locale = New System.Globalization.CultureInfo("en-US")
		'
		'CustomersLabel
		'
		Me.CustomersLabel.TabIndex = 201
		Me.CustomersLabel.Text = "Customers"
		Me.CustomersLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CustomersLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CustomersLabel.Size = New System.Drawing.Size(95, 26)
		Me.CustomersLabel.Location = New System.Drawing.Point(78, 8)
		Me.CustomersLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CustomersLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.CustomersLabel.Enabled = True
		Me.CustomersLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.CustomersLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CustomersLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CustomersLabel.UseMnemonic = True
		Me.CustomersLabel.Visible = True
		Me.CustomersLabel.AutoSize = False
		Me.CustomersLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CustomersLabel.Name = "CustomersLabel"
		'
		'CustomerID_txt
		'
		Me.CustomerID_txt.AutoSize = False
		Me.CustomerID_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.CustomerID_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CustomerID_txt.Size = New System.Drawing.Size(59, 17)
		Me.CustomerID_txt.AcceptsReturn = True
		Me.CustomerID_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.CustomerID_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CustomerID_txt.CausesValidation = True
		Me.CustomerID_txt.Enabled = True
		Me.CustomerID_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.CustomerID_txt.HideSelection = True
		Me.CustomerID_txt.ReadOnly = False
		Me.CustomerID_txt.MaxLength = 0
		Me.CustomerID_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CustomerID_txt.Multiline = True
		Me.CustomerID_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CustomerID_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.CustomerID_txt.TabStop = True
		Me.CustomerID_txt.Visible = True
		Me.CustomerID_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CustomerID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.CustomerID"))
		Me.CustomerID_txt.Location = New System.Drawing.Point(183, 49)
		Me.CustomerID_txt.Name = "CustomerID_txt"
		Me.CustomerID_txt.TabIndex = 202
		Me.CustomerID_txt.Text = ""
		'
		'CustomerIDLabel
		'
		Me.CustomerIDLabel.TabIndex = 203
		Me.CustomerIDLabel.Text = "Customer ID:"
		Me.CustomerIDLabel.BackColor = System.Drawing.SystemColors.Control
		Me.CustomerIDLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CustomerIDLabel.Size = New System.Drawing.Size(82, 19)
		Me.CustomerIDLabel.Location = New System.Drawing.Point(91, 49)
		Me.CustomerIDLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CustomerIDLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.CustomerIDLabel.Enabled = True
		Me.CustomerIDLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.CustomerIDLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CustomerIDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CustomerIDLabel.UseMnemonic = True
		Me.CustomerIDLabel.Visible = True
		Me.CustomerIDLabel.AutoSize = False
		Me.CustomerIDLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CustomerIDLabel.Name = "CustomerIDLabel"
		'
		'CompanyName_
		'
		Me.CompanyName_.AutoSize = False
		Me.CompanyName_.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.CompanyName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CompanyName_.Size = New System.Drawing.Size(236, 17)
		Me.CompanyName_.AcceptsReturn = True
		Me.CompanyName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.CompanyName_.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CompanyName_.CausesValidation = True
		Me.CompanyName_.Enabled = True
		Me.CompanyName_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.CompanyName_.HideSelection = True
		Me.CompanyName_.ReadOnly = False
		Me.CompanyName_.MaxLength = 0
		Me.CompanyName_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CompanyName_.Multiline = True
		Me.CompanyName_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CompanyName_.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.CompanyName_.TabStop = True
		Me.CompanyName_.Visible = True
		Me.CompanyName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CompanyName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.CompanyName"))
		Me.CompanyName_.Location = New System.Drawing.Point(183, 81)
		Me.CompanyName_.Name = "CompanyName_"
		Me.CompanyName_.TabIndex = 204
		Me.CompanyName_.Text = ""
		'
		'CompanyNameLabel
		'
		Me.CompanyNameLabel.TabIndex = 205
		Me.CompanyNameLabel.Text = "Company Name:"
		Me.CompanyNameLabel.BackColor = System.Drawing.SystemColors.Control
		Me.CompanyNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CompanyNameLabel.Size = New System.Drawing.Size(100, 19)
		Me.CompanyNameLabel.Location = New System.Drawing.Point(73, 81)
		Me.CompanyNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CompanyNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.CompanyNameLabel.Enabled = True
		Me.CompanyNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.CompanyNameLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CompanyNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CompanyNameLabel.UseMnemonic = True
		Me.CompanyNameLabel.Visible = True
		Me.CompanyNameLabel.AutoSize = False
		Me.CompanyNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CompanyNameLabel.Name = "CompanyNameLabel"
		'
		'ContactName_
		'
		Me.ContactName_.AutoSize = False
		Me.ContactName_.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.ContactName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ContactName_.Size = New System.Drawing.Size(125, 17)
		Me.ContactName_.AcceptsReturn = True
		Me.ContactName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.ContactName_.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.ContactName_.CausesValidation = True
		Me.ContactName_.Enabled = True
		Me.ContactName_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.ContactName_.HideSelection = True
		Me.ContactName_.ReadOnly = False
		Me.ContactName_.MaxLength = 0
		Me.ContactName_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ContactName_.Multiline = True
		Me.ContactName_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ContactName_.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.ContactName_.TabStop = True
		Me.ContactName_.Visible = True
		Me.ContactName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ContactName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.ContactName"))
		Me.ContactName_.Location = New System.Drawing.Point(183, 111)
		Me.ContactName_.Name = "ContactName_"
		Me.ContactName_.TabIndex = 206
		Me.ContactName_.Text = ""
		'
		'ContactNameLabel
		'
		Me.ContactNameLabel.TabIndex = 207
		Me.ContactNameLabel.Text = "Contact Name:"
		Me.ContactNameLabel.BackColor = System.Drawing.SystemColors.Control
		Me.ContactNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ContactNameLabel.Size = New System.Drawing.Size(93, 19)
		Me.ContactNameLabel.Location = New System.Drawing.Point(80, 111)
		Me.ContactNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.ContactNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.ContactNameLabel.Enabled = True
		Me.ContactNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ContactNameLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.ContactNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ContactNameLabel.UseMnemonic = True
		Me.ContactNameLabel.Visible = True
		Me.ContactNameLabel.AutoSize = False
		Me.ContactNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ContactNameLabel.Name = "ContactNameLabel"
		'
		'ContactTitle_txt
		'
		Me.ContactTitle_txt.AutoSize = False
		Me.ContactTitle_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.ContactTitle_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ContactTitle_txt.Size = New System.Drawing.Size(129, 17)
		Me.ContactTitle_txt.AcceptsReturn = True
		Me.ContactTitle_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.ContactTitle_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.ContactTitle_txt.CausesValidation = True
		Me.ContactTitle_txt.Enabled = True
		Me.ContactTitle_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.ContactTitle_txt.HideSelection = True
		Me.ContactTitle_txt.ReadOnly = False
		Me.ContactTitle_txt.MaxLength = 0
		Me.ContactTitle_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ContactTitle_txt.Multiline = True
		Me.ContactTitle_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ContactTitle_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.ContactTitle_txt.TabStop = True
		Me.ContactTitle_txt.Visible = True
		Me.ContactTitle_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ContactTitle_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.ContactTitle"))
		Me.ContactTitle_txt.Location = New System.Drawing.Point(384, 111)
		Me.ContactTitle_txt.Name = "ContactTitle_txt"
		Me.ContactTitle_txt.TabIndex = 208
		Me.ContactTitle_txt.Text = ""
		'
		'TitleLabel
		'
		Me.TitleLabel.TabIndex = 209
		Me.TitleLabel.Text = "Title:"
		Me.TitleLabel.BackColor = System.Drawing.SystemColors.Control
		Me.TitleLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TitleLabel.Size = New System.Drawing.Size(38, 19)
		Me.TitleLabel.Location = New System.Drawing.Point(336, 111)
		Me.TitleLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.TitleLabel.Enabled = True
		Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TitleLabel.UseMnemonic = True
		Me.TitleLabel.Visible = True
		Me.TitleLabel.AutoSize = False
		Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TitleLabel.Name = "TitleLabel"
		'
		'Address_txt
		'
		Me.Address_txt.AutoSize = False
		Me.Address_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.Address_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Address_txt.Size = New System.Drawing.Size(190, 27)
		Me.Address_txt.AcceptsReturn = True
		Me.Address_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Address_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Address_txt.CausesValidation = True
		Me.Address_txt.Enabled = True
		Me.Address_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Address_txt.HideSelection = True
		Me.Address_txt.ReadOnly = False
		Me.Address_txt.MaxLength = 0
		Me.Address_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Address_txt.Multiline = True
		Me.Address_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Address_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Address_txt.TabStop = True
		Me.Address_txt.Visible = True
		Me.Address_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Address_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.Address"))
		Me.Address_txt.Location = New System.Drawing.Point(183, 145)
		Me.Address_txt.Name = "Address_txt"
		Me.Address_txt.TabIndex = 210
		Me.Address_txt.Text = ""
		'
		'AddressLabel
		'
		Me.AddressLabel.TabIndex = 211
		Me.AddressLabel.Text = "Address:"
		Me.AddressLabel.BackColor = System.Drawing.SystemColors.Control
		Me.AddressLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AddressLabel.Size = New System.Drawing.Size(58, 19)
		Me.AddressLabel.Location = New System.Drawing.Point(115, 145)
		Me.AddressLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AddressLabel.Enabled = True
		Me.AddressLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.AddressLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.AddressLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AddressLabel.UseMnemonic = True
		Me.AddressLabel.Visible = True
		Me.AddressLabel.AutoSize = False
		Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.AddressLabel.Name = "AddressLabel"
		'
		'City_txt
		'
		Me.City_txt.AutoSize = False
		Me.City_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.City_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.City_txt.Size = New System.Drawing.Size(68, 17)
		Me.City_txt.AcceptsReturn = True
		Me.City_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.City_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.City_txt.CausesValidation = True
		Me.City_txt.Enabled = True
		Me.City_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.City_txt.HideSelection = True
		Me.City_txt.ReadOnly = False
		Me.City_txt.MaxLength = 0
		Me.City_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.City_txt.Multiline = True
		Me.City_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.City_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.City_txt.TabStop = True
		Me.City_txt.Visible = True
		Me.City_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.City_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.City"))
		Me.City_txt.Location = New System.Drawing.Point(183, 185)
		Me.City_txt.Name = "City_txt"
		Me.City_txt.TabIndex = 212
		Me.City_txt.Text = ""
		'
		'CityLabel
		'
		Me.CityLabel.TabIndex = 213
		Me.CityLabel.Text = "City:"
		Me.CityLabel.BackColor = System.Drawing.SystemColors.Control
		Me.CityLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CityLabel.Size = New System.Drawing.Size(34, 19)
		Me.CityLabel.Location = New System.Drawing.Point(139, 185)
		Me.CityLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CityLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.CityLabel.Enabled = True
		Me.CityLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.CityLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CityLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CityLabel.UseMnemonic = True
		Me.CityLabel.Visible = True
		Me.CityLabel.AutoSize = False
		Me.CityLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CityLabel.Name = "CityLabel"
		'
		'Region_
		'
		Me.Region_.AutoSize = False
		Me.Region_.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.Region_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Region_.Size = New System.Drawing.Size(47, 17)
		Me.Region_.AcceptsReturn = True
		Me.Region_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Region_.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Region_.CausesValidation = True
		Me.Region_.Enabled = True
		Me.Region_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Region_.HideSelection = True
		Me.Region_.ReadOnly = False
		Me.Region_.MaxLength = 0
		Me.Region_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Region_.Multiline = True
		Me.Region_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Region_.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Region_.TabStop = True
		Me.Region_.Visible = True
		Me.Region_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Region_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.Region"))
		Me.Region_.Location = New System.Drawing.Point(384, 185)
		Me.Region_.Name = "Region_"
		Me.Region_.TabIndex = 214
		Me.Region_.Text = ""
		'
		'RegionLabel
		'
		Me.RegionLabel.TabIndex = 215
		Me.RegionLabel.Text = "Region:"
		Me.RegionLabel.BackColor = System.Drawing.SystemColors.Control
		Me.RegionLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RegionLabel.Size = New System.Drawing.Size(53, 19)
		Me.RegionLabel.Location = New System.Drawing.Point(321, 185)
		Me.RegionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.RegionLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.RegionLabel.Enabled = True
		Me.RegionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.RegionLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.RegionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RegionLabel.UseMnemonic = True
		Me.RegionLabel.Visible = True
		Me.RegionLabel.AutoSize = False
		Me.RegionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.RegionLabel.Name = "RegionLabel"
		'
		'PostalCode_txt
		'
		Me.PostalCode_txt.AutoSize = False
		Me.PostalCode_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.PostalCode_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PostalCode_txt.Size = New System.Drawing.Size(75, 17)
		Me.PostalCode_txt.AcceptsReturn = True
		Me.PostalCode_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.PostalCode_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.PostalCode_txt.CausesValidation = True
		Me.PostalCode_txt.Enabled = True
		Me.PostalCode_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.PostalCode_txt.HideSelection = True
		Me.PostalCode_txt.ReadOnly = False
		Me.PostalCode_txt.MaxLength = 0
		Me.PostalCode_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PostalCode_txt.Multiline = True
		Me.PostalCode_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PostalCode_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.PostalCode_txt.TabStop = True
		Me.PostalCode_txt.Visible = True
		Me.PostalCode_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PostalCode_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.PostalCode"))
		Me.PostalCode_txt.Location = New System.Drawing.Point(183, 208)
		Me.PostalCode_txt.Name = "PostalCode_txt"
		Me.PostalCode_txt.TabIndex = 216
		Me.PostalCode_txt.Text = ""
		'
		'PostalCodeLabel
		'
		Me.PostalCodeLabel.TabIndex = 217
		Me.PostalCodeLabel.Text = "Postal Code:"
		Me.PostalCodeLabel.BackColor = System.Drawing.SystemColors.Control
		Me.PostalCodeLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PostalCodeLabel.Size = New System.Drawing.Size(81, 19)
		Me.PostalCodeLabel.Location = New System.Drawing.Point(92, 208)
		Me.PostalCodeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.PostalCodeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.PostalCodeLabel.Enabled = True
		Me.PostalCodeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.PostalCodeLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.PostalCodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PostalCodeLabel.UseMnemonic = True
		Me.PostalCodeLabel.Visible = True
		Me.PostalCodeLabel.AutoSize = False
		Me.PostalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PostalCodeLabel.Name = "PostalCodeLabel"
		'
		'Phone_txt
		'
		Me.Phone_txt.AutoSize = False
		Me.Phone_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.Phone_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Phone_txt.Size = New System.Drawing.Size(78, 17)
		Me.Phone_txt.AcceptsReturn = True
		Me.Phone_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Phone_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Phone_txt.CausesValidation = True
		Me.Phone_txt.Enabled = True
		Me.Phone_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Phone_txt.HideSelection = True
		Me.Phone_txt.ReadOnly = False
		Me.Phone_txt.MaxLength = 0
		Me.Phone_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Phone_txt.Multiline = True
		Me.Phone_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Phone_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Phone_txt.TabStop = True
		Me.Phone_txt.Visible = True
		Me.Phone_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Phone_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.Phone"))
		Me.Phone_txt.Location = New System.Drawing.Point(183, 241)
		Me.Phone_txt.Name = "Phone_txt"
		Me.Phone_txt.TabIndex = 218
		Me.Phone_txt.Text = ""
		'
		'PhoneLabel
		'
		Me.PhoneLabel.TabIndex = 219
		Me.PhoneLabel.Text = "Phone:"
		Me.PhoneLabel.BackColor = System.Drawing.SystemColors.Control
		Me.PhoneLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PhoneLabel.Size = New System.Drawing.Size(49, 19)
		Me.PhoneLabel.Location = New System.Drawing.Point(124, 241)
		Me.PhoneLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.PhoneLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.PhoneLabel.Enabled = True
		Me.PhoneLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.PhoneLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.PhoneLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PhoneLabel.UseMnemonic = True
		Me.PhoneLabel.Visible = True
		Me.PhoneLabel.AutoSize = False
		Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PhoneLabel.Name = "PhoneLabel"
		'
		'Fax_txt
		'
		Me.Fax_txt.AutoSize = False
		Me.Fax_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.Fax_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Fax_txt.Size = New System.Drawing.Size(78, 17)
		Me.Fax_txt.AcceptsReturn = True
		Me.Fax_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Fax_txt.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Fax_txt.CausesValidation = True
		Me.Fax_txt.Enabled = True
		Me.Fax_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Fax_txt.HideSelection = True
		Me.Fax_txt.ReadOnly = False
		Me.Fax_txt.MaxLength = 0
		Me.Fax_txt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Fax_txt.Multiline = True
		Me.Fax_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Fax_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Fax_txt.TabStop = True
		Me.Fax_txt.Visible = True
		Me.Fax_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Fax_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomersDataSet, "Customers.Fax"))
		Me.Fax_txt.Location = New System.Drawing.Point(384, 241)
		Me.Fax_txt.Name = "Fax_txt"
		Me.Fax_txt.TabIndex = 220
		Me.Fax_txt.Text = ""
		'
		'FaxLabel
		'
		Me.FaxLabel.TabIndex = 221
		Me.FaxLabel.Text = "Fax:"
		Me.FaxLabel.BackColor = System.Drawing.SystemColors.Control
		Me.FaxLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FaxLabel.Size = New System.Drawing.Size(33, 19)
		Me.FaxLabel.Location = New System.Drawing.Point(341, 241)
		Me.FaxLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.FaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.FaxLabel.Enabled = True
		Me.FaxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.FaxLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.FaxLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FaxLabel.UseMnemonic = True
		Me.FaxLabel.Visible = True
		Me.FaxLabel.AutoSize = False
		Me.FaxLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FaxLabel.Name = "FaxLabel"
		'
		'Country
		'
		Me.Country.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
		Me.Country.CausesValidation = True
		Me.Country.Cursor = System.Windows.Forms.Cursors.Default
		Me.Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
		Me.Country.Enabled = True
		Me.Country.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Country.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Country.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Country.IntegralHeight = True
		Me.Country.Location = New System.Drawing.Point(384, 208)
		Me.Country.Name = "Country"
		Me.Country.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Country.Size = New System.Drawing.Size(96, 19)
		Me.Country.Sorted = False
		Me.Country.TabIndex = 222
		Me.Country.TabStop = True
		Me.Country.Visible = True
		'
		'CountryLabel
		'
		Me.CountryLabel.TabIndex = 223
		Me.CountryLabel.Text = "Country:"
		Me.CountryLabel.BackColor = System.Drawing.SystemColors.Control
		Me.CountryLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CountryLabel.Size = New System.Drawing.Size(56, 19)
		Me.CountryLabel.Location = New System.Drawing.Point(318, 208)
		Me.CountryLabel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.CountryLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.CountryLabel.Enabled = True
		Me.CountryLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.CountryLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CountryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CountryLabel.UseMnemonic = True
		Me.CountryLabel.Visible = True
		Me.CountryLabel.AutoSize = False
		Me.CountryLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CountryLabel.Name = "CountryLabel"
		'
		'btnNavFirst
		'
		Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnNavFirst.Name = "btnNavFirst"
		Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
		Me.btnNavFirst.TabIndex = 7
		Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
		Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnNavFirst.Location = New System.Drawing.Point(0, 312)
		'
		'btnNavPrev
		'
		Me.btnNavPrev.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnNavPrev.Name = "btnNavPrev"
		Me.btnNavPrev.TabIndex = 8
		Me.btnNavPrev.Image = CType(resources.GetObject("btnNavPrev.Image"), System.Drawing.Image)
		Me.btnNavPrev.Size = New System.Drawing.Size(30, 30)
		Me.btnNavPrev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnNavPrev.Location = New System.Drawing.Point(31, 312)
		'
		'lblNavLocation
		'
		Me.lblNavLocation.BackColor = System.Drawing.Color.White
		Me.lblNavLocation.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblNavLocation.Name = "lblNavLocation"
		Me.lblNavLocation.Size = New System.Drawing.Size(104, 30)
		Me.lblNavLocation.TabIndex = 9
		Me.lblNavLocation.Text = "No Records"
		Me.lblNavLocation.Location = New System.Drawing.Point(62, 312)
		Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblNavLocation.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'btnNavNext
		'
		Me.btnNavNext.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnNavNext.Name = "btnNavNext"
		Me.btnNavNext.Size = New System.Drawing.Size(30, 30)
		Me.btnNavNext.TabIndex = 10
		Me.btnNavNext.Image = CType(resources.GetObject("btnNavNext.Image"), System.Drawing.Image)
		Me.btnNavNext.Location = New System.Drawing.Point(167, 312)
		Me.btnNavNext.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'btnNavLast
		'
		Me.btnNavLast.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnNavLast.Name = "btnNavLast"
		Me.btnNavLast.Size = New System.Drawing.Size(30, 30)
		Me.btnNavLast.TabIndex = 11
		Me.btnNavLast.Image = CType(resources.GetObject("btnNavLast.Image"), System.Drawing.Image)
		Me.btnNavLast.Location = New System.Drawing.Point(198, 312)
		Me.btnNavLast.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'btnClose
		'
		Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnClose.Name = "btnClose"
		Me.btnClose.TabIndex = 101
		Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
		Me.btnClose.Size = New System.Drawing.Size(30, 30)
		Me.btnClose.Location = New System.Drawing.Point(353, 312)
		Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'btnRefresh
		'
		Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnRefresh.Name = "btnRefresh"
		Me.btnRefresh.TabIndex = 102
		Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
		Me.btnRefresh.Size = New System.Drawing.Size(30, 30)
		Me.btnRefresh.Location = New System.Drawing.Point(322, 312)
		Me.btnRefresh.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'btnDelete
		'
		Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnDelete.Name = "btnDelete"
		Me.btnDelete.TabIndex = 103
		Me.btnDelete.Enabled = True
		Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
		Me.btnDelete.Size = New System.Drawing.Size(30, 30)
		Me.btnDelete.Location = New System.Drawing.Point(291, 312)
		Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'btnUpdate
		'
		Me.btnUpdate.Name = "btnUpdate"
		Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnUpdate.TabIndex = 104
		Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
		Me.btnUpdate.Location = New System.Drawing.Point(260, 312)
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
		Me.btnAdd.Location = New System.Drawing.Point(229, 312)
		Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
		'
		'Customers
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(538, 341)
		Me.Controls.Add(CountryLabel)
		Me.Controls.Add(FaxLabel)
		Me.Controls.Add(PhoneLabel)
		Me.Controls.Add(PostalCodeLabel)
		Me.Controls.Add(RegionLabel)
		Me.Controls.Add(CityLabel)
		Me.Controls.Add(AddressLabel)
		Me.Controls.Add(TitleLabel)
		Me.Controls.Add(ContactNameLabel)
		Me.Controls.Add(CompanyNameLabel)
		Me.Controls.Add(CustomerIDLabel)
		Me.Controls.Add(CustomersLabel)
		Me.Controls.Add(CustomerID_txt)
		Me.Controls.Add(CompanyName_)
		Me.Controls.Add(ContactName_)
		Me.Controls.Add(ContactTitle_txt)
		Me.Controls.Add(Address_txt)
		Me.Controls.Add(City_txt)
		Me.Controls.Add(Region_)
		Me.Controls.Add(PostalCode_txt)
		Me.Controls.Add(Phone_txt)
		Me.Controls.Add(Fax_txt)
		Me.Controls.Add(Country)
		Me.Controls.Add(btnNavFirst)
		Me.Controls.Add(lblNavLocation)
		Me.Controls.Add(btnNavLast)
		Me.Controls.Add(btnDelete)
		Me.Controls.Add(btnUpdate)
		Me.Controls.Add(btnAdd)
		Me.Controls.Add(btnRefresh)
		Me.Controls.Add(btnClose)
		Me.Controls.Add(btnNavPrev)
		Me.Controls.Add(btnNavNext)
		Me.Controls.Add(FormHeader_)
		Me.Name = "Customers"
		Me.Text = "Customers"
		CType(Me.objCustomersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
