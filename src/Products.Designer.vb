Partial Class Products
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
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
    Friend WithEvents objProductsDataSet As Global.northwind.northwind.ProductsDataSet
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavLast As System.Windows.Forms.Button
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewReport As System.Windows.Forms.Button
    Friend WithEvents OutputToHTML As System.Windows.Forms.Button
    Friend WithEvents ProductID_txt As System.Windows.Forms.TextBox
    Friend WithEvents ProductIDLabel As System.Windows.Forms.Label
    Friend WithEvents ProductName_ As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityPerUnit_txt As System.Windows.Forms.TextBox
    Friend WithEvents QuantityPerUnitLabel As System.Windows.Forms.Label
    Friend WithEvents UnitPrice_txt As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsInStock_txt As System.Windows.Forms.TextBox
    Friend WithEvents UnitsInStockLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsOnOrder_txt As System.Windows.Forms.TextBox
    Friend WithEvents UnitsOnOrderLabel As System.Windows.Forms.Label
    Friend WithEvents ReorderLevel_txt As System.Windows.Forms.TextBox
    Friend WithEvents ReorderLevelLabel As System.Windows.Forms.Label
    Friend WithEvents Discontinued As System.Windows.Forms.CheckBox
    Friend WithEvents DiscontinuedLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryID As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents SupplierID As System.Windows.Forms.ComboBox
    Friend WithEvents SupplierLabel As System.Windows.Forms.Label
    Friend WithEvents FormHeader_ As System.Windows.Forms.Label
    'Required by the Win Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Products))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.objProductsDataSet = New Global.northwind.northwind.ProductsDataSet()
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
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.PreviewReport = New System.Windows.Forms.Button()
        Me.OutputToHTML = New System.Windows.Forms.Button()
        Me.ProductID_txt = New System.Windows.Forms.TextBox()
        Me.ProductIDLabel = New System.Windows.Forms.Label()
        Me.ProductName_ = New System.Windows.Forms.TextBox()
        Me.ProductNameLabel = New System.Windows.Forms.Label()
        Me.QuantityPerUnit_txt = New System.Windows.Forms.TextBox()
        Me.QuantityPerUnitLabel = New System.Windows.Forms.Label()
        Me.UnitPrice_txt = New System.Windows.Forms.TextBox()
        Me.UnitPriceLabel = New System.Windows.Forms.Label()
        Me.UnitsInStock_txt = New System.Windows.Forms.TextBox()
        Me.UnitsInStockLabel = New System.Windows.Forms.Label()
        Me.UnitsOnOrder_txt = New System.Windows.Forms.TextBox()
        Me.UnitsOnOrderLabel = New System.Windows.Forms.Label()
        Me.ReorderLevel_txt = New System.Windows.Forms.TextBox()
        Me.ReorderLevelLabel = New System.Windows.Forms.Label()
        Me.Discontinued = New System.Windows.Forms.CheckBox()
        Me.DiscontinuedLabel = New System.Windows.Forms.Label()
        Me.CategoryID = New System.Windows.Forms.ComboBox()
        Me.CategoryLabel = New System.Windows.Forms.Label()
        Me.SupplierID = New System.Windows.Forms.ComboBox()
        Me.SupplierLabel = New System.Windows.Forms.Label()
        Me.FormHeader_ = New System.Windows.Forms.Label()
        Me.FormHeader_.TabIndex = 199
        Me.FormHeader_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FormHeader_.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.FormHeader_.Location = New System.Drawing.Point(1, 0)
        Me.FormHeader_.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.FormHeader_.Size = New System.Drawing.Size(527, 60)
        Me.FormHeader_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CType(Me.objProductsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ProductID, ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPric" & _
        "e, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued FROM Products"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT  INTO Products (ProductID, ProductName, SupplierID, CategoryID, QuantityPe" & _
        "rUnit, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued ) VALUE" & _
        "S (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProductID", System.Data.OleDb.OleDbType.[Integer], 0, "ProductID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProductName", System.Data.OleDb.OleDbType.VarWChar, 40, "ProductName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SupplierID", System.Data.OleDb.OleDbType.[Integer], 0, "SupplierID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CategoryID", System.Data.OleDb.OleDbType.[Integer], 0, "CategoryID"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("QuantityPerUnit", System.Data.OleDb.OleDbType.VarWChar, 20, "QuantityPerUnit"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UnitPrice", System.Data.OleDb.OleDbType.Currency, 0, "UnitPrice"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UnitsInStock", System.Data.OleDb.OleDbType.[Integer], 0, "UnitsInStock"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UnitsOnOrder", System.Data.OleDb.OleDbType.[Integer], 0, "UnitsOnOrder"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReorderLevel", System.Data.OleDb.OleDbType.[Integer], 0, "ReorderLevel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Discontinued", System.Data.OleDb.OleDbType.Boolean, 0, "Discontinued"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE  Products SET ProductName = ?, SupplierID = ?, CategoryID = ?, QuantityPer" & _
        "Unit = ?, UnitPrice = ?, UnitsInStock = ?, UnitsOnOrder = ?, ReorderLevel = ?, D" & _
        "iscontinued = ? WHERE (ProductID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProductName", System.Data.OleDb.OleDbType.VarWChar, 40, "ProductName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("SupplierID", System.Data.OleDb.OleDbType.[Integer], 0, "SupplierID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CategoryID", System.Data.OleDb.OleDbType.[Integer], 0, "CategoryID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("QuantityPerUnit", System.Data.OleDb.OleDbType.VarWChar, 20, "QuantityPerUnit"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UnitPrice", System.Data.OleDb.OleDbType.Currency, 0, "UnitPrice"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UnitsInStock", System.Data.OleDb.OleDbType.[Integer], 0, "UnitsInStock"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("UnitsOnOrder", System.Data.OleDb.OleDbType.[Integer], 0, "UnitsOnOrder"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReorderLevel", System.Data.OleDb.OleDbType.[Integer], 0, "ReorderLevel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Discontinued", System.Data.OleDb.OleDbType.[Boolean], 0, "Discontinued"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProductID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProductID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE  FROM Products WHERE (ProductID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProductID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProductID", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Products", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ProductID", "ProductID"), New System.Data.Common.DataColumnMapping("ProductName", "ProductName"), New System.Data.Common.DataColumnMapping("SupplierID", "SupplierID"), New System.Data.Common.DataColumnMapping("CategoryID", "CategoryID"), New System.Data.Common.DataColumnMapping("QuantityPerUnit", "QuantityPerUnit"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("UnitsInStock", "UnitsInStock"), New System.Data.Common.DataColumnMapping("UnitsOnOrder", "UnitsOnOrder"), New System.Data.Common.DataColumnMapping("ReorderLevel", "ReorderLevel"), New System.Data.Common.DataColumnMapping("Discontinued", "Discontinued")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'objProductsDataSet
        '
        Me.objProductsDataSet.DataSetName = "ProductsDataSet"
        Me.objProductsDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'TitleLabel
        '
        Me.TitleLabel.TabIndex = 201
        Me.TitleLabel.Text = "Products"
        Me.TitleLabel.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Size = New System.Drawing.Size(80, 26)
        Me.TitleLabel.Location = New System.Drawing.Point(140, 20)
        Me.TitleLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TitleLabel.Enabled = True
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.UseMnemonic = True
        Me.TitleLabel.Visible = True
        Me.TitleLabel.AutoSize = False
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TitleLabel.Name = "TitleLabel"
        '
        'PreviewReport
        '
        Me.PreviewReport.Text = "Preview product list"
        Me.PreviewReport.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PreviewReport.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.PreviewReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.PreviewReport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PreviewReport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewReport.Location = New System.Drawing.Point(288, 4)
        Me.PreviewReport.Name = "PreviewReport"
        Me.PreviewReport.Size = New System.Drawing.Size(161, 24)
        Me.PreviewReport.TabIndex = 202
        Me.PreviewReport.TabStop = True
        Me.PreviewReport.Visible = True
        '
        'OutputToHTML
        '
        Me.OutputToHTML.Text = "Output product list as HTML"
        Me.OutputToHTML.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OutputToHTML.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.OutputToHTML.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutputToHTML.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OutputToHTML.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputToHTML.Location = New System.Drawing.Point(288, 33)
        Me.OutputToHTML.Name = "OutputToHTML"
        Me.OutputToHTML.Size = New System.Drawing.Size(161, 24)
        Me.OutputToHTML.TabIndex = 203
        Me.OutputToHTML.TabStop = True
        Me.OutputToHTML.Visible = True
        '
        'ProductID_txt
        '
        Me.ProductID_txt.AutoSize = False
        Me.ProductID_txt.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.ProductID_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductID_txt.Size = New System.Drawing.Size(64, 17)
        Me.ProductID_txt.AcceptsReturn = True
        Me.ProductID_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ProductID_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProductID_txt.CausesValidation = True
        Me.ProductID_txt.Enabled = True
        Me.ProductID_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProductID_txt.HideSelection = True
        Me.ProductID_txt.ReadOnly = False
        Me.ProductID_txt.MaxLength = 0
        Me.ProductID_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ProductID_txt.MultiLine = True
        Me.ProductID_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductID_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ProductID_txt.TabStop = True
        Me.ProductID_txt.Visible = True
        Me.ProductID_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.ProductID"))
        Me.ProductID_txt.Location = New System.Drawing.Point(230, 66)
        Me.ProductID_txt.Name = "ProductID_txt"
        Me.ProductID_txt.TabIndex = 204
        Me.ProductID_txt.Text = ""
        '
        'ProductIDLabel
        '
        Me.ProductIDLabel.TabIndex = 205
        Me.ProductIDLabel.Text = "Product ID:"
        Me.ProductIDLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ProductIDLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductIDLabel.Size = New System.Drawing.Size(74, 19)
        Me.ProductIDLabel.Location = New System.Drawing.Point(146, 66)
        Me.ProductIDLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProductIDLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ProductIDLabel.Enabled = True
        Me.ProductIDLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.ProductIDLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProductIDLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductIDLabel.UseMnemonic = True
        Me.ProductIDLabel.Visible = True
        Me.ProductIDLabel.AutoSize = False
        Me.ProductIDLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductIDLabel.Name = "ProductIDLabel"
        '
        'ProductName_
        '
        Me.ProductName_.AutoSize = False
        Me.ProductName_.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.ProductName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductName_.Size = New System.Drawing.Size(219, 17)
        Me.ProductName_.AcceptsReturn = True
        Me.ProductName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ProductName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProductName_.CausesValidation = True
        Me.ProductName_.Enabled = True
        Me.ProductName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ProductName_.HideSelection = True
        Me.ProductName_.ReadOnly = False
        Me.ProductName_.MaxLength = 0
        Me.ProductName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ProductName_.MultiLine = True
        Me.ProductName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ProductName_.TabStop = True
        Me.ProductName_.Visible = True
        Me.ProductName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.ProductName"))
        Me.ProductName_.Location = New System.Drawing.Point(230, 91)
        Me.ProductName_.Name = "ProductName_"
        Me.ProductName_.TabIndex = 206
        Me.ProductName_.Text = ""
        '
        'ProductNameLabel
        '
        Me.ProductNameLabel.TabIndex = 207
        Me.ProductNameLabel.Text = "Product Name:"
        Me.ProductNameLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ProductNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductNameLabel.Size = New System.Drawing.Size(93, 19)
        Me.ProductNameLabel.Location = New System.Drawing.Point(127, 91)
        Me.ProductNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProductNameLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ProductNameLabel.Enabled = True
        Me.ProductNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.ProductNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProductNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductNameLabel.UseMnemonic = True
        Me.ProductNameLabel.Visible = True
        Me.ProductNameLabel.AutoSize = False
        Me.ProductNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProductNameLabel.Name = "ProductNameLabel"
        '
        'QuantityPerUnit_txt
        '
        Me.QuantityPerUnit_txt.AutoSize = False
        Me.QuantityPerUnit_txt.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.QuantityPerUnit_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityPerUnit_txt.Size = New System.Drawing.Size(219, 17)
        Me.QuantityPerUnit_txt.AcceptsReturn = True
        Me.QuantityPerUnit_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.QuantityPerUnit_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QuantityPerUnit_txt.CausesValidation = True
        Me.QuantityPerUnit_txt.Enabled = True
        Me.QuantityPerUnit_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QuantityPerUnit_txt.HideSelection = True
        Me.QuantityPerUnit_txt.ReadOnly = False
        Me.QuantityPerUnit_txt.MaxLength = 0
        Me.QuantityPerUnit_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QuantityPerUnit_txt.MultiLine = True
        Me.QuantityPerUnit_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QuantityPerUnit_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.QuantityPerUnit_txt.TabStop = True
        Me.QuantityPerUnit_txt.Visible = True
        Me.QuantityPerUnit_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityPerUnit_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.QuantityPerUnit"))
        Me.QuantityPerUnit_txt.Location = New System.Drawing.Point(230, 165)
        Me.QuantityPerUnit_txt.Name = "QuantityPerUnit_txt"
        Me.QuantityPerUnit_txt.TabIndex = 208
        Me.QuantityPerUnit_txt.Text = ""
        '
        'QuantityPerUnitLabel
        '
        Me.QuantityPerUnitLabel.TabIndex = 209
        Me.QuantityPerUnitLabel.Text = "Quantity Per Unit:"
        Me.QuantityPerUnitLabel.BackColor = System.Drawing.SystemColors.Control
        Me.QuantityPerUnitLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityPerUnitLabel.Size = New System.Drawing.Size(110, 19)
        Me.QuantityPerUnitLabel.Location = New System.Drawing.Point(110, 165)
        Me.QuantityPerUnitLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QuantityPerUnitLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.QuantityPerUnitLabel.Enabled = True
        Me.QuantityPerUnitLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.QuantityPerUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.QuantityPerUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QuantityPerUnitLabel.UseMnemonic = True
        Me.QuantityPerUnitLabel.Visible = True
        Me.QuantityPerUnitLabel.AutoSize = False
        Me.QuantityPerUnitLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.QuantityPerUnitLabel.Name = "QuantityPerUnitLabel"
        '
        'UnitPrice_txt
        '
        Me.UnitPrice_txt.AutoSize = False
        Me.UnitPrice_txt.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.UnitPrice_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPrice_txt.Size = New System.Drawing.Size(69, 17)
        Me.UnitPrice_txt.AcceptsReturn = True
        Me.UnitPrice_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.UnitPrice_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitPrice_txt.CausesValidation = True
        Me.UnitPrice_txt.Enabled = True
        Me.UnitPrice_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnitPrice_txt.HideSelection = True
        Me.UnitPrice_txt.ReadOnly = False
        Me.UnitPrice_txt.MaxLength = 0
        Me.UnitPrice_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitPrice_txt.MultiLine = True
        Me.UnitPrice_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitPrice_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.UnitPrice_txt.TabStop = True
        Me.UnitPrice_txt.Visible = True
        Me.UnitPrice_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitPrice_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.UnitPrice"))
        Me.UnitPrice_txt.Location = New System.Drawing.Point(230, 190)
        Me.UnitPrice_txt.Name = "UnitPrice_txt"
        Me.UnitPrice_txt.TabIndex = 210
        Me.UnitPrice_txt.Text = ""
        '
        'UnitPriceLabel
        '
        Me.UnitPriceLabel.TabIndex = 211
        Me.UnitPriceLabel.Text = "Unit Price:"
        Me.UnitPriceLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UnitPriceLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPriceLabel.Size = New System.Drawing.Size(69, 19)
        Me.UnitPriceLabel.Location = New System.Drawing.Point(151, 190)
        Me.UnitPriceLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitPriceLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.UnitPriceLabel.Enabled = True
        Me.UnitPriceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.UnitPriceLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitPriceLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitPriceLabel.UseMnemonic = True
        Me.UnitPriceLabel.Visible = True
        Me.UnitPriceLabel.AutoSize = False
        Me.UnitPriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitPriceLabel.Name = "UnitPriceLabel"
        '
        'UnitsInStock_txt
        '
        Me.UnitsInStock_txt.AutoSize = False
        Me.UnitsInStock_txt.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.UnitsInStock_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsInStock_txt.Size = New System.Drawing.Size(69, 17)
        Me.UnitsInStock_txt.AcceptsReturn = True
        Me.UnitsInStock_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.UnitsInStock_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitsInStock_txt.CausesValidation = True
        Me.UnitsInStock_txt.Enabled = True
        Me.UnitsInStock_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnitsInStock_txt.HideSelection = True
        Me.UnitsInStock_txt.ReadOnly = False
        Me.UnitsInStock_txt.MaxLength = 0
        Me.UnitsInStock_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitsInStock_txt.MultiLine = True
        Me.UnitsInStock_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitsInStock_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.UnitsInStock_txt.TabStop = True
        Me.UnitsInStock_txt.Visible = True
        Me.UnitsInStock_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitsInStock_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.UnitsInStock"))
        Me.UnitsInStock_txt.Location = New System.Drawing.Point(230, 215)
        Me.UnitsInStock_txt.Name = "UnitsInStock_txt"
        Me.UnitsInStock_txt.TabIndex = 212
        Me.UnitsInStock_txt.Text = ""
        '
        'UnitsInStockLabel
        '
        Me.UnitsInStockLabel.TabIndex = 213
        Me.UnitsInStockLabel.Text = "Units In Stock:"
        Me.UnitsInStockLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UnitsInStockLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsInStockLabel.Size = New System.Drawing.Size(94, 19)
        Me.UnitsInStockLabel.Location = New System.Drawing.Point(126, 215)
        Me.UnitsInStockLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitsInStockLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.UnitsInStockLabel.Enabled = True
        Me.UnitsInStockLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.UnitsInStockLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitsInStockLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitsInStockLabel.UseMnemonic = True
        Me.UnitsInStockLabel.Visible = True
        Me.UnitsInStockLabel.AutoSize = False
        Me.UnitsInStockLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitsInStockLabel.Name = "UnitsInStockLabel"
        '
        'UnitsOnOrder_txt
        '
        Me.UnitsOnOrder_txt.AutoSize = False
        Me.UnitsOnOrder_txt.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.UnitsOnOrder_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsOnOrder_txt.Size = New System.Drawing.Size(69, 17)
        Me.UnitsOnOrder_txt.AcceptsReturn = True
        Me.UnitsOnOrder_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.UnitsOnOrder_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitsOnOrder_txt.CausesValidation = True
        Me.UnitsOnOrder_txt.Enabled = True
        Me.UnitsOnOrder_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnitsOnOrder_txt.HideSelection = True
        Me.UnitsOnOrder_txt.ReadOnly = False
        Me.UnitsOnOrder_txt.MaxLength = 0
        Me.UnitsOnOrder_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitsOnOrder_txt.MultiLine = True
        Me.UnitsOnOrder_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitsOnOrder_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.UnitsOnOrder_txt.TabStop = True
        Me.UnitsOnOrder_txt.Visible = True
        Me.UnitsOnOrder_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitsOnOrder_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.UnitsOnOrder"))
        Me.UnitsOnOrder_txt.Location = New System.Drawing.Point(230, 240)
        Me.UnitsOnOrder_txt.Name = "UnitsOnOrder_txt"
        Me.UnitsOnOrder_txt.TabIndex = 214
        Me.UnitsOnOrder_txt.Text = ""
        '
        'UnitsOnOrderLabel
        '
        Me.UnitsOnOrderLabel.TabIndex = 215
        Me.UnitsOnOrderLabel.Text = "Units On Order:"
        Me.UnitsOnOrderLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UnitsOnOrderLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsOnOrderLabel.Size = New System.Drawing.Size(97, 19)
        Me.UnitsOnOrderLabel.Location = New System.Drawing.Point(123, 240)
        Me.UnitsOnOrderLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitsOnOrderLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.UnitsOnOrderLabel.Enabled = True
        Me.UnitsOnOrderLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.UnitsOnOrderLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitsOnOrderLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitsOnOrderLabel.UseMnemonic = True
        Me.UnitsOnOrderLabel.Visible = True
        Me.UnitsOnOrderLabel.AutoSize = False
        Me.UnitsOnOrderLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitsOnOrderLabel.Name = "UnitsOnOrderLabel"
        '
        'ReorderLevel_txt
        '
        Me.ReorderLevel_txt.AutoSize = False
        Me.ReorderLevel_txt.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.ReorderLevel_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReorderLevel_txt.Size = New System.Drawing.Size(69, 17)
        Me.ReorderLevel_txt.AcceptsReturn = True
        Me.ReorderLevel_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ReorderLevel_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReorderLevel_txt.CausesValidation = True
        Me.ReorderLevel_txt.Enabled = True
        Me.ReorderLevel_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReorderLevel_txt.HideSelection = True
        Me.ReorderLevel_txt.ReadOnly = False
        Me.ReorderLevel_txt.MaxLength = 0
        Me.ReorderLevel_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ReorderLevel_txt.MultiLine = True
        Me.ReorderLevel_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReorderLevel_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ReorderLevel_txt.TabStop = True
        Me.ReorderLevel_txt.Visible = True
        Me.ReorderLevel_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReorderLevel_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductsDataSet, "Products.ReorderLevel"))
        Me.ReorderLevel_txt.Location = New System.Drawing.Point(230, 264)
        Me.ReorderLevel_txt.Name = "ReorderLevel_txt"
        Me.ReorderLevel_txt.TabIndex = 216
        Me.ReorderLevel_txt.Text = ""
        '
        'ReorderLevelLabel
        '
        Me.ReorderLevelLabel.TabIndex = 217
        Me.ReorderLevelLabel.Text = "Reorder Level:"
        Me.ReorderLevelLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ReorderLevelLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReorderLevelLabel.Size = New System.Drawing.Size(93, 19)
        Me.ReorderLevelLabel.Location = New System.Drawing.Point(127, 264)
        Me.ReorderLevelLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReorderLevelLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ReorderLevelLabel.Enabled = True
        Me.ReorderLevelLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.ReorderLevelLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReorderLevelLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReorderLevelLabel.UseMnemonic = True
        Me.ReorderLevelLabel.Visible = True
        Me.ReorderLevelLabel.AutoSize = False
        Me.ReorderLevelLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReorderLevelLabel.Name = "ReorderLevelLabel"
        '
        'Discontinued
        '
        Me.Discontinued.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Discontinued.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Discontinued.Text = ""
        Me.Discontinued.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Discontinued.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me.Discontinued.BackColor = System.Drawing.SystemColors.Control
        Me.Discontinued.CausesValidation = True
        Me.Discontinued.Cursor = System.Windows.Forms.Cursors.Default
        Me.Discontinued.Enabled = True
        Me.Discontinued.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Discontinued.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discontinued.Location = New System.Drawing.Point(432, 269)
        Me.Discontinued.Name = "Discontinued"
        Me.Discontinued.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Discontinued.Size = New System.Drawing.Size(15, 24)
        Me.Discontinued.TabIndex = 218
        Me.Discontinued.TabStop = True
        Me.Discontinued.Visible = True
        '
        'DiscontinuedLabel
        '
        Me.DiscontinuedLabel.TabIndex = 219
        Me.DiscontinuedLabel.Text = "Discontinued:"
        Me.DiscontinuedLabel.BackColor = System.Drawing.SystemColors.Control
        Me.DiscontinuedLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscontinuedLabel.Size = New System.Drawing.Size(87, 19)
        Me.DiscontinuedLabel.Location = New System.Drawing.Point(332, 264)
        Me.DiscontinuedLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DiscontinuedLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.DiscontinuedLabel.Enabled = True
        Me.DiscontinuedLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.DiscontinuedLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DiscontinuedLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiscontinuedLabel.UseMnemonic = True
        Me.DiscontinuedLabel.Visible = True
        Me.DiscontinuedLabel.AutoSize = False
        Me.DiscontinuedLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DiscontinuedLabel.Name = "DiscontinuedLabel"
        '
        'CategoryID
        '
        Me.CategoryID.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.CategoryID.CausesValidation = True
        Me.CategoryID.Cursor = System.Windows.Forms.Cursors.Default
        Me.CategoryID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.CategoryID.Enabled = True
        Me.CategoryID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CategoryID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategoryID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryID.IntegralHeight = True
        Me.CategoryID.Location = New System.Drawing.Point(230, 140)
        Me.CategoryID.Name = "CategoryID"
        Me.CategoryID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryID.Size = New System.Drawing.Size(123, 19)
        Me.CategoryID.Sorted = False
        Me.CategoryID.TabIndex = 220
        Me.CategoryID.TabStop = True
        Me.CategoryID.Visible = True
        '
        'CategoryLabel
        '
        Me.CategoryLabel.TabIndex = 221
        Me.CategoryLabel.Text = "Category:"
        Me.CategoryLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CategoryLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLabel.Size = New System.Drawing.Size(63, 19)
        Me.CategoryLabel.Location = New System.Drawing.Point(157, 140)
        Me.CategoryLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategoryLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CategoryLabel.Enabled = True
        Me.CategoryLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.CategoryLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CategoryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryLabel.UseMnemonic = True
        Me.CategoryLabel.Visible = True
        Me.CategoryLabel.AutoSize = False
        Me.CategoryLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CategoryLabel.Name = "CategoryLabel"
        '
        'SupplierID
        '
        Me.SupplierID.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(204, Byte))
        Me.SupplierID.CausesValidation = True
        Me.SupplierID.Cursor = System.Windows.Forms.Cursors.Default
        Me.SupplierID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.SupplierID.Enabled = True
        Me.SupplierID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SupplierID.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SupplierID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierID.IntegralHeight = True
        Me.SupplierID.Location = New System.Drawing.Point(230, 116)
        Me.SupplierID.Name = "SupplierID"
        Me.SupplierID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SupplierID.Size = New System.Drawing.Size(219, 19)
        Me.SupplierID.Sorted = False
        Me.SupplierID.TabIndex = 222
        Me.SupplierID.TabStop = True
        Me.SupplierID.Visible = True
        '
        'SupplierLabel
        '
        Me.SupplierLabel.TabIndex = 223
        Me.SupplierLabel.Text = "Supplier:"
        Me.SupplierLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SupplierLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplierLabel.Size = New System.Drawing.Size(59, 19)
        Me.SupplierLabel.Location = New System.Drawing.Point(161, 116)
        Me.SupplierLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SupplierLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SupplierLabel.Enabled = True
        Me.SupplierLabel.ForeColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(128, Byte))
        Me.SupplierLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SupplierLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SupplierLabel.UseMnemonic = True
        Me.SupplierLabel.Visible = True
        Me.SupplierLabel.AutoSize = False
        Me.SupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SupplierLabel.Name = "SupplierLabel"
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnNavFirst.TabIndex = 7
        Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
        Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavFirst.Location = New System.Drawing.Point(0, 316)
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.TabIndex = 8
        Me.btnNavPrev.Image = CType(resources.GetObject("btnNavPrev.Image"), System.Drawing.Image)
        Me.btnNavPrev.Size = New System.Drawing.Size(30, 30)
        Me.btnNavPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavPrev.Location = New System.Drawing.Point(31, 316)
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(104, 30)
        Me.lblNavLocation.TabIndex = 9
        Me.lblNavLocation.Text = "No Records"
        Me.lblNavLocation.Location = New System.Drawing.Point(62, 316)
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
        Me.btnNavNext.Location = New System.Drawing.Point(167, 316)
        Me.btnNavNext.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavLast
        '
        Me.btnNavLast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavLast.Name = "btnNavLast"
        Me.btnNavLast.Size = New System.Drawing.Size(30, 30)
        Me.btnNavLast.TabIndex = 11
        Me.btnNavLast.Image = CType(resources.GetObject("btnNavLast.Image"), System.Drawing.Image)
        Me.btnNavLast.Location = New System.Drawing.Point(198, 316)
        Me.btnNavLast.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 101
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Size = New System.Drawing.Size(30, 30)
        Me.btnClose.Location = New System.Drawing.Point(353, 316)
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.TabIndex = 102
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.Size = New System.Drawing.Size(30, 30)
        Me.btnRefresh.Location = New System.Drawing.Point(322, 316)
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
        Me.btnDelete.Location = New System.Drawing.Point(291, 316)
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnUpdate
        '
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUpdate.TabIndex = 104
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(260, 316)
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
        Me.btnAdd.Location = New System.Drawing.Point(229, 316)
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'Products
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
        Me.ClientSize = New System.Drawing.Size(527, 345)
        Me.Controls.Add(Me.SupplierLabel)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.DiscontinuedLabel)
        Me.Controls.Add(Me.ReorderLevelLabel)
        Me.Controls.Add(Me.UnitsOnOrderLabel)
        Me.Controls.Add(Me.UnitsInStockLabel)
        Me.Controls.Add(Me.UnitPriceLabel)
        Me.Controls.Add(Me.QuantityPerUnitLabel)
        Me.Controls.Add(Me.ProductNameLabel)
        Me.Controls.Add(Me.ProductIDLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.PreviewReport)
        Me.Controls.Add(Me.OutputToHTML)
        Me.Controls.Add(Me.ProductID_txt)
        Me.Controls.Add(Me.ProductName_)
        Me.Controls.Add(Me.QuantityPerUnit_txt)
        Me.Controls.Add(Me.UnitPrice_txt)
        Me.Controls.Add(Me.UnitsInStock_txt)
        Me.Controls.Add(Me.UnitsOnOrder_txt)
        Me.Controls.Add(Me.ReorderLevel_txt)
        Me.Controls.Add(Me.Discontinued)
        Me.Controls.Add(Me.CategoryID)
        Me.Controls.Add(Me.SupplierID)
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
        Me.Name = "Products"
        Me.Text = "Products"
        CType(Me.objProductsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
