Partial Class Employees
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
    Friend WithEvents objEmployeesDataSet As Global.northwind.northwind.EmployeesDataSet
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavLast As System.Windows.Forms.Button
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents EmployeeName_ As System.Windows.Forms.TextBox
    Friend WithEvents TabCtl0 As System.Windows.Forms.TabControl
    Friend WithEvents CompanyInfo As System.Windows.Forms.TabPage
    Friend WithEvents EmployeeID_txt As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeIDLabel As System.Windows.Forms.Label
    Friend WithEvents FirstName_ As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents LastName_ As System.Windows.Forms.TextBox
    Friend WithEvents LastNameLabel As System.Windows.Forms.Label
    Friend WithEvents Title_ As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ReportsTo As System.Windows.Forms.ComboBox
    Friend WithEvents ReportsToLabel As System.Windows.Forms.Label
    Friend WithEvents HireDate_txt As System.Windows.Forms.TextBox
    Friend WithEvents HireDateLabel As System.Windows.Forms.Label
    Friend WithEvents Extension_txt As System.Windows.Forms.TextBox
    Friend WithEvents ExtensionLabel As System.Windows.Forms.Label
    Friend WithEvents Photo As System.Windows.Forms.PictureBox
    Friend WithEvents PersonalInfo As System.Windows.Forms.TabPage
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
    Friend WithEvents HomePhone_txt As System.Windows.Forms.TextBox
    Friend WithEvents HomePhoneLabel As System.Windows.Forms.Label
    Friend WithEvents TitleOfCourtesy As System.Windows.Forms.ComboBox
    Friend WithEvents TitleOfCourtesyLabel As System.Windows.Forms.Label
    Friend WithEvents BirthDate_txt As System.Windows.Forms.TextBox
    Friend WithEvents BirthDateLabel As System.Windows.Forms.Label
    Friend WithEvents Notes_txt As System.Windows.Forms.TextBox
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents FormHeader_ As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Employees))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.objEmployeesDataSet = New Global.northwind.northwind.EmployeesDataSet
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
        Me.EmployeeName_ = New System.Windows.Forms.TextBox
        Me.TabCtl0 = New System.Windows.Forms.TabControl
        Me.CompanyInfo = New System.Windows.Forms.TabPage
        Me.EmployeeID_txt = New System.Windows.Forms.TextBox
        Me.EmployeeIDLabel = New System.Windows.Forms.Label
        Me.FirstName_ = New System.Windows.Forms.TextBox
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.LastName_ = New System.Windows.Forms.TextBox
        Me.LastNameLabel = New System.Windows.Forms.Label
        Me.Title_ = New System.Windows.Forms.TextBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ReportsTo = New System.Windows.Forms.ComboBox
        Me.ReportsToLabel = New System.Windows.Forms.Label
        Me.HireDate_txt = New System.Windows.Forms.TextBox
        Me.HireDateLabel = New System.Windows.Forms.Label
        Me.Extension_txt = New System.Windows.Forms.TextBox
        Me.ExtensionLabel = New System.Windows.Forms.Label
        Me.Photo = New System.Windows.Forms.PictureBox
        Me.PersonalInfo = New System.Windows.Forms.TabPage
        Me.Address_txt = New System.Windows.Forms.TextBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.City_txt = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.Region_ = New System.Windows.Forms.TextBox
        Me.RegionLabel = New System.Windows.Forms.Label
        Me.PostalCode_txt = New System.Windows.Forms.TextBox
        Me.PostalCodeLabel = New System.Windows.Forms.Label
        Me.Country_txt = New System.Windows.Forms.TextBox
        Me.CountryLabel = New System.Windows.Forms.Label
        Me.HomePhone_txt = New System.Windows.Forms.TextBox
        Me.HomePhoneLabel = New System.Windows.Forms.Label
        Me.TitleOfCourtesy = New System.Windows.Forms.ComboBox
        Me.TitleOfCourtesyLabel = New System.Windows.Forms.Label
        Me.BirthDate_txt = New System.Windows.Forms.TextBox
        Me.BirthDateLabel = New System.Windows.Forms.Label
        Me.Notes_txt = New System.Windows.Forms.TextBox
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.FormHeader_ = New System.Windows.Forms.Label
        Me.TabCtl0.SuspendLayout()
        Me.CompanyInfo.SuspendLayout()
        Me.PersonalInfo.SuspendLayout()
        '
        'FormHeader_
        '
        Me.FormHeader_.TabIndex = 199
        Me.FormHeader_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormHeader_.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(128, Byte), CType(128, Byte))
        Me.FormHeader_.Location = New System.Drawing.Point(1, 0)
        Me.FormHeader_.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.FormHeader_.Size = New System.Drawing.Size(588, 34)
        Me.FormHeader_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CType(Me.objEmployeesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT EmployeeID, LastName, FirstName, Title, TitleOfCourtesy, BirthDate, HireD" & _
            "ate, Address, City, Region, PostalCode, Country, HomePhone, Extension, Photo, Not" & _
            "es, ReportsTo FROM Employees"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT  INTO Employees (EmployeeID, LastName, FirstName, Title, TitleOfCourtesy," & _
            " BirthDate, HireDate, Address, City, Region, PostalCode, Country, HomePhone, Ext" & _
            "ension, Notes, ReportsTo ) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ")"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EmployeeID", System.Data.OleDb.OleDbType.[Integer], 0, "EmployeeID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LastName", System.Data.OleDb.OleDbType.VarWChar, 20, "LastName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirstName", System.Data.OleDb.OleDbType.VarWChar, 10, "FirstName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Title", System.Data.OleDb.OleDbType.VarWChar, 30, "Title"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TitleOfCourtesy", System.Data.OleDb.OleDbType.VarWChar, 25, "TitleOfCourtesy"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BirthDate", System.Data.OleDb.OleDbType.DBDate, 0, "BirthDate"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HireDate", System.Data.OleDb.OleDbType.DBDate, 0, "HireDate"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address", System.Data.OleDb.OleDbType.VarWChar, 60, "Address"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("City", System.Data.OleDb.OleDbType.VarWChar, 15, "City"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 15, "Region"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "PostalCode"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HomePhone", System.Data.OleDb.OleDbType.VarWChar, 24, "HomePhone"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Extension", System.Data.OleDb.OleDbType.VarWChar, 4, "Extension"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Notes", System.Data.OleDb.OleDbType.VarWChar, 0, "Notes"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReportsTo", System.Data.OleDb.OleDbType.[Integer], 0, "ReportsTo"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE  Employees SET LastName = ?, FirstName = ?, Title = ?, TitleOfCourtesy = ?" & _
            ", BirthDate = ?, HireDate = ?, Address = ?, City = ?, Region = ?, PostalCode = ?" & _
            ", Country = ?, HomePhone = ?, Extension = ?, Notes = ?, ReportsTo = ? WHERE (Empl" & _
            "oyeeID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LastName", System.Data.OleDb.OleDbType.VarWChar, 20, "LastName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FirstName", System.Data.OleDb.OleDbType.VarWChar, 10, "FirstName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Title", System.Data.OleDb.OleDbType.VarWChar, 30, "Title"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("TitleOfCourtesy", System.Data.OleDb.OleDbType.VarWChar, 25, "TitleOfCourtesy"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BirthDate", System.Data.OleDb.OleDbType.DBDate, 0, "BirthDate"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HireDate", System.Data.OleDb.OleDbType.DBDate, 0, "HireDate"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address", System.Data.OleDb.OleDbType.VarWChar, 60, "Address"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("City", System.Data.OleDb.OleDbType.VarWChar, 15, "City"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Region", System.Data.OleDb.OleDbType.VarWChar, 15, "Region"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("PostalCode", System.Data.OleDb.OleDbType.VarWChar, 10, "PostalCode"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("HomePhone", System.Data.OleDb.OleDbType.VarWChar, 24, "HomePhone"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Extension", System.Data.OleDb.OleDbType.VarWChar, 4, "Extension"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Notes", System.Data.OleDb.OleDbType.VarWChar, 0, "Notes"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReportsTo", System.Data.OleDb.OleDbType.[Integer], 0, "ReportsTo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployeeID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployeeID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE  FROM Employees WHERE (EmployeeID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EmployeeID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EmployeeID", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Employees", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EmployeeID", "EmployeeID"), New System.Data.Common.DataColumnMapping("LastName", "LastName"), New System.Data.Common.DataColumnMapping("FirstName", "FirstName"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("TitleOfCourtesy", "TitleOfCourtesy"), New System.Data.Common.DataColumnMapping("BirthDate", "BirthDate"), New System.Data.Common.DataColumnMapping("HireDate", "HireDate"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("City", "City"), New System.Data.Common.DataColumnMapping("Region", "Region"), New System.Data.Common.DataColumnMapping("PostalCode", "PostalCode"), New System.Data.Common.DataColumnMapping("Country", "Country"), New System.Data.Common.DataColumnMapping("HomePhone", "HomePhone"), New System.Data.Common.DataColumnMapping("Extension", "Extension"), New System.Data.Common.DataColumnMapping("Notes", "Notes"), New System.Data.Common.DataColumnMapping("ReportsTo", "ReportsTo")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'objEmployeesDataSet
        '
        Me.objEmployeesDataSet.DataSetName = "EmployeesDataSet"
        Me.objEmployeesDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'EmployeeName_
        '
        Me.EmployeeName_.AutoSize = False
        Me.EmployeeName_.BackColor = System.Drawing.Color.Black
        Me.EmployeeName_.Font = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeName_.Size = New System.Drawing.Size(192, 17)
        Me.EmployeeName_.AcceptsReturn = True
        Me.EmployeeName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EmployeeName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EmployeeName_.CausesValidation = True
        Me.EmployeeName_.Enabled = True
        Me.EmployeeName_.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(255, Byte))
        Me.EmployeeName_.HideSelection = True
        Me.EmployeeName_.ReadOnly = False
        Me.EmployeeName_.MaxLength = 0
        Me.EmployeeName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmployeeName_.Multiline = True
        Me.EmployeeName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmployeeName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.EmployeeName_.TabStop = True
        Me.EmployeeName_.Visible = True
        Me.EmployeeName_.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeName_.Location = New System.Drawing.Point(362, 8)
        Me.EmployeeName_.Name = "EmployeeName_"
        Me.EmployeeName_.TabIndex = 201
        Me.EmployeeName_.Text = ""
        '
        'TabCtl0
        '
        Me.TabCtl0.Controls.Add(Me.CompanyInfo)
        Me.TabCtl0.Controls.Add(Me.PersonalInfo)
        Me.TabCtl0.Location = New System.Drawing.Point(20, 37)
        Me.TabCtl0.Name = "TabCtl0"
        Me.TabCtl0.BackColor = System.Drawing.SystemColors.Control
        Me.TabCtl0.SelectedIndex = 0
        Me.TabCtl0.Visible = True
        Me.TabCtl0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabCtl0.Size = New System.Drawing.Size(566, 269)
        Me.TabCtl0.TabIndex = 202
        '
        'CompanyInfo
        '
        Me.CompanyInfo.Controls.Add(Me.EmployeeID_txt)
        Me.CompanyInfo.Controls.Add(Me.EmployeeIDLabel)
        Me.CompanyInfo.Controls.Add(Me.FirstName_)
        Me.CompanyInfo.Controls.Add(Me.FirstNameLabel)
        Me.CompanyInfo.Controls.Add(Me.LastName_)
        Me.CompanyInfo.Controls.Add(Me.LastNameLabel)
        Me.CompanyInfo.Controls.Add(Me.Title_)
        Me.CompanyInfo.Controls.Add(Me.TitleLabel)
        Me.CompanyInfo.Controls.Add(Me.ReportsTo)
        Me.CompanyInfo.Controls.Add(Me.ReportsToLabel)
        Me.CompanyInfo.Controls.Add(Me.HireDate_txt)
        Me.CompanyInfo.Controls.Add(Me.HireDateLabel)
        Me.CompanyInfo.Controls.Add(Me.Extension_txt)
        Me.CompanyInfo.Controls.Add(Me.ExtensionLabel)
        Me.CompanyInfo.Controls.Add(Me.Photo)
        Me.CompanyInfo.Location = New System.Drawing.Point(29, 64)
        Me.CompanyInfo.Size = New System.Drawing.Size(548, 233)
        Me.CompanyInfo.Name = "CompanyInfo"
        Me.CompanyInfo.TabIndex = 203
        Me.CompanyInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyInfo.Text = "Company Info"
        Me.CompanyInfo.BackColor = System.Drawing.SystemColors.Control
        Me.CompanyInfo.Visible = True
        '
        'EmployeeID_txt
        '
        Me.EmployeeID_txt.AutoSize = False
        Me.EmployeeID_txt.BackColor = System.Drawing.Color.White
        Me.EmployeeID_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeID_txt.Size = New System.Drawing.Size(92, 20)
        Me.EmployeeID_txt.AcceptsReturn = True
        Me.EmployeeID_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.EmployeeID_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EmployeeID_txt.CausesValidation = True
        Me.EmployeeID_txt.Enabled = True
        Me.EmployeeID_txt.ForeColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(0, Byte), CType(0, Byte))
        Me.EmployeeID_txt.HideSelection = True
        Me.EmployeeID_txt.ReadOnly = False
        Me.EmployeeID_txt.MaxLength = 0
        Me.EmployeeID_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmployeeID_txt.Multiline = True
        Me.EmployeeID_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmployeeID_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.EmployeeID_txt.TabStop = True
        Me.EmployeeID_txt.Visible = True
        Me.EmployeeID_txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.EmployeeID"))
        Me.EmployeeID_txt.Location = New System.Drawing.Point(154, 13)
        Me.EmployeeID_txt.Name = "EmployeeID_txt"
        Me.EmployeeID_txt.TabIndex = 204
        Me.EmployeeID_txt.Text = ""
        '
        'EmployeeIDLabel
        '
        Me.EmployeeIDLabel.TabIndex = 205
        Me.EmployeeIDLabel.Text = "Employee ID:"
        Me.EmployeeIDLabel.BackColor = System.Drawing.Color.Transparent
        Me.EmployeeIDLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeIDLabel.Size = New System.Drawing.Size(81, 16)
        Me.EmployeeIDLabel.Location = New System.Drawing.Point(64, 13)
        Me.EmployeeIDLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EmployeeIDLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.EmployeeIDLabel.Enabled = True
        Me.EmployeeIDLabel.ForeColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(0, Byte), CType(0, Byte))
        Me.EmployeeIDLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmployeeIDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmployeeIDLabel.UseMnemonic = True
        Me.EmployeeIDLabel.Visible = True
        Me.EmployeeIDLabel.AutoSize = False
        Me.EmployeeIDLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmployeeIDLabel.Name = "EmployeeIDLabel"
        '
        'FirstName_
        '
        Me.FirstName_.AutoSize = False
        Me.FirstName_.BackColor = System.Drawing.Color.White
        Me.FirstName_.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstName_.Size = New System.Drawing.Size(59, 17)
        Me.FirstName_.AcceptsReturn = True
        Me.FirstName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.FirstName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstName_.CausesValidation = True
        Me.FirstName_.Enabled = True
        Me.FirstName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstName_.HideSelection = True
        Me.FirstName_.ReadOnly = False
        Me.FirstName_.MaxLength = 0
        Me.FirstName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstName_.Multiline = True
        Me.FirstName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FirstName_.TabStop = True
        Me.FirstName_.Visible = True
        Me.FirstName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FirstName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.FirstName"))
        Me.FirstName_.Location = New System.Drawing.Point(154, 38)
        Me.FirstName_.Name = "FirstName_"
        Me.FirstName_.TabIndex = 206
        Me.FirstName_.Text = ""
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.TabIndex = 207
        Me.FirstNameLabel.Text = "First Name:"
        Me.FirstNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstNameLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameLabel.Size = New System.Drawing.Size(70, 16)
        Me.FirstNameLabel.Location = New System.Drawing.Point(75, 38)
        Me.FirstNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FirstNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.FirstNameLabel.Enabled = True
        Me.FirstNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstNameLabel.UseMnemonic = True
        Me.FirstNameLabel.Visible = True
        Me.FirstNameLabel.AutoSize = False
        Me.FirstNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FirstNameLabel.Name = "FirstNameLabel"
        '
        'LastName_
        '
        Me.LastName_.AutoSize = False
        Me.LastName_.BackColor = System.Drawing.Color.White
        Me.LastName_.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastName_.Size = New System.Drawing.Size(102, 17)
        Me.LastName_.AcceptsReturn = True
        Me.LastName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.LastName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LastName_.CausesValidation = True
        Me.LastName_.Enabled = True
        Me.LastName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LastName_.HideSelection = True
        Me.LastName_.ReadOnly = False
        Me.LastName_.MaxLength = 0
        Me.LastName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LastName_.Multiline = True
        Me.LastName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.LastName_.TabStop = True
        Me.LastName_.Visible = True
        Me.LastName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LastName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.LastName"))
        Me.LastName_.Location = New System.Drawing.Point(154, 69)
        Me.LastName_.Name = "LastName_"
        Me.LastName_.TabIndex = 208
        Me.LastName_.Text = ""
        '
        'LastNameLabel
        '
        Me.LastNameLabel.TabIndex = 209
        Me.LastNameLabel.Text = "Last Name:"
        Me.LastNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.LastNameLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameLabel.Size = New System.Drawing.Size(70, 16)
        Me.LastNameLabel.Location = New System.Drawing.Point(75, 69)
        Me.LastNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LastNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LastNameLabel.Enabled = True
        Me.LastNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LastNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastNameLabel.UseMnemonic = True
        Me.LastNameLabel.Visible = True
        Me.LastNameLabel.AutoSize = False
        Me.LastNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LastNameLabel.Name = "LastNameLabel"
        '
        'Title_
        '
        Me.Title_.AutoSize = False
        Me.Title_.BackColor = System.Drawing.Color.White
        Me.Title_.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title_.Size = New System.Drawing.Size(152, 17)
        Me.Title_.AcceptsReturn = True
        Me.Title_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Title_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Title_.CausesValidation = True
        Me.Title_.Enabled = True
        Me.Title_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Title_.HideSelection = True
        Me.Title_.ReadOnly = False
        Me.Title_.MaxLength = 0
        Me.Title_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Title_.Multiline = True
        Me.Title_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Title_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Title_.TabStop = True
        Me.Title_.Visible = True
        Me.Title_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Title_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.Title"))
        Me.Title_.Location = New System.Drawing.Point(154, 101)
        Me.Title_.Name = "Title_"
        Me.Title_.TabIndex = 210
        Me.Title_.Text = ""
        '
        'TitleLabel
        '
        Me.TitleLabel.TabIndex = 211
        Me.TitleLabel.Text = "Title:"
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Size = New System.Drawing.Size(35, 16)
        Me.TitleLabel.Location = New System.Drawing.Point(110, 101)
        Me.TitleLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TitleLabel.Enabled = True
        Me.TitleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.UseMnemonic = True
        Me.TitleLabel.Visible = True
        Me.TitleLabel.AutoSize = False
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TitleLabel.Name = "TitleLabel"
        '
        'ReportsTo
        '
        Me.ReportsTo.BackColor = System.Drawing.Color.White
        Me.ReportsTo.CausesValidation = True
        Me.ReportsTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportsTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ReportsTo.Enabled = True
        Me.ReportsTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportsTo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReportsTo.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportsTo.IntegralHeight = True
        Me.ReportsTo.Location = New System.Drawing.Point(154, 133)
        Me.ReportsTo.Name = "ReportsTo"
        Me.ReportsTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReportsTo.Size = New System.Drawing.Size(152, 17)
        Me.ReportsTo.Sorted = False
        Me.ReportsTo.TabIndex = 212
        Me.ReportsTo.TabStop = True
        Me.ReportsTo.Visible = True
        '
        'ReportsToLabel
        '
        Me.ReportsToLabel.TabIndex = 213
        Me.ReportsToLabel.Text = "Reports To:"
        Me.ReportsToLabel.BackColor = System.Drawing.Color.Transparent
        Me.ReportsToLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportsToLabel.Size = New System.Drawing.Size(73, 16)
        Me.ReportsToLabel.Location = New System.Drawing.Point(72, 133)
        Me.ReportsToLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReportsToLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ReportsToLabel.Enabled = True
        Me.ReportsToLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportsToLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportsToLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReportsToLabel.UseMnemonic = True
        Me.ReportsToLabel.Visible = True
        Me.ReportsToLabel.AutoSize = False
        Me.ReportsToLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportsToLabel.Name = "ReportsToLabel"
        '
        'HireDate_txt
        '
        Me.HireDate_txt.AutoSize = False
        Me.HireDate_txt.BackColor = System.Drawing.Color.White
        Me.HireDate_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HireDate_txt.Size = New System.Drawing.Size(67, 17)
        Me.HireDate_txt.AcceptsReturn = True
        Me.HireDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.HireDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HireDate_txt.CausesValidation = True
        Me.HireDate_txt.Enabled = True
        Me.HireDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HireDate_txt.HideSelection = True
        Me.HireDate_txt.ReadOnly = False
        Me.HireDate_txt.MaxLength = 0
        Me.HireDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HireDate_txt.Multiline = True
        Me.HireDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HireDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.HireDate_txt.TabStop = True
        Me.HireDate_txt.Visible = True
        Me.HireDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HireDate_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.HireDate"))
        Me.HireDate_txt.Location = New System.Drawing.Point(154, 165)
        Me.HireDate_txt.Name = "HireDate_txt"
        Me.HireDate_txt.TabIndex = 214
        Me.HireDate_txt.Text = ""
        '
        'HireDateLabel
        '
        Me.HireDateLabel.TabIndex = 215
        Me.HireDateLabel.Text = "Hire Date:"
        Me.HireDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.HireDateLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HireDateLabel.Size = New System.Drawing.Size(64, 16)
        Me.HireDateLabel.Location = New System.Drawing.Point(81, 165)
        Me.HireDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HireDateLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.HireDateLabel.Enabled = True
        Me.HireDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HireDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HireDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HireDateLabel.UseMnemonic = True
        Me.HireDateLabel.Visible = True
        Me.HireDateLabel.AutoSize = False
        Me.HireDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HireDateLabel.Name = "HireDateLabel"
        '
        'Extension_txt
        '
        Me.Extension_txt.AutoSize = False
        Me.Extension_txt.BackColor = System.Drawing.Color.White
        Me.Extension_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extension_txt.Size = New System.Drawing.Size(67, 17)
        Me.Extension_txt.AcceptsReturn = True
        Me.Extension_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Extension_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Extension_txt.CausesValidation = True
        Me.Extension_txt.Enabled = True
        Me.Extension_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extension_txt.HideSelection = True
        Me.Extension_txt.ReadOnly = False
        Me.Extension_txt.MaxLength = 0
        Me.Extension_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Extension_txt.Multiline = True
        Me.Extension_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extension_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Extension_txt.TabStop = True
        Me.Extension_txt.Visible = True
        Me.Extension_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extension_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.Extension"))
        Me.Extension_txt.Location = New System.Drawing.Point(154, 197)
        Me.Extension_txt.Name = "Extension_txt"
        Me.Extension_txt.TabIndex = 216
        Me.Extension_txt.Text = ""
        '
        'ExtensionLabel
        '
        Me.ExtensionLabel.TabIndex = 217
        Me.ExtensionLabel.Text = "Extension:"
        Me.ExtensionLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExtensionLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionLabel.Size = New System.Drawing.Size(65, 16)
        Me.ExtensionLabel.Location = New System.Drawing.Point(80, 197)
        Me.ExtensionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtensionLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ExtensionLabel.Enabled = True
        Me.ExtensionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExtensionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExtensionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtensionLabel.UseMnemonic = True
        Me.ExtensionLabel.Visible = True
        Me.ExtensionLabel.AutoSize = False
        Me.ExtensionLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExtensionLabel.Name = "ExtensionLabel"
        '
        'Photo
        '
        Me.Photo.Location = New System.Drawing.Point(364, 13)
        Me.Photo.Name = "Photo"
        Me.Photo.Size = New System.Drawing.Size(187, 216)
        Me.Photo.TabIndex = 218
        Me.Photo.TabStop = False
        Me.Photo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Photo.BackColor = System.Drawing.Color.Transparent
        Me.Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Photo.Visible = True
        '
        'PersonalInfo
        '
        Me.PersonalInfo.Controls.Add(Me.Address_txt)
        Me.PersonalInfo.Controls.Add(Me.AddressLabel)
        Me.PersonalInfo.Controls.Add(Me.City_txt)
        Me.PersonalInfo.Controls.Add(Me.CityLabel)
        Me.PersonalInfo.Controls.Add(Me.Region_)
        Me.PersonalInfo.Controls.Add(Me.RegionLabel)
        Me.PersonalInfo.Controls.Add(Me.PostalCode_txt)
        Me.PersonalInfo.Controls.Add(Me.PostalCodeLabel)
        Me.PersonalInfo.Controls.Add(Me.Country_txt)
        Me.PersonalInfo.Controls.Add(Me.CountryLabel)
        Me.PersonalInfo.Controls.Add(Me.HomePhone_txt)
        Me.PersonalInfo.Controls.Add(Me.HomePhoneLabel)
        Me.PersonalInfo.Controls.Add(Me.TitleOfCourtesy)
        Me.PersonalInfo.Controls.Add(Me.TitleOfCourtesyLabel)
        Me.PersonalInfo.Controls.Add(Me.BirthDate_txt)
        Me.PersonalInfo.Controls.Add(Me.BirthDateLabel)
        Me.PersonalInfo.Controls.Add(Me.Notes_txt)
        Me.PersonalInfo.Controls.Add(Me.NotesLabel)
        Me.PersonalInfo.Location = New System.Drawing.Point(29, 64)
        Me.PersonalInfo.Size = New System.Drawing.Size(548, 233)
        Me.PersonalInfo.Name = "PersonalInfo"
        Me.PersonalInfo.TabIndex = 219
        Me.PersonalInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PersonalInfo.Text = "Personal Info"
        Me.PersonalInfo.BackColor = System.Drawing.SystemColors.Control
        Me.PersonalInfo.Visible = True
        '
        'Address_txt
        '
        Me.Address_txt.AutoSize = False
        Me.Address_txt.BackColor = System.Drawing.Color.White
        Me.Address_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_txt.Size = New System.Drawing.Size(192, 25)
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
        Me.Address_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Address_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.Address"))
        Me.Address_txt.Location = New System.Drawing.Point(154, 38)
        Me.Address_txt.Name = "Address_txt"
        Me.Address_txt.TabIndex = 220
        Me.Address_txt.Text = ""
        '
        'AddressLabel
        '
        Me.AddressLabel.TabIndex = 221
        Me.AddressLabel.Text = "Address:"
        Me.AddressLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Size = New System.Drawing.Size(55, 16)
        Me.AddressLabel.Location = New System.Drawing.Point(90, 36)
        Me.AddressLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.AddressLabel.Enabled = True
        Me.AddressLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddressLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddressLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddressLabel.UseMnemonic = True
        Me.AddressLabel.Visible = True
        Me.AddressLabel.AutoSize = False
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AddressLabel.Name = "AddressLabel"
        '
        'City_txt
        '
        Me.City_txt.AutoSize = False
        Me.City_txt.BackColor = System.Drawing.Color.White
        Me.City_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.City_txt.Multiline = True
        Me.City_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.City_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.City_txt.TabStop = True
        Me.City_txt.Visible = True
        Me.City_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.City_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.City"))
        Me.City_txt.Location = New System.Drawing.Point(154, 77)
        Me.City_txt.Name = "City_txt"
        Me.City_txt.TabIndex = 222
        Me.City_txt.Text = ""
        '
        'CityLabel
        '
        Me.CityLabel.TabIndex = 223
        Me.CityLabel.Text = "City:"
        Me.CityLabel.BackColor = System.Drawing.Color.Transparent
        Me.CityLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Size = New System.Drawing.Size(31, 16)
        Me.CityLabel.Location = New System.Drawing.Point(114, 77)
        Me.CityLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CityLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.CityLabel.Enabled = True
        Me.CityLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CityLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CityLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CityLabel.UseMnemonic = True
        Me.CityLabel.Visible = True
        Me.CityLabel.AutoSize = False
        Me.CityLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CityLabel.Name = "CityLabel"
        '
        'Region_
        '
        Me.Region_.AutoSize = False
        Me.Region_.BackColor = System.Drawing.Color.White
        Me.Region_.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Region_.Multiline = True
        Me.Region_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Region_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Region_.TabStop = True
        Me.Region_.Visible = True
        Me.Region_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Region_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.Region"))
        Me.Region_.Location = New System.Drawing.Point(341, 77)
        Me.Region_.Name = "Region_"
        Me.Region_.TabIndex = 224
        Me.Region_.Text = ""
        '
        'RegionLabel
        '
        Me.RegionLabel.TabIndex = 225
        Me.RegionLabel.Text = "Region:"
        Me.RegionLabel.BackColor = System.Drawing.Color.Transparent
        Me.RegionLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegionLabel.Size = New System.Drawing.Size(50, 16)
        Me.RegionLabel.Location = New System.Drawing.Point(279, 77)
        Me.RegionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RegionLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RegionLabel.Enabled = True
        Me.RegionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RegionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RegionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RegionLabel.UseMnemonic = True
        Me.RegionLabel.Visible = True
        Me.RegionLabel.AutoSize = False
        Me.RegionLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RegionLabel.Name = "RegionLabel"
        '
        'PostalCode_txt
        '
        Me.PostalCode_txt.AutoSize = False
        Me.PostalCode_txt.BackColor = System.Drawing.Color.White
        Me.PostalCode_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.PostalCode_txt.Multiline = True
        Me.PostalCode_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostalCode_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PostalCode_txt.TabStop = True
        Me.PostalCode_txt.Visible = True
        Me.PostalCode_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PostalCode_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.PostalCode"))
        Me.PostalCode_txt.Location = New System.Drawing.Point(154, 101)
        Me.PostalCode_txt.Name = "PostalCode_txt"
        Me.PostalCode_txt.TabIndex = 226
        Me.PostalCode_txt.Text = ""
        '
        'PostalCodeLabel
        '
        Me.PostalCodeLabel.TabIndex = 227
        Me.PostalCodeLabel.Text = "Postal Code:"
        Me.PostalCodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.PostalCodeLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeLabel.Size = New System.Drawing.Size(78, 16)
        Me.PostalCodeLabel.Location = New System.Drawing.Point(67, 101)
        Me.PostalCodeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PostalCodeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PostalCodeLabel.Enabled = True
        Me.PostalCodeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostalCodeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PostalCodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PostalCodeLabel.UseMnemonic = True
        Me.PostalCodeLabel.Visible = True
        Me.PostalCodeLabel.AutoSize = False
        Me.PostalCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PostalCodeLabel.Name = "PostalCodeLabel"
        '
        'Country_txt
        '
        Me.Country_txt.AutoSize = False
        Me.Country_txt.BackColor = System.Drawing.Color.White
        Me.Country_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Country_txt.Multiline = True
        Me.Country_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Country_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Country_txt.TabStop = True
        Me.Country_txt.Visible = True
        Me.Country_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Country_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.Country"))
        Me.Country_txt.Location = New System.Drawing.Point(341, 101)
        Me.Country_txt.Name = "Country_txt"
        Me.Country_txt.TabIndex = 228
        Me.Country_txt.Text = ""
        '
        'CountryLabel
        '
        Me.CountryLabel.TabIndex = 229
        Me.CountryLabel.Text = "Country:"
        Me.CountryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CountryLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.Size = New System.Drawing.Size(53, 16)
        Me.CountryLabel.Location = New System.Drawing.Point(276, 101)
        Me.CountryLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CountryLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CountryLabel.Enabled = True
        Me.CountryLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CountryLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CountryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CountryLabel.UseMnemonic = True
        Me.CountryLabel.Visible = True
        Me.CountryLabel.AutoSize = False
        Me.CountryLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CountryLabel.Name = "CountryLabel"
        '
        'HomePhone_txt
        '
        Me.HomePhone_txt.AutoSize = False
        Me.HomePhone_txt.BackColor = System.Drawing.Color.White
        Me.HomePhone_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhone_txt.Size = New System.Drawing.Size(67, 17)
        Me.HomePhone_txt.AcceptsReturn = True
        Me.HomePhone_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.HomePhone_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HomePhone_txt.CausesValidation = True
        Me.HomePhone_txt.Enabled = True
        Me.HomePhone_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HomePhone_txt.HideSelection = True
        Me.HomePhone_txt.ReadOnly = False
        Me.HomePhone_txt.MaxLength = 0
        Me.HomePhone_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HomePhone_txt.Multiline = True
        Me.HomePhone_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HomePhone_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.HomePhone_txt.TabStop = True
        Me.HomePhone_txt.Visible = True
        Me.HomePhone_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HomePhone_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.HomePhone"))
        Me.HomePhone_txt.Location = New System.Drawing.Point(154, 133)
        Me.HomePhone_txt.Name = "HomePhone_txt"
        Me.HomePhone_txt.TabIndex = 230
        Me.HomePhone_txt.Text = ""
        '
        'HomePhoneLabel
        '
        Me.HomePhoneLabel.TabIndex = 231
        Me.HomePhoneLabel.Text = "Home Phone:"
        Me.HomePhoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.HomePhoneLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneLabel.Size = New System.Drawing.Size(82, 16)
        Me.HomePhoneLabel.Location = New System.Drawing.Point(63, 133)
        Me.HomePhoneLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HomePhoneLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.HomePhoneLabel.Enabled = True
        Me.HomePhoneLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HomePhoneLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.HomePhoneLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HomePhoneLabel.UseMnemonic = True
        Me.HomePhoneLabel.Visible = True
        Me.HomePhoneLabel.AutoSize = False
        Me.HomePhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HomePhoneLabel.Name = "HomePhoneLabel"
        '
        'TitleOfCourtesy
        '
        Me.TitleOfCourtesy.BackColor = System.Drawing.Color.White
        Me.TitleOfCourtesy.CausesValidation = True
        Me.TitleOfCourtesy.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleOfCourtesy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.TitleOfCourtesy.Enabled = True
        Me.TitleOfCourtesy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TitleOfCourtesy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TitleOfCourtesy.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleOfCourtesy.IntegralHeight = True
        Me.TitleOfCourtesy.Location = New System.Drawing.Point(154, 164)
        Me.TitleOfCourtesy.Name = "TitleOfCourtesy"
        Me.TitleOfCourtesy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleOfCourtesy.Size = New System.Drawing.Size(67, 17)
        Me.TitleOfCourtesy.Sorted = False
        Me.TitleOfCourtesy.TabIndex = 232
        Me.TitleOfCourtesy.TabStop = True
        Me.TitleOfCourtesy.Visible = True
        '
        'TitleOfCourtesyLabel
        '
        Me.TitleOfCourtesyLabel.TabIndex = 233
        Me.TitleOfCourtesyLabel.Text = "Title Of Courtesy:"
        Me.TitleOfCourtesyLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleOfCourtesyLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleOfCourtesyLabel.Size = New System.Drawing.Size(105, 16)
        Me.TitleOfCourtesyLabel.Location = New System.Drawing.Point(40, 164)
        Me.TitleOfCourtesyLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TitleOfCourtesyLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TitleOfCourtesyLabel.Enabled = True
        Me.TitleOfCourtesyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TitleOfCourtesyLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleOfCourtesyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleOfCourtesyLabel.UseMnemonic = True
        Me.TitleOfCourtesyLabel.Visible = True
        Me.TitleOfCourtesyLabel.AutoSize = False
        Me.TitleOfCourtesyLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TitleOfCourtesyLabel.Name = "TitleOfCourtesyLabel"
        '
        'BirthDate_txt
        '
        Me.BirthDate_txt.AutoSize = False
        Me.BirthDate_txt.BackColor = System.Drawing.Color.White
        Me.BirthDate_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthDate_txt.Size = New System.Drawing.Size(67, 17)
        Me.BirthDate_txt.AcceptsReturn = True
        Me.BirthDate_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BirthDate_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BirthDate_txt.CausesValidation = True
        Me.BirthDate_txt.Enabled = True
        Me.BirthDate_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BirthDate_txt.HideSelection = True
        Me.BirthDate_txt.ReadOnly = False
        Me.BirthDate_txt.MaxLength = 0
        Me.BirthDate_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BirthDate_txt.Multiline = True
        Me.BirthDate_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BirthDate_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.BirthDate_txt.TabStop = True
        Me.BirthDate_txt.Visible = True
        Me.BirthDate_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BirthDate_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.BirthDate"))
        Me.BirthDate_txt.Location = New System.Drawing.Point(154, 197)
        Me.BirthDate_txt.Name = "BirthDate_txt"
        Me.BirthDate_txt.TabIndex = 234
        Me.BirthDate_txt.Text = ""
        '
        'BirthDateLabel
        '
        Me.BirthDateLabel.TabIndex = 235
        Me.BirthDateLabel.Text = "Birth Date:"
        Me.BirthDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.BirthDateLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthDateLabel.Size = New System.Drawing.Size(67, 16)
        Me.BirthDateLabel.Location = New System.Drawing.Point(78, 197)
        Me.BirthDateLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BirthDateLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.BirthDateLabel.Enabled = True
        Me.BirthDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BirthDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BirthDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BirthDateLabel.UseMnemonic = True
        Me.BirthDateLabel.Visible = True
        Me.BirthDateLabel.AutoSize = False
        Me.BirthDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BirthDateLabel.Name = "BirthDateLabel"
        '
        'Notes_txt
        '
        Me.Notes_txt.AutoSize = False
        Me.Notes_txt.BackColor = System.Drawing.Color.White
        Me.Notes_txt.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes_txt.Size = New System.Drawing.Size(239, 49)
        Me.Notes_txt.AcceptsReturn = True
        Me.Notes_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Notes_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Notes_txt.CausesValidation = True
        Me.Notes_txt.Enabled = True
        Me.Notes_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Notes_txt.HideSelection = True
        Me.Notes_txt.ReadOnly = False
        Me.Notes_txt.MaxLength = 0
        Me.Notes_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Notes_txt.Multiline = True
        Me.Notes_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Notes_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Notes_txt.TabStop = True
        Me.Notes_txt.Visible = True
        Me.Notes_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Notes_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objEmployeesDataSet, "Employees.Notes"))
        Me.Notes_txt.Location = New System.Drawing.Point(279, 156)
        Me.Notes_txt.Name = "Notes_txt"
        Me.Notes_txt.TabIndex = 236
        Me.Notes_txt.Text = ""
        '
        'NotesLabel
        '
        Me.NotesLabel.TabIndex = 237
        Me.NotesLabel.Text = "Notes:"
        Me.NotesLabel.BackColor = System.Drawing.Color.Transparent
        Me.NotesLabel.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesLabel.Size = New System.Drawing.Size(43, 16)
        Me.NotesLabel.Location = New System.Drawing.Point(279, 133)
        Me.NotesLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NotesLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NotesLabel.Enabled = True
        Me.NotesLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NotesLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NotesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NotesLabel.UseMnemonic = True
        Me.NotesLabel.Visible = True
        Me.NotesLabel.AutoSize = False
        Me.NotesLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NotesLabel.Name = "NotesLabel"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnNavFirst.TabIndex = 7
        Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
        Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavFirst.Location = New System.Drawing.Point(0, 338)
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
        'Employees
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(588, 367)
        Me.Controls.Add(Me.EmployeeName_)
        Me.Controls.Add(Me.TabCtl0)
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
        Me.Controls.Add(Me.FormHeader_)
        Me.Name = "Employees"
        Me.Text = "Employees"
        Me.TabCtl0.ResumeLayout(False)
        Me.CompanyInfo.ResumeLayout(False)
        Me.PersonalInfo.ResumeLayout(False)
        CType(Me.objEmployeesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
