Option Strict Off
Option Explicit On
Partial Class Suppliers
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Suppliers))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.objSuppliersDataSet = New Global.northwind.northwind.SuppliersDataSet()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblNavLocation = New System.Windows.Forms.Label()
        Me.btnNavFirst = New System.Windows.Forms.Button()
        Me.btnNavLast = New System.Windows.Forms.Button()
        Me.btnNavNext = New System.Windows.Forms.Button()
        Me.btnNavPrev = New System.Windows.Forms.Button()
        Me.SupplierID_txt = New System.Windows.Forms.TextBox()
        Me.SupplierIDLabel = New System.Windows.Forms.Label()
        Me.CompanyName_ = New System.Windows.Forms.TextBox()
        Me.CompanyNameLabel = New System.Windows.Forms.Label()
        Me.ContactName_ = New System.Windows.Forms.TextBox()
        Me.ContactNameLabel = New System.Windows.Forms.Label()
        Me.ContactTitle_txt = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Address_txt = New System.Windows.Forms.TextBox()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.City_txt = New System.Windows.Forms.TextBox()
        Me.CityLabel = New System.Windows.Forms.Label()
        Me.Region_ = New System.Windows.Forms.TextBox()
        Me.RegionLabel = New System.Windows.Forms.Label()
        Me.PostalCode_txt = New System.Windows.Forms.TextBox()
        Me.PostalCodeLabel = New System.Windows.Forms.Label()
        Me.Country_txt = New System.Windows.Forms.TextBox()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.Phone_txt = New System.Windows.Forms.TextBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.Fax_txt = New System.Windows.Forms.TextBox()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.HomePage_txt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ReviewProducts = New System.Windows.Forms.Button()
        Me.AddProducts = New System.Windows.Forms.Button()
        CType(Me.objSuppliersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT SupplierID, CompanyName, ContactName, ContactTitle, Address, City, Region," & _
            " PostalCode, Country, Phone, Fax, HomePage FROM Suppliers"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT  INTO Suppliers (SupplierID, CompanyName, ContactName, ContactTitle, Addre" & _
            "ss, City, Region, PostalCode, Country, Phone, Fax, HomePage ) VALUES (?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SupplierID", System.Data.OleDb.OleDbType.[Integer], 0, "SupplierID"))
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
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HomePage", System.Data.OleDb.OleDbType.VarWChar, 0, "HomePage"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE  Suppliers SET CompanyName = ?, ContactName = ?, ContactTitle = ?, Address" & _
            " = ?, City = ?, Region = ?, PostalCode = ?, Country = ?, Phone = ?, Fax = ?, Hom" & _
            "ePage = ? WHERE (SupplierID = ?)"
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
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HomePage", System.Data.OleDb.OleDbType.VarWChar, 0, "HomePage"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SupplierID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SupplierID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE  FROM Suppliers WHERE (SupplierID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SupplierID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SupplierID", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Suppliers", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SupplierID", "SupplierID"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("ContactName", "ContactName"), New System.Data.Common.DataColumnMapping("ContactTitle", "ContactTitle"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("City", "City"), New System.Data.Common.DataColumnMapping("Region", "Region"), New System.Data.Common.DataColumnMapping("PostalCode", "PostalCode"), New System.Data.Common.DataColumnMapping("Country", "Country"), New System.Data.Common.DataColumnMapping("Phone", "Phone"), New System.Data.Common.DataColumnMapping("Fax", "Fax"), New System.Data.Common.DataColumnMapping("HomePage", "HomePage")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'objSuppliersDataSet
        '
        Me.objSuppliersDataSet.DataSetName = "SuppliersDataSet"
        Me.objSuppliersDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'SupplierID_txt
        '
        Me.SupplierID_txt.AutoSize = False
        Me.SupplierID_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupplierID_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierID_txt.Size = New System.Drawing.Size(67, 17)
        Me.SupplierID_txt.AcceptsReturn = True
        Me.SupplierID_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.SupplierID_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SupplierID_txt.CausesValidation = True
        Me.SupplierID_txt.Enabled = True
        Me.SupplierID_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SupplierID_txt.HideSelection = True
        Me.SupplierID_txt.ReadOnly = False
        Me.SupplierID_txt.MaxLength = 0
        Me.SupplierID_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SupplierID_txt.MultiLine = True
        Me.SupplierID_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SupplierID_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.SupplierID_txt.TabStop = True
        Me.SupplierID_txt.Visible = True
        Me.SupplierID_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SupplierID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.SupplierID"))
        Me.SupplierID_txt.Location = New System.Drawing.Point(174, 5)
        Me.SupplierID_txt.Name = "SupplierID_txt"
        Me.SupplierID_txt.TabIndex = 201
        Me.SupplierID_txt.Text = ""
        '
        'SupplierIDLabel
        '
        Me.SupplierIDLabel.TabIndex = 202
        Me.SupplierIDLabel.Text = "Supplier ID:"
        Me.SupplierIDLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SupplierIDLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierIDLabel.Size = New System.Drawing.Size(76, 19)
        Me.SupplierIDLabel.Location = New System.Drawing.Point(90, 5)
        Me.SupplierIDLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SupplierIDLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.SupplierIDLabel.Enabled = True
        Me.SupplierIDLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SupplierIDLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SupplierIDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SupplierIDLabel.UseMnemonic = True
        Me.SupplierIDLabel.Visible = True
        Me.SupplierIDLabel.AutoSize = False
        Me.SupplierIDLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SupplierIDLabel.Name = "SupplierIDLabel"
        '
        'CompanyName_
        '
        Me.CompanyName_.AutoSize = False
        Me.CompanyName_.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.CompanyName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyName_.Size = New System.Drawing.Size(221, 17)
        Me.CompanyName_.AcceptsReturn = True
        Me.CompanyName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CompanyName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyName_.CausesValidation = True
        Me.CompanyName_.Enabled = True
        Me.CompanyName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompanyName_.HideSelection = True
        Me.CompanyName_.ReadOnly = False
        Me.CompanyName_.MaxLength = 0
        Me.CompanyName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CompanyName_.MultiLine = True
        Me.CompanyName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanyName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.CompanyName_.TabStop = True
        Me.CompanyName_.Visible = True
        Me.CompanyName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompanyName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.CompanyName"))
        Me.CompanyName_.Location = New System.Drawing.Point(174, 30)
        Me.CompanyName_.Name = "CompanyName_"
        Me.CompanyName_.TabIndex = 203
        Me.CompanyName_.Text = ""
        '
        'CompanyNameLabel
        '
        Me.CompanyNameLabel.TabIndex = 204
        Me.CompanyNameLabel.Text = "Company Name:"
        Me.CompanyNameLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CompanyNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameLabel.Size = New System.Drawing.Size(100, 19)
        Me.CompanyNameLabel.Location = New System.Drawing.Point(66, 30)
        Me.CompanyNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.CompanyNameLabel.Enabled = True
        Me.CompanyNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.ContactName_.Size = New System.Drawing.Size(163, 17)
        Me.ContactName_.AcceptsReturn = True
        Me.ContactName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ContactName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ContactName_.CausesValidation = True
        Me.ContactName_.Enabled = True
        Me.ContactName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContactName_.HideSelection = True
        Me.ContactName_.ReadOnly = False
        Me.ContactName_.MaxLength = 0
        Me.ContactName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ContactName_.MultiLine = True
        Me.ContactName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContactName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ContactName_.TabStop = True
        Me.ContactName_.Visible = True
        Me.ContactName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ContactName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.ContactName"))
        Me.ContactName_.Location = New System.Drawing.Point(174, 61)
        Me.ContactName_.Name = "ContactName_"
        Me.ContactName_.TabIndex = 205
        Me.ContactName_.Text = ""
        '
        'ContactNameLabel
        '
        Me.ContactNameLabel.TabIndex = 206
        Me.ContactNameLabel.Text = "Contact Name:"
        Me.ContactNameLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ContactNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactNameLabel.Size = New System.Drawing.Size(93, 19)
        Me.ContactNameLabel.Location = New System.Drawing.Point(73, 61)
        Me.ContactNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ContactNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ContactNameLabel.Enabled = True
        Me.ContactNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.ContactTitle_txt.Size = New System.Drawing.Size(144, 17)
        Me.ContactTitle_txt.AcceptsReturn = True
        Me.ContactTitle_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ContactTitle_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ContactTitle_txt.CausesValidation = True
        Me.ContactTitle_txt.Enabled = True
        Me.ContactTitle_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ContactTitle_txt.HideSelection = True
        Me.ContactTitle_txt.ReadOnly = False
        Me.ContactTitle_txt.MaxLength = 0
        Me.ContactTitle_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ContactTitle_txt.MultiLine = True
        Me.ContactTitle_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ContactTitle_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ContactTitle_txt.TabStop = True
        Me.ContactTitle_txt.Visible = True
        Me.ContactTitle_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ContactTitle_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.ContactTitle"))
        Me.ContactTitle_txt.Location = New System.Drawing.Point(416, 61)
        Me.ContactTitle_txt.Name = "ContactTitle_txt"
        Me.ContactTitle_txt.TabIndex = 207
        Me.ContactTitle_txt.Text = ""
        '
        'TitleLabel
        '
        Me.TitleLabel.TabIndex = 208
        Me.TitleLabel.Text = "Title:"
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Control
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Size = New System.Drawing.Size(38, 19)
        Me.TitleLabel.Location = New System.Drawing.Point(369, 61)
        Me.TitleLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TitleLabel.Enabled = True
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Address_txt.Size = New System.Drawing.Size(247, 27)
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
        Me.Address_txt.MultiLine = True
        Me.Address_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Address_txt.TabStop = True
        Me.Address_txt.Visible = True
        Me.Address_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Address_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.Address"))
        Me.Address_txt.Location = New System.Drawing.Point(174, 93)
        Me.Address_txt.Name = "Address_txt"
        Me.Address_txt.TabIndex = 209
        Me.Address_txt.Text = ""
        '
        'AddressLabel
        '
        Me.AddressLabel.TabIndex = 210
        Me.AddressLabel.Text = "Address:"
        Me.AddressLabel.BackColor = System.Drawing.SystemColors.Control
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Size = New System.Drawing.Size(58, 19)
        Me.AddressLabel.Location = New System.Drawing.Point(108, 93)
        Me.AddressLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.AddressLabel.Enabled = True
        Me.AddressLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.City_txt.Size = New System.Drawing.Size(67, 17)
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
        Me.City_txt.MultiLine = True
        Me.City_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.City_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.City_txt.TabStop = True
        Me.City_txt.Visible = True
        Me.City_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.City_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.City"))
        Me.City_txt.Location = New System.Drawing.Point(174, 133)
        Me.City_txt.Name = "City_txt"
        Me.City_txt.TabIndex = 211
        Me.City_txt.Text = ""
        '
        'CityLabel
        '
        Me.CityLabel.TabIndex = 212
        Me.CityLabel.Text = "City:"
        Me.CityLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CityLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Size = New System.Drawing.Size(34, 19)
        Me.CityLabel.Location = New System.Drawing.Point(132, 133)
        Me.CityLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CityLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.CityLabel.Enabled = True
        Me.CityLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Region_.Size = New System.Drawing.Size(67, 17)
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
        Me.Region_.MultiLine = True
        Me.Region_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Region_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Region_.TabStop = True
        Me.Region_.Visible = True
        Me.Region_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Region_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.Region"))
        Me.Region_.Location = New System.Drawing.Point(388, 133)
        Me.Region_.Name = "Region_"
        Me.Region_.TabIndex = 213
        Me.Region_.Text = ""
        '
        'RegionLabel
        '
        Me.RegionLabel.TabIndex = 214
        Me.RegionLabel.Text = "Region:"
        Me.RegionLabel.BackColor = System.Drawing.SystemColors.Control
        Me.RegionLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegionLabel.Size = New System.Drawing.Size(53, 19)
        Me.RegionLabel.Location = New System.Drawing.Point(326, 133)
        Me.RegionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegionLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.RegionLabel.Enabled = True
        Me.RegionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.PostalCode_txt.Size = New System.Drawing.Size(67, 17)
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
        Me.PostalCode_txt.MultiLine = True
        Me.PostalCode_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostalCode_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PostalCode_txt.TabStop = True
        Me.PostalCode_txt.Visible = True
        Me.PostalCode_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PostalCode_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.PostalCode"))
        Me.PostalCode_txt.Location = New System.Drawing.Point(174, 157)
        Me.PostalCode_txt.Name = "PostalCode_txt"
        Me.PostalCode_txt.TabIndex = 215
        Me.PostalCode_txt.Text = ""
        '
        'PostalCodeLabel
        '
        Me.PostalCodeLabel.TabIndex = 216
        Me.PostalCodeLabel.Text = "Postal Code:"
        Me.PostalCodeLabel.BackColor = System.Drawing.SystemColors.Control
        Me.PostalCodeLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeLabel.Size = New System.Drawing.Size(81, 19)
        Me.PostalCodeLabel.Location = New System.Drawing.Point(85, 157)
        Me.PostalCodeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostalCodeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PostalCodeLabel.Enabled = True
        Me.PostalCodeLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PostalCodeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PostalCodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostalCodeLabel.UseMnemonic = True
        Me.PostalCodeLabel.Visible = True
        Me.PostalCodeLabel.AutoSize = False
        Me.PostalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PostalCodeLabel.Name = "PostalCodeLabel"
        '
        'Country_txt
        '
        Me.Country_txt.AutoSize = False
        Me.Country_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Country_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Country_txt.Size = New System.Drawing.Size(67, 17)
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
        Me.Country_txt.MultiLine = True
        Me.Country_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Country_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Country_txt.TabStop = True
        Me.Country_txt.Visible = True
        Me.Country_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Country_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.Country"))
        Me.Country_txt.Location = New System.Drawing.Point(388, 157)
        Me.Country_txt.Name = "Country_txt"
        Me.Country_txt.TabIndex = 217
        Me.Country_txt.Text = ""
        '
        'CountryLabel
        '
        Me.CountryLabel.TabIndex = 218
        Me.CountryLabel.Text = "Country:"
        Me.CountryLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CountryLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.Size = New System.Drawing.Size(56, 19)
        Me.CountryLabel.Location = New System.Drawing.Point(323, 157)
        Me.CountryLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CountryLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.CountryLabel.Enabled = True
        Me.CountryLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CountryLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountryLabel.UseMnemonic = True
        Me.CountryLabel.Visible = True
        Me.CountryLabel.AutoSize = False
        Me.CountryLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CountryLabel.Name = "CountryLabel"
        '
        'Phone_txt
        '
        Me.Phone_txt.AutoSize = False
        Me.Phone_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Phone_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phone_txt.Size = New System.Drawing.Size(67, 17)
        Me.Phone_txt.AcceptsReturn = True
        Me.Phone_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Phone_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Phone_txt.CausesValidation = True
        Me.Phone_txt.Enabled = True
        Me.Phone_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Phone_txt.HideSelection = True
        Me.Phone_txt.ReadOnly = False
        Me.Phone_txt.MaxLength = 0
        Me.Phone_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Phone_txt.MultiLine = True
        Me.Phone_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Phone_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Phone_txt.TabStop = True
        Me.Phone_txt.Visible = True
        Me.Phone_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Phone_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.Phone"))
        Me.Phone_txt.Location = New System.Drawing.Point(174, 190)
        Me.Phone_txt.Name = "Phone_txt"
        Me.Phone_txt.TabIndex = 219
        Me.Phone_txt.Text = ""
        '
        'PhoneLabel
        '
        Me.PhoneLabel.TabIndex = 220
        Me.PhoneLabel.Text = "Phone:"
        Me.PhoneLabel.BackColor = System.Drawing.SystemColors.Control
        Me.PhoneLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Size = New System.Drawing.Size(49, 19)
        Me.PhoneLabel.Location = New System.Drawing.Point(117, 190)
        Me.PhoneLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PhoneLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PhoneLabel.Enabled = True
        Me.PhoneLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Fax_txt.Size = New System.Drawing.Size(67, 17)
        Me.Fax_txt.AcceptsReturn = True
        Me.Fax_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Fax_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fax_txt.CausesValidation = True
        Me.Fax_txt.Enabled = True
        Me.Fax_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fax_txt.HideSelection = True
        Me.Fax_txt.ReadOnly = False
        Me.Fax_txt.MaxLength = 0
        Me.Fax_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Fax_txt.MultiLine = True
        Me.Fax_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fax_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Fax_txt.TabStop = True
        Me.Fax_txt.Visible = True
        Me.Fax_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fax_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.Fax"))
        Me.Fax_txt.Location = New System.Drawing.Point(388, 190)
        Me.Fax_txt.Name = "Fax_txt"
        Me.Fax_txt.TabIndex = 221
        Me.Fax_txt.Text = ""
        '
        'FaxLabel
        '
        Me.FaxLabel.TabIndex = 222
        Me.FaxLabel.Text = "Fax:"
        Me.FaxLabel.BackColor = System.Drawing.SystemColors.Control
        Me.FaxLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.Size = New System.Drawing.Size(33, 19)
        Me.FaxLabel.Location = New System.Drawing.Point(346, 190)
        Me.FaxLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FaxLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.FaxLabel.Enabled = True
        Me.FaxLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FaxLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaxLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FaxLabel.UseMnemonic = True
        Me.FaxLabel.Visible = True
        Me.FaxLabel.AutoSize = False
        Me.FaxLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FaxLabel.Name = "FaxLabel"
        '
        'HomePage_txt
        '
        Me.HomePage_txt.AutoSize = False
        Me.HomePage_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.HomePage_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePage_txt.Size = New System.Drawing.Size(310, 17)
        Me.HomePage_txt.AcceptsReturn = True
        Me.HomePage_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.HomePage_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HomePage_txt.CausesValidation = True
        Me.HomePage_txt.Enabled = True
        Me.HomePage_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HomePage_txt.HideSelection = True
        Me.HomePage_txt.ReadOnly = False
        Me.HomePage_txt.MaxLength = 0
        Me.HomePage_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HomePage_txt.MultiLine = True
        Me.HomePage_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HomePage_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.HomePage_txt.TabStop = True
        Me.HomePage_txt.Visible = True
        Me.HomePage_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HomePage_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objSuppliersDataSet, "Suppliers.HomePage"))
        Me.HomePage_txt.Location = New System.Drawing.Point(174, 221)
        Me.HomePage_txt.Name = "HomePage_txt"
        Me.HomePage_txt.TabIndex = 223
        Me.HomePage_txt.Text = ""
        '
        'Label23
        '
        Me.Label23.TabIndex = 224
        Me.Label23.Text = "Home Page:"
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Size = New System.Drawing.Size(78, 19)
        Me.Label23.Location = New System.Drawing.Point(88, 221)
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label23.Enabled = True
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.UseMnemonic = True
        Me.Label23.Visible = True
        Me.Label23.AutoSize = False
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Name = "Label23"
        '
        'ReviewProducts
        '
        Me.ReviewProducts.Text = "Review Products"
        Me.ReviewProducts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReviewProducts.BackColor = System.Drawing.SystemColors.Control
        Me.ReviewProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReviewProducts.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ReviewProducts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReviewProducts.Location = New System.Drawing.Point(87, 253)
        Me.ReviewProducts.Name = "ReviewProducts"
        Me.ReviewProducts.Size = New System.Drawing.Size(134, 22)
        Me.ReviewProducts.TabIndex = 225
        Me.ReviewProducts.TabStop = True
        Me.ReviewProducts.Visible = True
        '
        'AddProducts
        '
        Me.AddProducts.Text = "Add Products"
        Me.AddProducts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddProducts.BackColor = System.Drawing.SystemColors.Control
        Me.AddProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddProducts.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AddProducts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddProducts.Location = New System.Drawing.Point(375, 253)
        Me.AddProducts.Name = "AddProducts"
        Me.AddProducts.Size = New System.Drawing.Size(134, 22)
        Me.AddProducts.TabIndex = 226
        Me.AddProducts.TabStop = True
        Me.AddProducts.Visible = True
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnNavFirst.TabIndex = 7
        Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
        Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavFirst.Location = New System.Drawing.Point(0, 311)
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.TabIndex = 8
        Me.btnNavPrev.Image = CType(resources.GetObject("btnNavPrev.Image"), System.Drawing.Image)
        Me.btnNavPrev.Size = New System.Drawing.Size(30, 30)
        Me.btnNavPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavPrev.Location = New System.Drawing.Point(31, 311)
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(104, 30)
        Me.lblNavLocation.TabIndex = 9
        Me.lblNavLocation.Text = "No Records"
        Me.lblNavLocation.Location = New System.Drawing.Point(62, 311)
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
        Me.btnNavNext.Location = New System.Drawing.Point(167, 311)
        Me.btnNavNext.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavLast
        '
        Me.btnNavLast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavLast.Name = "btnNavLast"
        Me.btnNavLast.Size = New System.Drawing.Size(30, 30)
        Me.btnNavLast.TabIndex = 11
        Me.btnNavLast.Image = CType(resources.GetObject("btnNavLast.Image"), System.Drawing.Image)
        Me.btnNavLast.Location = New System.Drawing.Point(198, 311)
        Me.btnNavLast.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 101
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Size = New System.Drawing.Size(30, 30)
        Me.btnClose.Location = New System.Drawing.Point(353, 311)
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.TabIndex = 102
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.Size = New System.Drawing.Size(30, 30)
        Me.btnRefresh.Location = New System.Drawing.Point(322, 311)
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
        Me.btnDelete.Location = New System.Drawing.Point(291, 311)
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnUpdate
        '
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUpdate.TabIndex = 104
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(260, 311)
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
        Me.btnAdd.Location = New System.Drawing.Point(229, 311)
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'Suppliers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(576, 340)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.PostalCodeLabel)
        Me.Controls.Add(Me.RegionLabel)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ContactNameLabel)
        Me.Controls.Add(Me.CompanyNameLabel)
        Me.Controls.Add(Me.SupplierIDLabel)
        Me.Controls.Add(Me.SupplierID_txt)
        Me.Controls.Add(Me.CompanyName_)
        Me.Controls.Add(Me.ContactName_)
        Me.Controls.Add(Me.ContactTitle_txt)
        Me.Controls.Add(Me.Address_txt)
        Me.Controls.Add(Me.City_txt)
        Me.Controls.Add(Me.Region_)
        Me.Controls.Add(Me.PostalCode_txt)
        Me.Controls.Add(Me.Country_txt)
        Me.Controls.Add(Me.Phone_txt)
        Me.Controls.Add(Me.Fax_txt)
        Me.Controls.Add(Me.HomePage_txt)
        Me.Controls.Add(Me.ReviewProducts)
        Me.Controls.Add(Me.AddProducts)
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
        Me.Name = "Suppliers"
        Me.Text = "Suppliers"
        CType(Me.objSuppliersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents objSuppliersDataSet As Global.northwind.northwind.SuppliersDataSet
	Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
	Friend WithEvents btnNavLast As System.Windows.Forms.Button
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
	Friend WithEvents SupplierID_txt As System.Windows.Forms.TextBox
	Friend WithEvents SupplierIDLabel As System.Windows.Forms.Label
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
	Friend WithEvents Country_txt As System.Windows.Forms.TextBox
	Friend WithEvents CountryLabel As System.Windows.Forms.Label
	Friend WithEvents Phone_txt As System.Windows.Forms.TextBox
	Friend WithEvents PhoneLabel As System.Windows.Forms.Label
	Friend WithEvents Fax_txt As System.Windows.Forms.TextBox
	Friend WithEvents FaxLabel As System.Windows.Forms.Label
	Friend WithEvents HomePage_txt As System.Windows.Forms.TextBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents ReviewProducts As System.Windows.Forms.Button
	Friend WithEvents AddProducts As System.Windows.Forms.Button
#End Region
End Class
