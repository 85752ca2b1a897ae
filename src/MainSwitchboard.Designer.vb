Partial Class MainSwitchboard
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

    Friend WithEvents Box7 As System.Windows.Forms.Label
    Friend WithEvents ExitMicrosoftAccess As System.Windows.Forms.Button
    Friend WithEvents DisplayDatabaseWindow As System.Windows.Forms.Button
    Friend WithEvents SalesReportsDialog As System.Windows.Forms.Button
    Friend WithEvents Categories As System.Windows.Forms.Button
    Friend WithEvents Products As System.Windows.Forms.Button
    Friend WithEvents Suppliers As System.Windows.Forms.Button
    Friend WithEvents Orders As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Box14 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainSwitchboard))
        Me.Box7 = New System.Windows.Forms.Label
        Me.ExitMicrosoftAccess = New System.Windows.Forms.Button
        Me.DisplayDatabaseWindow = New System.Windows.Forms.Button
        Me.SalesReportsDialog = New System.Windows.Forms.Button
        Me.Categories = New System.Windows.Forms.Button
        Me.Products = New System.Windows.Forms.Button
        Me.Suppliers = New System.Windows.Forms.Button
        Me.Orders = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.Box14 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Box7
        '
        Me.Box7.BackColor = System.Drawing.SystemColors.Control
        Me.Box7.Name = "Box7"
        Me.Box7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Box7.Size = New System.Drawing.Size(173, 98)
        Me.Box7.Location = New System.Drawing.Point(221, 32)
        Me.Box7.TabIndex = 200
        '
        'ExitMicrosoftAccess
        '
        Me.ExitMicrosoftAccess.Text = "Exit Microsoft Access"
        Me.ExitMicrosoftAccess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExitMicrosoftAccess.BackColor = System.Drawing.SystemColors.Control
        Me.ExitMicrosoftAccess.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitMicrosoftAccess.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitMicrosoftAccess.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitMicrosoftAccess.Location = New System.Drawing.Point(48, 192)
        Me.ExitMicrosoftAccess.Name = "ExitMicrosoftAccess"
        Me.ExitMicrosoftAccess.Size = New System.Drawing.Size(143, 29)
        Me.ExitMicrosoftAccess.TabIndex = 201
        Me.ExitMicrosoftAccess.TabStop = True
        Me.ExitMicrosoftAccess.Visible = True
        '
        'DisplayDatabaseWindow
        '
        Me.DisplayDatabaseWindow.Text = "Display Database Window"
        Me.DisplayDatabaseWindow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DisplayDatabaseWindow.BackColor = System.Drawing.SystemColors.Control
        Me.DisplayDatabaseWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.DisplayDatabaseWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisplayDatabaseWindow.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayDatabaseWindow.Location = New System.Drawing.Point(236, 192)
        Me.DisplayDatabaseWindow.Name = "DisplayDatabaseWindow"
        Me.DisplayDatabaseWindow.Size = New System.Drawing.Size(143, 29)
        Me.DisplayDatabaseWindow.TabIndex = 202
        Me.DisplayDatabaseWindow.TabStop = True
        Me.DisplayDatabaseWindow.Visible = True
        '
        'SalesReportsDialog
        '
        Me.SalesReportsDialog.Text = "Print Sales Reports"
        Me.SalesReportsDialog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SalesReportsDialog.BackColor = System.Drawing.SystemColors.Control
        Me.SalesReportsDialog.Cursor = System.Windows.Forms.Cursors.Default
        Me.SalesReportsDialog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SalesReportsDialog.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesReportsDialog.Location = New System.Drawing.Point(236, 147)
        Me.SalesReportsDialog.Name = "SalesReportsDialog"
        Me.SalesReportsDialog.Size = New System.Drawing.Size(143, 29)
        Me.SalesReportsDialog.TabIndex = 203
        Me.SalesReportsDialog.TabStop = True
        Me.SalesReportsDialog.Visible = True
        '
        'Categories
        '
        Me.Categories.Text = "Categories"
        Me.Categories.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Categories.BackColor = System.Drawing.SystemColors.Control
        Me.Categories.Cursor = System.Windows.Forms.Cursors.Default
        Me.Categories.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Categories.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Categories.Location = New System.Drawing.Point(232, 48)
        Me.Categories.Name = "Categories"
        Me.Categories.Size = New System.Drawing.Size(68, 29)
        Me.Categories.TabIndex = 204
        Me.Categories.TabStop = True
        Me.Categories.Visible = True
        '
        'Products
        '
        Me.Products.Text = "Products"
        Me.Products.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Products.BackColor = System.Drawing.SystemColors.Control
        Me.Products.Cursor = System.Windows.Forms.Cursors.Default
        Me.Products.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Products.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Products.Location = New System.Drawing.Point(232, 89)
        Me.Products.Name = "Products"
        Me.Products.Size = New System.Drawing.Size(68, 29)
        Me.Products.TabIndex = 205
        Me.Products.TabStop = True
        Me.Products.Visible = True
        '
        'Suppliers
        '
        Me.Suppliers.Text = "Suppliers"
        Me.Suppliers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Suppliers.BackColor = System.Drawing.SystemColors.Control
        Me.Suppliers.Cursor = System.Windows.Forms.Cursors.Default
        Me.Suppliers.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Suppliers.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suppliers.Location = New System.Drawing.Point(318, 48)
        Me.Suppliers.Name = "Suppliers"
        Me.Suppliers.Size = New System.Drawing.Size(68, 29)
        Me.Suppliers.TabIndex = 206
        Me.Suppliers.TabStop = True
        Me.Suppliers.Visible = True
        '
        'Orders
        '
        Me.Orders.Text = "Orders"
        Me.Orders.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Orders.BackColor = System.Drawing.SystemColors.Control
        Me.Orders.Cursor = System.Windows.Forms.Cursors.Default
        Me.Orders.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Orders.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Orders.Location = New System.Drawing.Point(318, 89)
        Me.Orders.Name = "Orders"
        Me.Orders.Size = New System.Drawing.Size(68, 29)
        Me.Orders.TabIndex = 207
        Me.Orders.TabStop = True
        Me.Orders.Visible = True
        '
        'Label8
        '
        Me.Label8.TabIndex = 208
        Me.Label8.Text = "View Product and Order Information:"
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Size = New System.Drawing.Size(176, 14)
        Me.Label8.Location = New System.Drawing.Point(221, 16)
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label8.Enabled = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.UseMnemonic = True
        Me.Label8.Visible = True
        Me.Label8.AutoSize = False
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label8.Name = "Label8"
        '
        'Logo
        '
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(157, 151)
        Me.Logo.Location = New System.Drawing.Point(44, 22)
        Me.Logo.TabIndex = 209
        Me.Logo.TabStop = False
        Me.Logo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Logo.BackColor = System.Drawing.Color.Transparent
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Logo.Visible = True
        '
        'Box14
        '
        Me.Box14.BackColor = System.Drawing.Color.White
        Me.Box14.Name = "Box14"
        Me.Box14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Box14.Size = New System.Drawing.Size(157, 151)
        Me.Box14.Location = New System.Drawing.Point(42, 22)
        Me.Box14.TabIndex = 209
        '
        'MainSwitchboard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(412, 293)
        Me.Controls.Add(Label8)
        Me.Controls.Add(ExitMicrosoftAccess)
        Me.Controls.Add(DisplayDatabaseWindow)
        Me.Controls.Add(SalesReportsDialog)
        Me.Controls.Add(Categories)
        Me.Controls.Add(Products)
        Me.Controls.Add(Suppliers)
        Me.Controls.Add(Orders)
        Me.Controls.Add(Logo)
        Me.Controls.Add(Box7)
        Me.Controls.Add(Box14)
        Me.Name = "Main Switchboard"
        Me.Text = "Main Switchboard"
        Me.ResumeLayout(False)

    End Sub

End Class
