Partial Class FormMenu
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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuForm As System.Windows.Forms.MenuItem
    Friend WithEvents cmdExit As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MfrmStartup As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCategories As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCustomerLabelsDialog As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCustomerOrders As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCustomerOrdersSubform2 As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCustomerPhoneList As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCustomers As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmProductList As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmCustomerOrdersSubform1 As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmEmployees As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmEmployeespagebreak As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmMainSwitchboard As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmOrders As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmOrdersSubform As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmProducts As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmSalesbyYearDialog As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmSalesReportsDialog As System.Windows.Forms.MenuItem
    Friend WithEvents MfrmSuppliers As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents Menuabout As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuForm = New System.Windows.Forms.MenuItem
        Me.cmdExit = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MfrmStartup = New System.Windows.Forms.MenuItem
        Me.MfrmCategories = New System.Windows.Forms.MenuItem
        Me.MfrmCustomerLabelsDialog = New System.Windows.Forms.MenuItem
        Me.MfrmCustomerOrders = New System.Windows.Forms.MenuItem
        Me.MfrmCustomerOrdersSubform2 = New System.Windows.Forms.MenuItem
        Me.MfrmCustomerPhoneList = New System.Windows.Forms.MenuItem
        Me.MfrmCustomers = New System.Windows.Forms.MenuItem
        Me.MfrmProductList = New System.Windows.Forms.MenuItem
        Me.MfrmCustomerOrdersSubform1 = New System.Windows.Forms.MenuItem
        Me.MfrmEmployees = New System.Windows.Forms.MenuItem
        Me.MfrmEmployeespagebreak = New System.Windows.Forms.MenuItem
        Me.MfrmMainSwitchboard = New System.Windows.Forms.MenuItem
        Me.MfrmOrders = New System.Windows.Forms.MenuItem
        Me.MfrmOrdersSubform = New System.Windows.Forms.MenuItem
        Me.MfrmProducts = New System.Windows.Forms.MenuItem
        Me.MfrmSalesbyYearDialog = New System.Windows.Forms.MenuItem
        Me.MfrmSalesReportsDialog = New System.Windows.Forms.MenuItem
        Me.MfrmSuppliers = New System.Windows.Forms.MenuItem
        Me.MenuHelp = New System.Windows.Forms.MenuItem
        Me.Menuabout = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuForm, Me.MenuHelp})
        '
        'MenuForm
        '
        Me.MenuForm.Index = 0
        Me.MenuForm.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MfrmStartup, Me.MfrmCategories, Me.MfrmCustomerLabelsDialog, Me.MfrmCustomerOrders, Me.MfrmCustomerOrdersSubform2, Me.MfrmCustomerPhoneList, Me.MfrmCustomers, Me.MfrmProductList, Me.MfrmCustomerOrdersSubform1, Me.MfrmEmployees, Me.MfrmEmployeespagebreak, Me.MfrmMainSwitchboard, Me.MfrmOrders, Me.MfrmOrdersSubform, Me.MfrmProducts, Me.MfrmSalesbyYearDialog, Me.MfrmSalesReportsDialog, Me.MfrmSuppliers, Me.cmdExit})
        Me.MenuForm.Text = "Form"
        '
        'MfrmStartup
        '
        Me.MfrmStartup.Index = 0
        Me.MfrmStartup.Text = "Startup"
        '
        'MfrmCategories
        '
        Me.MfrmCategories.Index = 1
        Me.MfrmCategories.Text = "Categories"
        '
        'MfrmCustomerLabelsDialog
        '
        Me.MfrmCustomerLabelsDialog.Index = 2
        Me.MfrmCustomerLabelsDialog.Text = "Customer Labels Dialog"
        '
        'MfrmCustomerOrders
        '
        Me.MfrmCustomerOrders.Index = 3
        Me.MfrmCustomerOrders.Text = "Customer Orders"
        '
        'MfrmCustomerOrdersSubform2
        '
        Me.MfrmCustomerOrdersSubform2.Index = 4
        Me.MfrmCustomerOrdersSubform2.Text = "Customer Orders Subform2"
        '
        'MfrmCustomerPhoneList
        '
        Me.MfrmCustomerPhoneList.Index = 5
        Me.MfrmCustomerPhoneList.Text = "Customer Phone List"
        '
        'MfrmCustomers
        '
        Me.MfrmCustomers.Index = 6
        Me.MfrmCustomers.Text = "Customers"
        '
        'MfrmProductList
        '
        Me.MfrmProductList.Index = 7
        Me.MfrmProductList.Text = "Product List"
        '
        'MfrmCustomerOrdersSubform1
        '
        Me.MfrmCustomerOrdersSubform1.Index = 8
        Me.MfrmCustomerOrdersSubform1.Text = "Customer Orders Subform1"
        '
        'MfrmEmployees
        '
        Me.MfrmEmployees.Index = 9
        Me.MfrmEmployees.Text = "Employees"
        '
        'MfrmEmployeespagebreak
        '
        Me.MfrmEmployeespagebreak.Index = 10
        Me.MfrmEmployeespagebreak.Text = "Employees (page break)"
        '
        'MfrmMainSwitchboard
        '
        Me.MfrmMainSwitchboard.Index = 11
        Me.MfrmMainSwitchboard.Text = "Main Switchboard"
        '
        'MfrmOrders
        '
        Me.MfrmOrders.Index = 12
        Me.MfrmOrders.Text = "Orders"
        '
        'MfrmOrdersSubform
        '
        Me.MfrmOrdersSubform.Index = 13
        Me.MfrmOrdersSubform.Text = "Orders Subform"
        '
        'MfrmProducts
        '
        Me.MfrmProducts.Index = 14
        Me.MfrmProducts.Text = "Products"
        '
        'MfrmSalesbyYearDialog
        '
        Me.MfrmSalesbyYearDialog.Index = 15
        Me.MfrmSalesbyYearDialog.Text = "Sales by Year Dialog"
        '
        'MfrmSalesReportsDialog
        '
        Me.MfrmSalesReportsDialog.Index = 16
        Me.MfrmSalesReportsDialog.Text = "Sales Reports Dialog"
        '
        'MfrmSuppliers
        '
        Me.MfrmSuppliers.Index = 17
        Me.MfrmSuppliers.Text = "Suppliers"
        '
        'cmdExit
        '
        Me.cmdExit.Index = 18
        Me.cmdExit.Text = "Exit"
        '
        'MenuHelp
        '
        Me.MenuHelp.Index = 1
        Me.MenuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menuabout})
        Me.MenuHelp.Text = "Help"
        '
        'Menuabout
        '
        Me.Menuabout.Index = 0
        Me.Menuabout.Text = "about"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font(" Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(432, 232)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PLEASE NOTE: this program was converted from Access Northwind Sample by ANETVB8." & _
        ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(" Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(248, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "© 2004-2010 Rensara.us."
        '
        'FormMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(432, 273)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Menu = Me.MainMenu1
        Me.Name = "FormMenu"
        Me.Text = "northwind Menu"
        Me.ResumeLayout(False)

    End Sub
End Class
