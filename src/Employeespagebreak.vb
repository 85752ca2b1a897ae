''' <summary>
''' Every handler works on one typed dataset, objEmployeespagebreakDataSet. Most text boxes are
''' bound to its Employees table in the designer, but the photo, both combo boxes, the name header
''' and the date formats are filled by hand. Because of that split, every button handler and the
''' Load handler end by calling objEmployeespagebreakDataSet_PositionChanged, which redraws the
''' hand-filled parts for the binding's current position.
''' </summary>
Public Class Employeespagebreak

    ''' <summary>
    ''' InitializeComponent must run first because it creates the dataset, the OLE DB adapter with
    ''' its four commands, and the data bindings that every handler below relies on.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler BirthDate_txt.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted
        AddHandler HireDate_txt.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted
    End Sub

    Friend Sub Form_Current()

    End Sub

    '-----------------------------------------------------------------
    ' BUTTON CLICK EVENTS
    '-----------------------------------------------------------------
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        northwind_m.RejectCurrentRow(Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees"))
        Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").CancelCurrentEdit()
        ' The current row goes back to its loaded or saved values. The database is not reread, so
        ' other rows already changed stay pending until a save.
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Count > 0 Then
            ' RemoveAt marks the row as deleted in the dataset, and the database row goes only
            ' when btnUpdate sends the changes. The Count guard stops RemoveAt from being called
            ' with position -1 on an empty list.
            Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").RemoveAt(Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Position)
            objEmployeespagebreakDataSet_PositionChanged()
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' A failed save is shown in a message box but not rethrown, and the display is
            ' refreshed either way.
            UpdateDataSet()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Ending the current edit first commits the row being typed into, so it is not lost
            ' when AddNew moves the position to a new blank row.
            Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").EndCurrentEdit()
            Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    '-----------------------------------------------------------------
    ' BUTTON NAVIGATION BAR CLICK EVENTS
    '-----------------------------------------------------------------
    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Position = 0
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    Private Sub btnNavLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavLast.Click
        Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Position = Me.objEmployeespagebreakDataSet.Tables("Employees").Rows.Count - 1
        ' This uses the table's row count, and the currency manager clamps the position it is
        ' given, so with 9 rows this asks for position 8.
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Position -= 1
        ' At the first record the currency manager clamps 0 - 1 back to 0, so the button has no
        ' effect there. Next clamps the same way at the last record.
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Position += 1
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    '-----------------------------------------------------------------
    ' FORM NAVIGATION BAR POSITIONCHANGED EVENT
    '-----------------------------------------------------------------
    Private Sub objEmployeespagebreakDataSet_PositionChanged()
        ' Position is 0-based, so with the third of 9 rows current the label reads "3 of  9". With
        ' no rows the position is -1, the label reads "0 of  0" and the row loaders are skipped.
        ' An exception is shown, and the controls after it keep what they showed.
        Try
            'Set the current position
            Dim icurrent As Integer = Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Position
            'display the current record and total count of records in the datset
            lblNavLocation.Text = CStr(icurrent + 1) & " of  " & Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").Count.ToString

            If icurrent >= 0 Then
                ' The helpers read the row that the currency manager shows, not Rows(icurrent):
                ' a deleted row stays in Rows and a new one is not there yet.
                Dim row As DataRow = northwind_m.CurrentRow(Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees"))
                LoadPictureBox(row, Me.Photo, "Employees", "Photo")
                SetTextBoxes(row)
                SetComboBoxes(row)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '---------------------------------------------------------------------
    'FUNCTIONS AND SUBROUTINES TO SET CONTROL CONTENT FROM THE DATASET
    '---------------------------------------------------------------------
    Private Sub LoadPictureBox(ByVal row As DataRow, ByVal p As PictureBox, ByVal tablename As String, ByVal fieldname As String)
        Try
            ' The field arrives as a byte array; a DBNull photo, as a new row has, leaves the
            ' picture empty. For example, a 10,078-byte field leaves 10,000
            ' bytes of image data once the header is skipped. An array shorter than 78 bytes makes
            ' Write throw.
            p.Image = Nothing
            If IsDBNull(row.Item(fieldname)) Then Exit Sub
            Dim ar As Byte() = CType(row.Item(fieldname), Byte())
            Dim m As New System.IO.MemoryStream
            'Skip the 78 byte OLE header that precedes the image data
            m.Write(ar, 78, ar.Length - 78)
            p.Image = New System.Drawing.Bitmap(m)
            m.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' LoadComboBox sets ierror to 1 when a list cannot be loaded. The manager list returns
    ''' EmployeeID as its first column and is ordered by last name and then first name.
    ''' </summary>
    Private Sub InitComboBoxes()
        Dim ierror As Integer
        Dim strSQLStatement As String

        'The "ReportsTo" combo box gets the employeeid field from the Employees table because the
        'employee id is the primary key on the employees table, however the displayed value in the
        'combo box is an expression that concatenates last and first name [this combines the last and
        'the first name into one string]

        'northwind_m.LoadComboBox() is a function that loads any of the combo boxes on the form, it
        'is a function call. To load all the combo boxes on a form a call to the function must be
        'written for each combobox in a sequence of statements included within the InitCombos() sub
        '(or equivalent subroutine) called from the initialise call back.

        strSQLStatement = "SELECT Employees.EmployeeID, [LastName] & ', ' & [FirstName] AS ReportsTo " & _
                          "FROM Employees ORDER BY [LastName], [FirstName]; "

        Call northwind_m.LoadComboBox("T", strSQLStatement, Me.ReportsTo, ierror)

        ' The second list is a fixed set of four titles separated by semicolons, not a query.
        strSQLStatement = "Dr.;Mr.;Mrs.;Ms."

        Call northwind_m.LoadComboBox("V", strSQLStatement, Me.TitleOfCourtesy, ierror)

    End Sub

    ''' <summary>
    ''' This runs after SetTextBoxes on each position change. ReportsTo is passed as text, so a row
    ''' with no manager holds DBNull, whose ToString gives an empty string. TitleOfCourtesy is set
    ''' through Text rather than by selection, and its DropDown style lets a title outside the four
    ''' listed still show.
    ''' </summary>
    Private Sub SetComboBoxes(ByVal row As DataRow)

        Dim strValue As String

        'set the value for the ReportsTo combobox
        strValue = row.Item("ReportsTo").ToString

        'set combo to desired value
        northwind_m.SetintComboBox(Me.ReportsTo, strValue)

        'set the value for the title of courtesy combobox
        Me.TitleOfCourtesy.SelectedIndex = -1
        Me.TitleOfCourtesy.Text = row.Item("TitleOfCourtesy").ToString


    End Sub

    ''' <summary>
    ''' One Try covers every assignment. The first exception, such as an empty date failing
    ''' Convert.ToDateTime, ends the method and is discarded, so the boxes after it keep the text
    ''' they already had.
    ''' </summary>
    Private Sub SetTextBoxes(ByVal row As DataRow)
        Try
            ' The header is built from FirstName_ and LastName_ before the lines below rewrite
            ' them, and both boxes are also bound to those columns.
            Me.EmployeeName_.Text = Me.FirstName_.Text + " " + Me.LastName_.Text

            ' Most of these boxes are bound to the same columns they are filled from here, so
            ' these writes repeat what the binding already shows.
            Me.EmployeeID_txt.Text = row.Item("EmployeeID").ToString
            Me.LastName_.Text = row.Item("LastName").ToString
            Me.FirstName_.Text = row.Item("FirstName").ToString
            Me.Title_.Text = row.Item("Title").ToString
            Me.BirthDate_txt.Text = row.Item("BirthDate").ToString
            Me.HireDate_txt.Text = row.Item("HireDate").ToString
            Me.Address_txt.Text = row.Item("Address").ToString
            Me.City_txt.Text = row.Item("City").ToString
            Me.Region_.Text = row.Item("Region").ToString
            Me.PostalCode_txt.Text = row.Item("PostalCode").ToString
            Me.Country_txt.Text = row.Item("Country").ToString
            Me.HomePhone_txt.Text = row.Item("HomePhone").ToString
            Me.Extension_txt.Text = row.Item("Extension").ToString
            Me.Notes_txt.Text = row.Item("Notes").ToString

            'Format the date textboxes as day-month-year e.g. "20-Oct-2003"
            Me.BirthDate_txt.Text = Convert.ToDateTime(Me.BirthDate_txt.Text).ToString("dd-MMM-yyyy")
            ' The month abbreviation comes from the current culture. Because both boxes are bound,
            ' this reformatted text is what a later EndCurrentEdit parses back into the row.
            Me.HireDate_txt.Text = Convert.ToDateTime(Me.HireDate_txt.Text).ToString("dd-MMM-yyyy")

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' This disposes the form directly, rather than going through Close as btnClose does.
    ''' </summary>
    Private Sub DoCmdQuit()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The form is one page that holds both sections, so each button moves the focus to the first
    ''' box of its own section: Address for Personal Info, Employee ID below the name header for
    ''' Company Info.
    ''' </summary>
    Public Sub PersonalInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonalInfo.Click
        Me.Address_txt.Focus()
    End Sub

    Public Sub CompanyInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyInfo.Click
        Me.EmployeeID_txt.Focus()
    End Sub

    Private Sub Employeespagebreak_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        InitComboBoxes()
        Try
            ' The dataset must be filled before the combo boxes are loaded and before the final
            ' refresh, which reads the current row. A load failure is shown in a message box and the
            ' refresh below still runs, leaving "0 of  0" if no rows arrived.
            LoadDataSet()
            InitComboBoxes()
            SetTextBoxes(Nothing)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objEmployeespagebreakDataSet_PositionChanged()
    End Sub

    Private Sub LoadDataSet()
        Dim ds As New Global.northwind.northwind.EmployeesDataSet
        'Copy the contents of the Database to the DataSet
        Try
            Call FillDataSet(ds)
        Catch ex As Exception
            'some error occured. Bubble it to caller and encapsulate Exception
            'object
            Throw ex
        End Try

        'Copy the DataSet to the form's DataSet

        Try
            ' Filling a temporary dataset and then clearing and merging into
            ' objEmployeespagebreakDataSet keeps the same instance the designer bindings point at,
            ' so the bound boxes pick up the new rows without rebinding. If FillDataSet throws,
            ' the form's dataset is left untouched.
            Me.objEmployeespagebreakDataSet.Clear()
            Me.objEmployeespagebreakDataSet.Merge(ds)
        Catch ex As Exception
            'some error occured. Bubble it to caller and encapsulate Exception
            'object
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The adapter's table mapping sends the query result into the Employees table. The Finally
    ''' block turns constraints back on, which throws a ConstraintException if the loaded rows break
    ''' one. It also closes the connection whether or not Open succeeded.
    ''' </summary>
    Private Sub FillDataSet(ByVal dataSet As Global.northwind.northwind.EmployeesDataSet)

        ' Turn off constraints enforcement to ensure success filling the
        ' data set from the data source.
        dataSet.EnforceConstraints = False

        Try
            ' Open DB connection
            Me.OleDbConnection1.Open()

            ' Fill data set table
            OleDbDataAdapter1.Fill(dataSet)

        Catch ex As Exception

            ' Database open, update or other error 
            ' close connection and bubble up exception
            Throw ex

        Finally

            ' Close connection 
            Me.OleDbConnection1.Close()
            ' Turn on constraints enforcement
            dataSet.EnforceConstraints = True

        End Try

    End Sub

    Private Sub UpdateDataSet()

        '' Create a DataSet to hold the record changes made on the form
        Dim ChangedRecords As New Global.northwind.northwind.EmployeesDataSet
        ' Ending the edit first moves text still being typed in bound boxes into the row. Without
        ' it, GetChanges would miss that edit.
        northwind_m.SetComboColumns(Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees"), ReportsTo, TitleOfCourtesy)
        Me.BindingContext(Me.objEmployeespagebreakDataSet, "Employees").EndCurrentEdit()

        ' Check to see if the DataSet object has been changed by calling the
        ' GetChanges method and storing the new DataSet in the ChangedRecords variable
        ChangedRecords = _
            CType(Me.objEmployeespagebreakDataSet.GetChanges(), Global.northwind.northwind.EmployeesDataSet)

        ' If the ChangedRecords variable returns a non-null value, post the record 
        ' updates to the database
        If (Not ChangedRecords Is Nothing) Then

            ' GetChanges returns Nothing when no row changed, and then no connection is opened. On
            ' success the saved rows are merged back and AcceptChanges marks every row unchanged,
            ' so the next save does not send them again. If UpdateDataSource throws, AcceptChanges
            ' is skipped and the changes stay pending for another try.
            Try
                ' Update the database with the record changes stored in the ChangedRecords data set
                Call UpdateDataSource(ChangedRecords)

                ' Merge the updated and refreshed ChangedRecords data set values 
                ' with the data set displayed on the form
                Me.objEmployeespagebreakDataSet.Merge(ChangedRecords)

                ' Commit the changes made to the data set on the form
                Me.objEmployeespagebreakDataSet.AcceptChanges()

            Catch ex As Exception

                ' Database update or other error close connection 
                ' and bubble up exception

                Throw ex

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Write data set record changes to the database
    ''' </summary>
    ''' <param name="ChangedRows"></param>
    ''' <remarks>
    ''' Use the Update method to post the changed records stored in the Data Set to the Database
    ''' </remarks>
    Public Sub UpdateDataSource(ByVal ChangedRows As Global.northwind.northwind.EmployeesDataSet)

        Try

            If (Not ChangedRows Is Nothing) Then
                OleDbConnection1.Open()
                ' The adapter picks the insert, update or delete command from each row's state.
                ' Update and delete match on the original EmployeeID, so a row whose key was
                ' edited is still found. The Finally block closes the connection even if Open
                ' failed.
                OleDbDataAdapter1.Update(ChangedRows)
            End If
        Catch ex As Exception

            ' Database update or other error 
            ' close connection and bubble up exception

            Throw ex

        Finally

            'Close the database connection when we are done
            OleDbConnection1.Close()

        End Try

    End Sub

End Class
