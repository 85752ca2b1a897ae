Partial Class Categories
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
    Friend WithEvents objCategoriesDataSet As Global.northwind.northwind.CategoriesDataSet
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavLast As System.Windows.Forms.Button
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents CategoryName_ As System.Windows.Forms.TextBox
    Friend WithEvents CategoryNameLabel As System.Windows.Forms.Label
    Friend WithEvents Description_txt As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents Picture_ As System.Windows.Forms.PictureBox
    Friend WithEvents PictureLabel As System.Windows.Forms.Label
    Friend WithEvents ProductList As System.Windows.Forms.DataGrid

    'Required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Categories))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.objCategoriesDataSet = New Global.northwind.northwind.CategoriesDataSet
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
        Me.CategoryName_ = New System.Windows.Forms.TextBox
        Me.CategoryNameLabel = New System.Windows.Forms.Label
        Me.Description_txt = New System.Windows.Forms.TextBox
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.Picture_ = New System.Windows.Forms.PictureBox
        Me.PictureLabel = New System.Windows.Forms.Label
        Me.ProductList = New System.Windows.Forms.DataGrid
        CType(Me.objCategoriesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT CategoryID, CategoryName, Description, Picture FROM Categories"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT  INTO Categories (CategoryName, Description ) VALUES (?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CategoryName", System.Data.OleDb.OleDbType.VarWChar, 15, "CategoryName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Description", System.Data.OleDb.OleDbType.VarWChar, 0, "Description"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE  Categories SET CategoryName = ?, Description = ? WHERE (CategoryID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("CategoryName", System.Data.OleDb.OleDbType.VarWChar, 15, "CategoryName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Description", System.Data.OleDb.OleDbType.VarWChar, 0, "Description"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CategoryID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CategoryID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE  FROM Categories WHERE (CategoryID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CategoryID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CategoryID", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Categories", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CategoryID", "CategoryID"), New System.Data.Common.DataColumnMapping("CategoryName", "CategoryName"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'objCategoriesDataSet
        '
        Me.objCategoriesDataSet.DataSetName = "CategoriesDataSet"
        Me.objCategoriesDataSet.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'CategoryName_
        '
        Me.CategoryName_.AutoSize = False
        Me.CategoryName_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CategoryName_.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryName_.Size = New System.Drawing.Size(174, 17)
        Me.CategoryName_.AcceptsReturn = True
        Me.CategoryName_.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CategoryName_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategoryName_.CausesValidation = True
        Me.CategoryName_.Enabled = True
        Me.CategoryName_.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CategoryName_.HideSelection = True
        Me.CategoryName_.ReadOnly = False
        Me.CategoryName_.MaxLength = 0
        Me.CategoryName_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CategoryName_.Multiline = True
        Me.CategoryName_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryName_.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.CategoryName_.TabStop = True
        Me.CategoryName_.Visible = True
        Me.CategoryName_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CategoryName_.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCategoriesDataSet, "Categories.CategoryName"))
        Me.CategoryName_.Location = New System.Drawing.Point(144, 18)
        Me.CategoryName_.Name = "CategoryName_"
        Me.CategoryName_.TabIndex = 201
        Me.CategoryName_.Text = ""
        '
        'CategoryNameLabel
        '
        Me.CategoryNameLabel.TabIndex = 202
        Me.CategoryNameLabel.Text = "Category Name:"
        Me.CategoryNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CategoryNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryNameLabel.Size = New System.Drawing.Size(96, 15)
        Me.CategoryNameLabel.Location = New System.Drawing.Point(38, 18)
        Me.CategoryNameLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategoryNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.CategoryNameLabel.Enabled = True
        Me.CategoryNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CategoryNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CategoryNameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryNameLabel.UseMnemonic = True
        Me.CategoryNameLabel.Visible = True
        Me.CategoryNameLabel.AutoSize = False
        Me.CategoryNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CategoryNameLabel.Name = "CategoryNameLabel"
        '
        'Description_txt
        '
        Me.Description_txt.AutoSize = False
        Me.Description_txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Description_txt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description_txt.Size = New System.Drawing.Size(175, 74)
        Me.Description_txt.AcceptsReturn = True
        Me.Description_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Description_txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Description_txt.CausesValidation = True
        Me.Description_txt.Enabled = True
        Me.Description_txt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description_txt.HideSelection = True
        Me.Description_txt.ReadOnly = False
        Me.Description_txt.MaxLength = 0
        Me.Description_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Description_txt.Multiline = True
        Me.Description_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Description_txt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Description_txt.TabStop = True
        Me.Description_txt.Visible = True
        Me.Description_txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Description_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.objCategoriesDataSet, "Categories.Description"))
        Me.Description_txt.Location = New System.Drawing.Point(144, 50)
        Me.Description_txt.Name = "Description_txt"
        Me.Description_txt.TabIndex = 203
        Me.Description_txt.Text = ""
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.TabIndex = 204
        Me.DescriptionLabel.Text = "Description:"
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Size = New System.Drawing.Size(74, 15)
        Me.DescriptionLabel.Location = New System.Drawing.Point(60, 50)
        Me.DescriptionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.DescriptionLabel.Enabled = True
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DescriptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DescriptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DescriptionLabel.UseMnemonic = True
        Me.DescriptionLabel.Visible = True
        Me.DescriptionLabel.AutoSize = False
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DescriptionLabel.Name = "DescriptionLabel"
        '
        'Picture_
        '
        Me.Picture_.Location = New System.Drawing.Point(405, 18)
        Me.Picture_.Name = "Picture_"
        Me.Picture_.Size = New System.Drawing.Size(172, 120)
        Me.Picture_.TabIndex = 205
        Me.Picture_.TabStop = False
        Me.Picture_.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Picture_.BackColor = System.Drawing.Color.White
        Me.Picture_.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture_.Visible = True
        '
        'PictureLabel
        '
        Me.PictureLabel.TabIndex = 206
        Me.PictureLabel.Text = "Picture:"
        Me.PictureLabel.BackColor = System.Drawing.Color.Transparent
        Me.PictureLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureLabel.Size = New System.Drawing.Size(50, 15)
        Me.PictureLabel.Location = New System.Drawing.Point(344, 18)
        Me.PictureLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PictureLabel.Enabled = True
        Me.PictureLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureLabel.UseMnemonic = True
        Me.PictureLabel.Visible = True
        Me.PictureLabel.AutoSize = False
        Me.PictureLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureLabel.Name = "PictureLabel"
        '
        'ProductList
        '
        Me.ProductList.Location = New System.Drawing.Point(68, 155)
        Me.ProductList.Size = New System.Drawing.Size(480, 130)
        Me.ProductList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProductList.Name = "ProductList"
        Me.ProductList.TabIndex = 207
        '
        'btnNavFirst
        '
        Me.btnNavFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(30, 30)
        Me.btnNavFirst.TabIndex = 7
        Me.btnNavFirst.Image = CType(resources.GetObject("btnNavFirst.Image"), System.Drawing.Image)
        Me.btnNavFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavFirst.Location = New System.Drawing.Point(0, 355)
        '
        'btnNavPrev
        '
        Me.btnNavPrev.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.TabIndex = 8
        Me.btnNavPrev.Image = CType(resources.GetObject("btnNavPrev.Image"), System.Drawing.Image)
        Me.btnNavPrev.Size = New System.Drawing.Size(30, 30)
        Me.btnNavPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNavPrev.Location = New System.Drawing.Point(31, 355)
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(104, 30)
        Me.lblNavLocation.TabIndex = 9
        Me.lblNavLocation.Text = "No Records"
        Me.lblNavLocation.Location = New System.Drawing.Point(62, 355)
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
        Me.btnNavNext.Location = New System.Drawing.Point(167, 355)
        Me.btnNavNext.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnNavLast
        '
        Me.btnNavLast.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNavLast.Name = "btnNavLast"
        Me.btnNavLast.Size = New System.Drawing.Size(30, 30)
        Me.btnNavLast.TabIndex = 11
        Me.btnNavLast.Image = CType(resources.GetObject("btnNavLast.Image"), System.Drawing.Image)
        Me.btnNavLast.Location = New System.Drawing.Point(198, 355)
        Me.btnNavLast.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 101
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Size = New System.Drawing.Size(30, 30)
        Me.btnClose.Location = New System.Drawing.Point(353, 355)
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.TabIndex = 102
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.Size = New System.Drawing.Size(30, 30)
        Me.btnRefresh.Location = New System.Drawing.Point(322, 355)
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
        Me.btnDelete.Location = New System.Drawing.Point(291, 355)
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnUpdate
        '
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnUpdate.TabIndex = 104
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(260, 355)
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
        Me.btnAdd.Location = New System.Drawing.Point(229, 355)
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'Categories
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(595, 383)
        Me.Controls.Add(Me.PictureLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.CategoryNameLabel)
        Me.Controls.Add(Me.CategoryName_)
        Me.Controls.Add(Me.Description_txt)
        Me.Controls.Add(Me.Picture_)
        Me.Controls.Add(Me.ProductList)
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
        Me.Name = "Categories"
        Me.Text = "Categories"
        CType(Me.objCategoriesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
