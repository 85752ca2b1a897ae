Public Class OrdersSubform

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The string passed to IsLoaded matches the form's Name set in InitializeComponent, so
    ''' renaming the form means changing it here and in the two update handlers below.
    ''' </summary>
    Friend Sub Form_BeforeDelConfirm(ByRef Cancel As Short, ByVal Response As Short)
        ' Display a message and cancel if the form is displayed.
        If IsLoaded("Orders Subform") Then
            MessageBox.Show( _
                "You can't delete a record when you open Orders Subform " _
                & "as a standalone form.", _
                "Can't Delete Record")
            Cancel = True
        End If
    End Sub

    Friend Sub Form_BeforeUpdate(ByRef Cancel As Short)
        ' Display a message and cancel if the form is displayed.
        If IsLoaded("Orders Subform") Then
            MessageBox.Show( _
                "You can't add or edit a record when you open Orders Subform " _
                & "as a standalone form.", _
                "Can't Add or Change Record")
            Cancel = True
        End If
    End Sub

    Friend Sub Form_Error(ByVal DataErr As Short, ByVal Response As Short)

    End Sub

    Friend Sub ProductID_AfterUpdate()
        On Error GoTo ProductID_AfterUpdate_Err

ProductID_AfterUpdate_Exit:
        Exit Sub

' Any runtime error inside the handler is shown by its description, then control resumes at the
' exit label so the sub ends normally.
ProductID_AfterUpdate_Err:
        MessageBox.Show(Err.Description)
        Resume ProductID_AfterUpdate_Exit
    End Sub

    Friend Sub ProductID_BeforeUpdate(ByRef Cancel As Short)
        ' Display a message and cancel if the form is displayed.
        If IsLoaded("Orders Subform") Then
            MessageBox.Show( _
                "You can't add or edit a Product Name when you open " _
                & "Orders Subform as a standalone form.", _
                "Can't Add or Change Product Name")
            Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The data set must be filled before the grid is loaded; an exception from either step,
    ''' including those rethrown from LoadDataSet and FillDataSet, ends here as a message box.
    ''' </summary>
    Private Sub OrdersSubform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Store the SQL statement to run in a variable.
        Dim xsql As String

        Try
            LoadDataSet()

            xsql = "SELECT * FROM [Order Details Extended]"
            LoadDataGrid(xdetail_, " ", xsql)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filling a temporary data set first means the bound objOrdersSubformDataSet is cleared and
    ''' merged only after the query succeeds, so a failed fill keeps its previous rows.
    ''' </summary>
    Private Sub LoadDataSet()
        Dim objTempDataSet As northwind.OrderDetailsExtendedDataSet

        objTempDataSet = New northwind.OrderDetailsExtendedDataSet()

        Try
            FillDataSet(objTempDataSet)
        Catch oException As System.Exception
            Throw oException
        End Try

        Try
            objOrdersSubformDataSet.Clear()
            objOrdersSubformDataSet.Merge(objTempDataSet)
        Catch oException As System.Exception
            Throw oException
        End Try
    End Sub

    Private Sub FillDataSet(ByVal dataSet As northwind.OrderDetailsExtendedDataSet)
        ' Constraints are off during Fill so rows load without per-row checks; turning them back
        ' on in Finally validates the loaded rows and can raise a ConstraintException.
        dataSet.EnforceConstraints = False

        Try
            Me.OleDbConnection1.Open()
            Me.OleDbDataAdapter1.Fill(dataSet)
        Catch oException As System.Exception
            Throw oException
        Finally
            ' Closing in Finally releases the connection whether Fill succeeds or throws.
            Me.OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try
    End Sub

End Class
