Partial Public Class FormMenu

    ''' <summary>
    ''' The WithEvents menu fields that the Handles clauses below bind to stay Nothing until
    ''' InitializeComponent creates them, so code that touches any control has to run after that
    ''' call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Every Mfrm click handler follows the same pattern. Each click builds a fresh instance of the
    ''' named form and opens it modelessly with Show, so two clicks open two separate windows and
    ''' the menu stays usable. The menu keeps no reference to the new form.
    ''' </summary>
    Private Sub MfrmStartup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmStartup.Click
        Dim frm As Startup
        frm = New Startup
        frm.Show()

    End Sub

    ''' <summary>
    ''' Categories opens the same way as the others, with nothing passed to it. Whatever the new
    ''' form shows is decided inside that form, not here.
    ''' </summary>
    Private Sub MfrmCategories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCategories.Click
        Dim frm As Categories
        frm = New Categories
        frm.Show()

    End Sub

    Private Sub MfrmCustomerLabelsDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCustomerLabelsDialog.Click
        Dim frm As CustomerLabelsDialog
        frm = New CustomerLabelsDialog
        frm.Show()

    End Sub

    Private Sub MfrmCustomerOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCustomerOrders.Click
        Dim frm As CustomerOrders
        frm = New CustomerOrders
        frm.Show()

    End Sub

    ''' <summary>
    ''' Subform classes open as standalone windows, the same as the top-level screens.
    ''' CustomerOrdersSubform1 further down works the same way.
    ''' </summary>
    Private Sub MfrmCustomerOrdersSubform2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCustomerOrdersSubform2.Click
        Dim frm As CustomerOrdersSubform2
        frm = New CustomerOrdersSubform2
        frm.Show()

    End Sub

    Private Sub MfrmCustomerPhoneList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCustomerPhoneList.Click
        Dim frm As CustomerPhoneList
        frm = New CustomerPhoneList
        frm.Show()

    End Sub

    Private Sub MfrmCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCustomers.Click
        Dim frm As Customers
        frm = New Customers
        frm.Show()

    End Sub

    ''' <summary>
    ''' ProductList and Products are separate form classes, each with its own menu item.
    ''' </summary>
    Private Sub MfrmProductList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmProductList.Click
        Dim frm As ProductList
        ' From the menu it lists every product: no supplier filter left by Review Products.
        _strwhere = ""
        frm = New ProductList
        frm.Show()

    End Sub

    Private Sub MfrmCustomerOrdersSubform1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmCustomerOrdersSubform1.Click
        Dim frm As CustomerOrdersSubform1
        frm = New CustomerOrdersSubform1
        frm.Show()

    End Sub

    Private Sub MfrmEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmEmployees.Click
        Dim frm As Employees
        frm = New Employees
        frm.Show()

    End Sub

    Private Sub MfrmEmployeespagebreak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmEmployeespagebreak.Click
        Dim frm As Employeespagebreak
        frm = New Employeespagebreak
        frm.Show()

    End Sub

    ''' <summary>
    ''' MainSwitchboard opens as one more window beside this menu; it does not replace or close the
    ''' menu.
    ''' </summary>
    Private Sub MfrmMainSwitchboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmMainSwitchboard.Click
        Dim frm As MainSwitchboard
        frm = New MainSwitchboard
        frm.Show()

    End Sub

    Private Sub MfrmOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmOrders.Click
        Dim frm As Orders
        frm = New Orders
        frm.Show()

    End Sub

    Private Sub MfrmOrdersSubform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmOrdersSubform.Click
        Dim frm As OrdersSubform
        frm = New OrdersSubform
        frm.Show()

    End Sub

    Private Sub MfrmProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmProducts.Click
        Dim frm As Products
        frm = New Products
        frm.Show()

    End Sub

    ''' <summary>
    ''' These dialog forms are opened with Show rather than ShowDialog, so they do not block the
    ''' menu, and no DialogResult is read back here.
    ''' </summary>
    Private Sub MfrmSalesbyYearDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmSalesbyYearDialog.Click
        Dim frm As SalesbyYearDialog
        frm = New SalesbyYearDialog
        frm.Show()

    End Sub

    Private Sub MfrmSalesReportsDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmSalesReportsDialog.Click
        Dim frm As SalesReportsDialog
        frm = New SalesReportsDialog
        frm.Show()

    End Sub

    ''' <summary>
    ''' Suppliers is the last form item before Exit in the Form menu's item order.
    ''' </summary>
    Private Sub MfrmSuppliers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MfrmSuppliers.Click
        Dim frm As Suppliers
        frm = New Suppliers
        frm.Show()

    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form, including windows launched from this menu, and ends
    ''' the message loop. The Exit item sits at the bottom of the Form menu.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        Application.Exit()

    End Sub

    ''' <summary>
    ''' The about handler shows a fixed text with the caption "about" in a modal MessageBox, which
    ''' blocks input to this menu until the box is dismissed.
    ''' </summary>
    Private Sub Menuabout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menuabout.Click
        MessageBox.Show("Converted by Rensara.us ANETVB8 Version 2.4.0112", "about")
    End Sub

    Private Sub FormMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
