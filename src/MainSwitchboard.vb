Partial Public Class MainSwitchboard
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    '------------------------------------------------------------------------------------------
    'Main Switchboard
    '------------------------------------------------------------------------------------------
    '
    'This Main Switchboard form
    '1. Opens the SalesReportsDialog form
    '2. Opens the forms that list the Category, Product, Supplier, and Order Information
    '   data.
    '3. Provides an ability to exit
    '
    'The buttons that open forms use the common OpenForms procedure.
    '
    '------------------------------------------------------------------------------------------

    Public Function OpenForms(ByVal strFormName As String) As Short
        ' Any runtime error from the lookup or from Show jumps to Err_OpenForms, which shows
        ' Err.Description and resumes at Exit_OpenForms. A bad form name therefore ends as a
        ' message box rather than an error passed up to the click handler.
        On Error GoTo Err_OpenForms
        ' This procedure opens a user specified form. 
        _strwhere = ""  ' Clear where conditions
        ' Show runs only when Find_Form returns true for the given name. Otherwise the function
        ' leaves quietly, with no message.
        If Find_Form(strFormName) Then
            ' set_Form is called with the same name that Find_Form accepted, and the object it
            ' returns is shown.
            set_Form(strFormName).Show()
        End If

Exit_OpenForms:
        Exit Function

' Resume Exit_OpenForms clears the error state and leaves through the normal exit label, so the
' next error is trapped again.
Err_OpenForms:
        MessageBox.Show(Err.Description)
        Resume Exit_OpenForms
    End Function


    '------------------------------------------------------------------------------------------
    'ExitMicrosoftAccess_Click()
    '------------------------------------------------------------------------------------------
    '
    'This procedure closes the switchboard.
    '
    '------------------------------------------------------------------------------------------

    Public Sub ExitMicrosoftAccess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMicrosoftAccess.Click
        ' Errors raised while disposing are caught here and shown the same way as in OpenForms,
        ' and the handler then returns through Exit_ExitMicrosoftAccess_Click.
        On Error GoTo Err_ExitMicrosoftAccess_Click
        ' This procedure exits the application.

        DoCmdQuit()
Exit_ExitMicrosoftAccess_Click:
        Exit Sub

Err_ExitMicrosoftAccess_Click:
        MessageBox.Show(Err.Description)
        Resume Exit_ExitMicrosoftAccess_Click
    End Sub

    '------------------------------------------------------------------------------------------
    'DisplayDatabaseWindow_Click()
    '------------------------------------------------------------------------------------------
    '
    'This procedure responds to the Display Database Window button.
    '------------------------------------------------------------------------------------------

    Public Sub DisplayDatabaseWindow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DisplayDatabaseWindow.Click
        ' The only action this handler takes is DoCmdClose. Any error that call raises is shown in
        ' a message box, and the handler returns through Exit_DisplayDatabaseWindow_Click.
        On Error GoTo Err_DisplayDatabaseWindow_Click

        DoCmdClose()

Exit_DisplayDatabaseWindow_Click:
        Exit Sub

Err_DisplayDatabaseWindow_Click:
        MessageBox.Show(Err.Description)
        Resume Exit_DisplayDatabaseWindow_Click

    End Sub

    '-------------------------------------------------------------------------------
    ' DoCmdQuit
    '
    ' This procedure disposes the switchboard form.
    '-------------------------------------------------------------------------------
    Private Sub DoCmdQuit()

        ' Disposing the form releases the component list, through the Dispose override, along with
        ' its controls and its window. After this the switchboard cannot be shown again.
        Dispose()
    End Sub

    '------------------------------------------------------------------------------------------
    'SalesReportsDialog_Click()
    'Categories_Click()
    'Products_Click()
    'Suppliers_Click()
    'Orders_Click()
    '
    '------------------------------------------------------------------------------------------
    '
    'These procedures open the other forms or reports built in this database. They call 
    'the common OpenForms procedure and it will find the name of the form.
    '------------------------------------------------------------------------------------------

    Public Sub SalesReportsDialog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalesReportsDialog.Click
        ' Each button handler passes a literal form name to OpenForms, and that name is what
        ' Find_Form and set_Form look up. Renaming a target form means changing its string here
        ' too.
        OpenForms("Sales Reports Dialog")
    End Sub

    Public Sub Categories_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Categories.Click
        OpenForms("Categories")
    End Sub

    Public Sub Products_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Products.Click
        OpenForms("Products")
    End Sub

    Public Sub Suppliers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Suppliers.Click
        OpenForms("Suppliers")
    End Sub

    Public Sub Orders_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Orders.Click
        OpenForms("Orders")
    End Sub

    Private Sub MainSwitchboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The relative path is resolved against the process's current directory, not the
        ' executable's folder. This handler has no On Error, so a missing or unreadable file
        ' raises its error out of Load.
        Logo.Image = Image.FromFile("../Images/Logo.bmp")
    End Sub

End Class
