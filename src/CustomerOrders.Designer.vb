Imports System.Globalization
Imports System.Data.OleDb

Partial Class CustomerOrders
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
    Friend WithEvents objCustomerOrdersDataSet As northwind.CustomersDataSet
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavLast As System.Windows.Forms.Button
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents CompanyName_ As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameLabel As System.Windows.Forms.Label
    Friend WithEvents Country_txt As System.Windows.Forms.TextBox
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents Line8 As System.Windows.Forms.Label
    Friend WithEvents CustomerOrdersSubform1 As System.Windows.Forms.DataGrid
    Friend WithEvents CustomerOrdersSubform1Label As System.Windows.Forms.Label
    Friend WithEvents CustomerOrdersSubform2 As System.Windows.Forms.DataGrid
    Friend WithEvents CustomerOrdersSubform2Label As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerOrders))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.objCustomerOrdersDataSet = New northwind.CustomersDataSet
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
        Me.CompanyName_ = New System.Windows.Forms.TextBox
        Me.CompanyNameLabel = New System.Windows.Forms.Label
        Me.Country_txt = New System.Windows.Forms.TextBox
        Me.CountryLabel = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me.CustomerOrdersSubform1 = New System.Windows.Forms.DataGrid
        Me.CustomerOrdersSubform1Label = New System.Windows.Forms.Label
        Me.CustomerOrdersSubform2 = New System.Windows.Forms.DataGrid
        Me.CustomerOrdersSubform2Label = New System.Windows.Forms.Label
        CType(Me.objCustomerOrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.OleDbInsertCommand1.CommandText = "INSERT  INTO Customers (CompanyName, Country) VALUES (?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompanyName", System.Data.OleDb.OleDbType.VarWChar, 40, "CompanyName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE  Customers SET CompanyName = ?, Country = ? WHERE (CustomerID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompanyName", System.Data.OleDb.OleDbType.VarWChar, 40, "CompanyName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Country", System.Data.OleDb.OleDbType.VarWChar, 15, "Country"))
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
        'objCustomerOrdersDataSet
        '
        Me.objCustomerOrdersDataSet.DataSetName = "CustomerOrdersDataSet"
        Me.objCustomerOrdersDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'CompanyName_
        '
        Me.CompanyName_.AutoSize = False
        Me.CompanyName_.BackColor = System.Drawing.Color.White
        Me.CompanyName_.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyName_.Size = New System.Drawing.Size(204, 17)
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
        Me.CompanyName_.Multiline = True
        Me.CompanyName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanyName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.CompanyName_.TabStop = True
        Me.CompanyName_.Visible = True
        Me.CompanyName_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomerOrdersDataSet, "Customers.CompanyName"))
        Me.CompanyName_.Location = New System.Drawing.Point(126, 16)
        Me.CompanyName_.Name = "CompanyName_"
        Me.CompanyName_.TabIndex = 201
        Me.CompanyName_.Text = ""
        '
        'CompanyNameLabel
        '
        Me.CompanyNameLabel.TabIndex = 202
        Me.CompanyNameLabel.Text = "Company Name"
        Me.CompanyNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CompanyNameLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameLabel.Size = New System.Drawing.Size(98, 19)
        Me.CompanyNameLabel.Location = New System.Drawing.Point(23, 16)
        Me.CompanyNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyNameLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CompanyNameLabel.Enabled = True
        Me.CompanyNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompanyNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CompanyNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanyNameLabel.UseMnemonic = True
        Me.CompanyNameLabel.Visible = True
        Me.CompanyNameLabel.AutoSize = False
        Me.CompanyNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyNameLabel.Name = "CompanyNameLabel"
        '
        'Country_txt
        '
        Me.Country_txt.AutoSize = False
        Me.Country_txt.BackColor = System.Drawing.Color.White
        Me.Country_txt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Country_txt.Size = New System.Drawing.Size(79, 17)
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
        Me.Country_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCustomerOrdersDataSet, "Customers.Country"))
        Me.Country_txt.Location = New System.Drawing.Point(461, 16)
        Me.Country_txt.Name = "Country_txt"
        Me.Country_txt.TabIndex = 203
        Me.Country_txt.Text = ""
        '
        'CountryLabel
        '
        Me.CountryLabel.TabIndex = 204
        Me.CountryLabel.Text = "Country"
        Me.CountryLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CountryLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.Size = New System.Drawing.Size(50, 19)
        Me.CountryLabel.Location = New System.Drawing.Point(404, 16)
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
        'Line8
        '
        Me.Line8.TabIndex = 205
        Me.Line8.Text = ""
        Me.Line8.BackColor = System.Drawing.SystemColors.Control
        Me.Line8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line8.Size = New System.Drawing.Size(557, 24)
        Me.Line8.Location = New System.Drawing.Point(23, 48)
        Me.Line8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Line8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Line8.Enabled = True
        Me.Line8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Line8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Line8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Line8.UseMnemonic = True
        Me.Line8.Visible = True
        Me.Line8.AutoSize = False
        Me.Line8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Line8.Name = "Line8"
        '
        'CustomerOrdersSubform1
        '
        Me.CustomerOrdersSubform1.Location = New System.Drawing.Point(23, 72)
        Me.CustomerOrdersSubform1.Size = New System.Drawing.Size(557, 110)
        Me.CustomerOrdersSubform1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CustomerOrdersSubform1.Name = "CustomerOrdersSubform1"
        Me.CustomerOrdersSubform1.TabIndex = 206
        '
        'CustomerOrdersSubform1Label
        '
        Me.CustomerOrdersSubform1Label.TabIndex = 207
        Me.CustomerOrdersSubform1Label.Text = "Click an order..."
        Me.CustomerOrdersSubform1Label.BackColor = System.Drawing.Color.Transparent
        Me.CustomerOrdersSubform1Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerOrdersSubform1Label.Size = New System.Drawing.Size(96, 19)
        Me.CustomerOrdersSubform1Label.Location = New System.Drawing.Point(25, 48)
        Me.CustomerOrdersSubform1Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CustomerOrdersSubform1Label.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CustomerOrdersSubform1Label.Enabled = True
        Me.CustomerOrdersSubform1Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CustomerOrdersSubform1Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.CustomerOrdersSubform1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CustomerOrdersSubform1Label.UseMnemonic = True
        Me.CustomerOrdersSubform1Label.Visible = True
        Me.CustomerOrdersSubform1Label.AutoSize = False
        Me.CustomerOrdersSubform1Label.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomerOrdersSubform1Label.Name = "CustomerOrdersSubform1Label"
        '
        'CustomerOrdersSubform2
        '
        Me.CustomerOrdersSubform2.Location = New System.Drawing.Point(23, 204)
        Me.CustomerOrdersSubform2.Size = New System.Drawing.Size(557, 92)
        Me.CustomerOrdersSubform2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CustomerOrdersSubform2.Name = "CustomerOrdersSubform2"
        Me.CustomerOrdersSubform2.TabIndex = 208
        '
        'CustomerOrdersSubform2Label
        '
        Me.CustomerOrdersSubform2Label.TabIndex = 209
        Me.CustomerOrdersSubform2Label.Text = "...to see order details. "
        Me.CustomerOrdersSubform2Label.BackColor = System.Drawing.Color.Transparent
        Me.CustomerOrdersSubform2Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerOrdersSubform2Label.Size = New System.Drawing.Size(109, 19)
        Me.CustomerOrdersSubform2Label.Location = New System.Drawing.Point(23, 184)
        Me.CustomerOrdersSubform2Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CustomerOrdersSubform2Label.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CustomerOrdersSubform2Label.Enabled = True
        Me.CustomerOrdersSubform2Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CustomerOrdersSubform2Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.CustomerOrdersSubform2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CustomerOrdersSubform2Label.UseMnemonic = True
        Me.CustomerOrdersSubform2Label.Visible = True
        Me.CustomerOrdersSubform2Label.AutoSize = False
        Me.CustomerOrdersSubform2Label.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomerOrdersSubform2Label.Name = "CustomerOrdersSubform2Label"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnNavFirst.TabIndex = 7
        Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
        Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavFirst.Location = New System.Drawing.Point(0, 364)
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.TabIndex = 8
        Me.btnNavPrev.Image = CType(resources.GetObject("btnNavPrev.Image"), System.Drawing.Image)
        Me.btnNavPrev.Size = New System.Drawing.Size(30, 30)
        Me.btnNavPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavPrev.Location = New System.Drawing.Point(31, 364)
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(104, 30)
        Me.lblNavLocation.TabIndex = 9
        Me.lblNavLocation.Text = "No Records"
        Me.lblNavLocation.Location = New System.Drawing.Point(62, 364)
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
        Me.btnNavNext.Location = New System.Drawing.Point(167, 364)
        Me.btnNavNext.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavLast
        '
        Me.btnNavLast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavLast.Name = "btnNavLast"
        Me.btnNavLast.Size = New System.Drawing.Size(30, 30)
        Me.btnNavLast.TabIndex = 11
        Me.btnNavLast.Image = CType(resources.GetObject("btnNavLast.Image"), System.Drawing.Image)
        Me.btnNavLast.Location = New System.Drawing.Point(198, 364)
        Me.btnNavLast.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 101
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Size = New System.Drawing.Size(30, 30)
        Me.btnClose.Location = New System.Drawing.Point(353, 364)
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.TabIndex = 102
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.Size = New System.Drawing.Size(30, 30)
        Me.btnRefresh.Location = New System.Drawing.Point(322, 364)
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
        Me.btnDelete.Location = New System.Drawing.Point(291, 364)
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnUpdate
        '
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUpdate.TabIndex = 104
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(260, 364)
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
        Me.btnAdd.Location = New System.Drawing.Point(229, 364)
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'CustomerOrders
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(576, 393)
        Me.Controls.Add(Me.CustomerOrdersSubform2Label)
        Me.Controls.Add(Me.CustomerOrdersSubform1Label)
        Me.Controls.Add(Me.CountryLabel)
        Me.Controls.Add(Me.CompanyNameLabel)
        Me.Controls.Add(Me.CompanyName_)
        Me.Controls.Add(Me.Country_txt)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me.CustomerOrdersSubform1)
        Me.Controls.Add(Me.CustomerOrdersSubform2)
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
        Me.Name = "Customer Orders"
        Me.Text = "Customer Orders"
        CType(Me.objCustomerOrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
