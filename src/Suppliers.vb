Option Strict Off
Option Explicit On

''' <summary>
''' The form keeps one record position in the BindingContext for the Suppliers table of
''' objSuppliersDataSet, and every button reads or moves that position. Edits stay in the in-memory
''' dataset until btnUpdate writes them through OleDbDataAdapter1. Each action ends by redrawing
''' lblNavLocation.
''' </summary>
Public Class Suppliers
    Inherits System.Windows.Forms.Form

    Sub AddProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddProducts.Click
        ' Any runtime error jumps to the handler, which shows the message and resumes at the exit
        ' label.
        On Error GoTo AddProducts_Click_Error

        Dim stDocName As String
        ' Local variable to hold the form name.

        stDocName = "Products"
        ' The shared _strwhere is cleared here, so it carries no supplier criteria left over from
        ' an earlier Review Products click.
        _strwhere = ""
        If Find_Form(stDocName) Then
            set_Form(stDocName).Show()
        End If
        ' Suppliers closes whether or not Find_Form found the form. It closes itself: the active
        ' form that DoCmdClose would close can already be the Products form just shown.
        Me.Close()

AddProducts_Click_Exit:
        Exit Sub

AddProducts_Click_Error:

        MessageBox.Show(Err.Description)

        Resume AddProducts_Click_Exit
    End Sub


    Friend Function Form_BeforeUpdate(ByVal sender As Object, ByVal e As System.EventArgs) As Boolean

        ' Check the postal code for countries with known postal code formats.

        Dim Cancel As Boolean
        ' Local variables.

        Select Case Me.Country_txt.Text
            Case (IsDBNull(Me.Country_txt.Text))
                ' No action required.

            Case "France", "Italy", "Spain"
                ' For example, "75001" passes, while "7500" shows the message and puts the caret
                ' back in the postal code box.
                If Len(PostalCode_txt.Text) <> 5 Then
                    MessageBox.Show("Postal Code must be 5 characters", "Postal Code Error")
                    Cancel = True
                    PostalCode_txt.Focus()

                End If

            Case "Australia", "Singapore"
                If Len(PostalCode_txt.Text) <> 4 Then
                    MessageBox.Show("Postal Code must be 4 characters", "Postal Code Error")
                    Cancel = True
                    PostalCode_txt.Focus()

                End If

            Case "Canada"
                ' Use pattern-matching to validate the postal code format.
                If Not PostalCode_txt.Text Like "[A-Z][0-9][A-Z] [0-9][A-Z][0-9]" Then
                    ' "H1J 1C3" matches the pattern: a letter, a digit and a letter, then a space,
                    ' then a digit, a letter and a digit. "H1J1C3" fails because it has no space.
                    MessageBox.Show("Postal Code not valid. Example of Canadian code: H1J 1C3", "Postal Code Error")
                    Cancel = True
                    PostalCode_txt.Focus()

                End If
        End Select
        ' True cancels the save.
        Form_BeforeUpdate = Cancel
    End Function
    Friend Sub Form_Close()
        Dim stDocName As String
        ' Local variable to hold the form name.

        stDocName = "Product List"
        ' Each name is checked on its own, so DoCmdClose runs once for every form that is loaded.
        If IsLoaded(stDocName) Then
            DoCmdClose()
        End If

        stDocName = "Products"
        If IsLoaded(stDocName) Then
            DoCmdClose()
        End If

    End Sub
    Friend Sub Form_Current()
        On Error GoTo Form_Current_Error

        Dim stDocName As String
        Dim stLinkCriteria As String

        ' Open a form and filter it to display the products
        ' the current supplier supplies.

        stDocName = "Product List"
        ' The criteria is built by plain concatenation. A box holding "7" gives "[SupplierID] =
        ' 7".
        stLinkCriteria = "[SupplierID] = " & SupplierID_txt.Text
        ' The criteria is [SupplierID] = n, where n is the value in the
        ' SupplierID_txt on the Suppliers form.

        If IsDBNull(Me.CompanyName_.Text) Or Me.CompanyName_.Text = "" Then
            Exit Sub

        Else
            ' The filter is pushed only when Product List is already loaded and Find_Form
            ' succeeds. In every other case the method exits and nothing is shown.
            If IsLoaded(stDocName) Then
                _strwhere = ""

                If Find_Form(stDocName) Then
                    ' _strwhere is cleared before the lookup and set to the criteria only after
                    ' Find_Form returns True, so a failed lookup leaves it empty.
                    _strwhere = stLinkCriteria
                    set_Form(stDocName).Show()
                Else
                    Exit Sub
                End If

            Else
                Exit Sub
            End If
        End If

Form_Current_Exit:
        Exit Sub

Form_Current_Error:

        MessageBox.Show(Err.Description)

        Resume Form_Current_Exit
    End Sub

    Sub ReviewProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReviewProducts.Click
        On Error GoTo ReviewProducts_Click_Error

        Dim stDocName As String
        Dim stLinkCriteria As String

        ' Open a form and filter it to display the products
        ' the current supplier supplies.

        If IsDBNull(Me.CompanyName_.Text) Or Me.CompanyName_.Text = "" Then
            MessageBox.Show("Move to the supplier record whose products you want to see, then press the Review Products button again.", "Select a Supplier")
            Me.CompanyName_.Focus()

            Exit Sub

        Else
            ' The criteria is [SupplierID] = n, where n is the value in the
            ' SupplierID_txt on the Suppliers form.
            stDocName = "Product List"
            ' This uses the same criteria format as Form_Current, for example "[SupplierID] = 3".
            stLinkCriteria = "[SupplierID] = " & SupplierID_txt.Text
            _strwhere = ""

            If Find_Form(stDocName) Then
                _strwhere = stLinkCriteria
                set_Form(stDocName).Show()
            Else
                Exit Sub
            End If

        End If

ReviewProducts_Click_Exit:
        Exit Sub

ReviewProducts_Click_Error:

        MessageBox.Show(Err.Description)

        Resume ReviewProducts_Click_Exit
    End Sub
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' CancelCurrentEdit throws away uncommitted edits to the current row. It does not reread
        ' the database; only LoadDataSet does that.
        northwind_m.RejectCurrentRow(Me.BindingContext(Me.objSuppliersDataSet, "Suppliers"))
        Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").CancelCurrentEdit()
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The Count guard stops RemoveAt from being called on an empty list. The removed row is
        ' deleted only in the dataset and reaches the database on the next btnUpdate click,
        ' through the delete command keyed on the original SupplierID.
        If Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").Count > 0 Then
            Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").RemoveAt(Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").Position)
            Me.objSuppliersDataSet_PositionChanged()
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' A postal code that fails the check is not saved.
        If Form_BeforeUpdate(sender, e) Then Exit Sub
        Try
            Me.UpdateDataSet()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The pending edit is committed first, so the typed values are kept when AddNew moves
            ' the position to a new blank row. For example, with 29 rows the label then reads "30
            ' of 30".
            Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").EndCurrentEdit()
            Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").AddNew()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").Position = 0
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub btnNavLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavLast.Click
        Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").Position = Me.objSuppliersDataSet.Tables("Suppliers").Rows.Count - 1
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        With Me.BindingContext(Me.objSuppliersDataSet, "Suppliers")
            ' CurrencyManager clamps Position to the valid range, so pressing Prev on the first
            ' record leaves the position at 0.
            .Position = .Position - 1
        End With
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        With Me.BindingContext(Me.objSuppliersDataSet, "Suppliers")
            .Position = .Position + 1
        End With
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub objSuppliersDataSet_PositionChanged()
        Try
            Dim intCount As Integer = Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").Position
            ' The label shows a 1-based position. Position 0 of 29 rows gives "1 of  29", and an
            ' empty table with position -1 gives "0 of  0". Any exception is swallowed, so the
            ' label simply keeps its last text.
            Me.lblNavLocation.Text = (intCount + 1).ToString() + " of  " + Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").Count.ToString()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub DoCmdQuit()
        Dispose()
    End Sub

    Private Sub Suppliers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Dock = DockStyle.Fill
            ' The image path is relative to the working directory. Its failure is caught
            ' separately, so a missing file does not stop the data from loading.
            Me.BackgroundImage = System.Drawing.Image.FromFile("..\Images\Suppliers.bmp")
        Catch ex As Exception
        End Try
        Try
            Me.LoadDataSet()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        Me.objSuppliersDataSet_PositionChanged()
    End Sub

    Private Sub LoadDataSet()
        ' The fill goes into a fresh dataset first. If the fill fails, the exception is thrown
        ' before Clear runs, so the bound dataset keeps its current rows.
        Dim DataSet As Global.northwind.northwind.SuppliersDataSet = New Global.northwind.northwind.SuppliersDataSet
        Try
            Me.FillDataSet(DataSet)
        Catch ex As Exception
            Throw ex
        End Try
        Try
            Me.objSuppliersDataSet.Clear()
            ' Merging into the existing objSuppliersDataSet, instead of replacing it, keeps the
            ' designer's text-box bindings attached to the same object.
            Me.objSuppliersDataSet.Merge(DataSet)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub FillDataSet(ByVal dataSet As Global.northwind.northwind.SuppliersDataSet)
        ' Constraints are switched off during Fill and switched back on in Finally. The connection
        ' is also closed in Finally, even when Fill throws.
        dataSet.EnforceConstraints = False
        Try
            Me.OleDbConnection1.Open()
            Me.OleDbDataAdapter1.Fill(dataSet)
        Catch ex As Exception
            Throw ex
        Finally
            Me.OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try
    End Sub

    Private Sub UpdateDataSet()
        Dim ChangedRecords As Global.northwind.northwind.SuppliersDataSet = New Global.northwind.northwind.SuppliersDataSet
        ' Ending the edit pushes the current text-box values into the row, so GetChanges includes
        ' them. Without this step, the last record's typing would not be saved.
        Me.BindingContext(Me.objSuppliersDataSet, "Suppliers").EndCurrentEdit()
        ChangedRecords = Me.objSuppliersDataSet.GetChanges()
        ' GetChanges returns Nothing when no row was added, changed or deleted, so nothing is sent
        ' in that case.
        If Not ChangedRecords Is Nothing Then
            Try
                Me.UpdateDataSource(ChangedRecords)
                Me.objSuppliersDataSet.Merge(ChangedRecords)
                ' AcceptChanges runs only after a successful write. If UpdateDataSource throws,
                ' the rows keep their pending state and the next Save sends them again.
                Me.objSuppliersDataSet.AcceptChanges()
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Sub

    Public Sub UpdateDataSource(ByVal ChangedRows As Global.northwind.northwind.SuppliersDataSet)
        Try
            If Not ChangedRows Is Nothing Then

                Me.OleDbConnection1.Open()
                ' The adapter chooses the INSERT, UPDATE or DELETE command for each row by its
                ' RowState. UPDATE and DELETE match on the original SupplierID, so an edited key
                ' still finds its stored row.
                Me.OleDbDataAdapter1.Update(ChangedRows)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            Me.OleDbConnection1.Close()
        End Try
    End Sub

End Class
