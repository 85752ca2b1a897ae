Partial Class ProductList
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
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents objProductListDataSet As northwind.ProductsDataSet
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents ProductName_ As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityPerUnit_txt As System.Windows.Forms.TextBox
    Friend WithEvents QuantityPerUnitLabel As System.Windows.Forms.Label
    Friend WithEvents UnitPrice_txt As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceLabel As System.Windows.Forms.Label
    Friend WithEvents Discontinued As System.Windows.Forms.CheckBox
    Friend WithEvents DiscontinuedLabel As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductList))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.objProductListDataSet = New northwind.ProductsDataSet()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.ProductName_ = New System.Windows.Forms.TextBox()
        Me.ProductNameLabel = New System.Windows.Forms.Label()
        Me.QuantityPerUnit_txt = New System.Windows.Forms.TextBox()
        Me.QuantityPerUnitLabel = New System.Windows.Forms.Label()
        Me.UnitPrice_txt = New System.Windows.Forms.TextBox()
        Me.UnitPriceLabel = New System.Windows.Forms.Label()
        Me.Discontinued = New System.Windows.Forms.CheckBox()
        Me.DiscontinuedLabel = New System.Windows.Forms.Label()
        CType(Me.objProductListDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ProductID, ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPrice" & _
        ", UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued FROM Products"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=..\Data\northwind.mdb;Password=;User" & _
        " ID=Admin"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Products", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ProductID", "ProductID"), New System.Data.Common.DataColumnMapping("ProductName", "ProductName"), New System.Data.Common.DataColumnMapping("SupplierID", "SupplierID"), New System.Data.Common.DataColumnMapping("CategoryID", "CategoryID"), New System.Data.Common.DataColumnMapping("QuantityPerUnit", "QuantityPerUnit"), New System.Data.Common.DataColumnMapping("UnitPrice", "UnitPrice"), New System.Data.Common.DataColumnMapping("UnitsInStock", "UnitsInStock"), New System.Data.Common.DataColumnMapping("UnitsOnOrder", "UnitsOnOrder"), New System.Data.Common.DataColumnMapping("ReorderLevel", "ReorderLevel"), New System.Data.Common.DataColumnMapping("Discontinued", "Discontinued")})})
        '
        'objProductListDataSet
        '
        Me.objProductListDataSet.DataSetName = "ProductListDataSet"
        Me.objProductListDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VScrollBar1.Location = New System.Drawing.Point(463, 20)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(21, 56)
        Me.VScrollBar1.TabIndex = 300
        Me.VScrollBar1.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'ProductName_
        '
        Me.ProductName_.AutoSize = False
        Me.ProductName_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProductName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductName_.Size = New System.Drawing.Size(207, 20)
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
        Me.ProductName_.Multiline = True
        Me.ProductName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ProductName_.TabStop = True
        Me.ProductName_.Visible = True
        Me.ProductName_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProductName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductListDataSet, "Products.ProductName"))
        Me.ProductName_.Location = New System.Drawing.Point(137, 8)
        Me.ProductName_.Name = "ProductName_"
        Me.ProductName_.TabIndex = 201
        Me.ProductName_.Text = ""
        '
        'ProductNameLabel
        '
        Me.ProductNameLabel.TabIndex = 202
        Me.ProductNameLabel.Text = "Product Name:"
        Me.ProductNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProductNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductNameLabel.Size = New System.Drawing.Size(90, 16)
        Me.ProductNameLabel.Location = New System.Drawing.Point(37, 8)
        Me.ProductNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProductNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ProductNameLabel.Enabled = True
        Me.ProductNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProductNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProductNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductNameLabel.UseMnemonic = True
        Me.ProductNameLabel.Visible = True
        Me.ProductNameLabel.AutoSize = False
        Me.ProductNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProductNameLabel.Name = "ProductNameLabel"
        '
        'QuantityPerUnit_txt
        '
        Me.QuantityPerUnit_txt.AutoSize = False
        Me.QuantityPerUnit_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.QuantityPerUnit_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityPerUnit_txt.Size = New System.Drawing.Size(138, 20)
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
        Me.QuantityPerUnit_txt.Multiline = True
        Me.QuantityPerUnit_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QuantityPerUnit_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.QuantityPerUnit_txt.TabStop = True
        Me.QuantityPerUnit_txt.Visible = True
        Me.QuantityPerUnit_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuantityPerUnit_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductListDataSet, "Products.QuantityPerUnit"))
        Me.QuantityPerUnit_txt.Location = New System.Drawing.Point(137, 32)
        Me.QuantityPerUnit_txt.Name = "QuantityPerUnit_txt"
        Me.QuantityPerUnit_txt.TabIndex = 203
        Me.QuantityPerUnit_txt.Text = ""
        '
        'QuantityPerUnitLabel
        '
        Me.QuantityPerUnitLabel.TabIndex = 204
        Me.QuantityPerUnitLabel.Text = "Quantity Per Unit:"
        Me.QuantityPerUnitLabel.BackColor = System.Drawing.Color.Transparent
        Me.QuantityPerUnitLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityPerUnitLabel.Size = New System.Drawing.Size(107, 16)
        Me.QuantityPerUnitLabel.Location = New System.Drawing.Point(20, 32)
        Me.QuantityPerUnitLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QuantityPerUnitLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.QuantityPerUnitLabel.Enabled = True
        Me.QuantityPerUnitLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.QuantityPerUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.QuantityPerUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QuantityPerUnitLabel.UseMnemonic = True
        Me.QuantityPerUnitLabel.Visible = True
        Me.QuantityPerUnitLabel.AutoSize = False
        Me.QuantityPerUnitLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QuantityPerUnitLabel.Name = "QuantityPerUnitLabel"
        '
        'UnitPrice_txt
        '
        Me.UnitPrice_txt.AutoSize = False
        Me.UnitPrice_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UnitPrice_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPrice_txt.Size = New System.Drawing.Size(53, 20)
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
        Me.UnitPrice_txt.Multiline = True
        Me.UnitPrice_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitPrice_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.UnitPrice_txt.TabStop = True
        Me.UnitPrice_txt.Visible = True
        Me.UnitPrice_txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitPrice_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objProductListDataSet, "Products.UnitPrice"))
        Me.UnitPrice_txt.Location = New System.Drawing.Point(362, 32)
        Me.UnitPrice_txt.Name = "UnitPrice_txt"
        Me.UnitPrice_txt.TabIndex = 205
        Me.UnitPrice_txt.Text = ""
        '
        'UnitPriceLabel
        '
        Me.UnitPriceLabel.TabIndex = 206
        Me.UnitPriceLabel.Text = "Unit Price:"
        Me.UnitPriceLabel.BackColor = System.Drawing.Color.Transparent
        Me.UnitPriceLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPriceLabel.Size = New System.Drawing.Size(66, 16)
        Me.UnitPriceLabel.Location = New System.Drawing.Point(286, 32)
        Me.UnitPriceLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnitPriceLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.UnitPriceLabel.Enabled = True
        Me.UnitPriceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UnitPriceLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitPriceLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitPriceLabel.UseMnemonic = True
        Me.UnitPriceLabel.Visible = True
        Me.UnitPriceLabel.AutoSize = False
        Me.UnitPriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnitPriceLabel.Name = "UnitPriceLabel"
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
        Me.Discontinued.Location = New System.Drawing.Point(362, 10)
        Me.Discontinued.Name = "Discontinued"
        Me.Discontinued.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Discontinued.Size = New System.Drawing.Size(15, 24)
        Me.Discontinued.TabIndex = 207
        Me.Discontinued.TabStop = True
        Me.Discontinued.Visible = True
        '
        'DiscontinuedLabel
        '
        Me.DiscontinuedLabel.TabIndex = 208
        Me.DiscontinuedLabel.Text = "Discontinued"
        Me.DiscontinuedLabel.BackColor = System.Drawing.Color.Transparent
        Me.DiscontinuedLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscontinuedLabel.Size = New System.Drawing.Size(80, 16)
        Me.DiscontinuedLabel.Location = New System.Drawing.Point(378, 8)
        Me.DiscontinuedLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DiscontinuedLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.DiscontinuedLabel.Enabled = True
        Me.DiscontinuedLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DiscontinuedLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DiscontinuedLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiscontinuedLabel.UseMnemonic = True
        Me.DiscontinuedLabel.Visible = True
        Me.DiscontinuedLabel.AutoSize = False
        Me.DiscontinuedLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DiscontinuedLabel.Name = "DiscontinuedLabel"
        '
        'ProductList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(524, 173)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.DiscontinuedLabel)
        Me.Controls.Add(Me.UnitPriceLabel)
        Me.Controls.Add(Me.QuantityPerUnitLabel)
        Me.Controls.Add(Me.ProductNameLabel)
        Me.Controls.Add(Me.ProductName_)
        Me.Controls.Add(Me.QuantityPerUnit_txt)
        Me.Controls.Add(Me.UnitPrice_txt)
        Me.Controls.Add(Me.Discontinued)
        Me.Name = "Product List"
        Me.Text = "Product List"
        CType(Me.objProductListDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
