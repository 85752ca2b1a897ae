''' <summary>
''' Shows the Employees table of an Access database one record at a time, filling the photo, text
''' boxes and combo boxes from the row at the form's binding position. Every button handler
''' changes the binding position or the dataset and then calls objEmployeesDataSet_PositionChanged,
''' which redraws the counter, photo and fields. Loading fills a fresh dataset and merges it into
''' the bound one. Saving sends only the changed rows through the data adapter, then merges the
''' results back and accepts them.
''' </summary>
Public Class Employees

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler HireDate_txt.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted
        AddHandler BirthDate_txt.DataBindings("Text").Parse, AddressOf northwind_m.ParseFormatted
    End Sub

    Friend Sub Form_AfterUpdate()
    End Sub

    Friend Sub Form_Current()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Discards unsaved edits on the current row, then redraws. Nothing is read again from the
        ' database.
        northwind_m.RejectCurrentRow(Me.BindingContext(objEmployeesDataSet, "Employees"))
        Me.BindingContext(objEmployeesDataSet, "Employees").CancelCurrentEdit()
        objEmployeesDataSet_PositionChanged()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Checking the count first keeps RemoveAt from running on an empty list. The removal only
        ' marks the row in the dataset, so it reaches the database on the next Update.
        If Me.BindingContext(objEmployeesDataSet, "Employees").Count > 0 Then
            Me.BindingContext(objEmployeesDataSet, "Employees").RemoveAt(Me.BindingContext(objEmployeesDataSet, "Employees").Position)
            objEmployeesDataSet_PositionChanged()
        End If
    End Sub

    ''' <summary>
    ''' A failed save is reported in a message box. The view is redrawn either way.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            UpdateDataSet()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
        objEmployeesDataSet_PositionChanged()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Commits any pending edit before AddNew appends a blank row and moves the position to
            ' it.
            Me.BindingContext(objEmployeesDataSet, "Employees").EndCurrentEdit()
            Me.BindingContext(objEmployeesDataSet, "Employees").AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objEmployeesDataSet_PositionChanged()

    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        Me.BindingContext(objEmployeesDataSet, "Employees").Position = 0
        objEmployeesDataSet_PositionChanged()
    End Sub
    Private Sub btnNavLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavLast.Click
        BindingContext(objEmployeesDataSet, "Employees").Position = _
         objEmployeesDataSet.Tables("Employees").Rows.Count - 1
        objEmployeesDataSet_PositionChanged()
    End Sub


    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        ' The binding position is clamped to the valid range, so Prev on the first row stays at 0
        ' and Next on the last row stays put.
        BindingContext(objEmployeesDataSet, "Employees").Position -= 1
        objEmployeesDataSet_PositionChanged()

    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        BindingContext(objEmployeesDataSet, "Employees").Position += 1
        objEmployeesDataSet_PositionChanged()

    End Sub

    ''' <summary>
    ''' Central redraw used by every handler. With Position 2 of 9 rows, the label reads "3 of  9".
    ''' With no rows, the position is -1, the label reads "0 of  0" and the row-based loads are
    ''' skipped.
    ''' </summary>
    Private Sub objEmployeesDataSet_PositionChanged()
        Dim I As Integer
        Try
            I = Me.BindingContext(objEmployeesDataSet, "Employees").Position
            lblNavLocation.Text = (I + 1).ToString & " of  " & Me.BindingContext(objEmployeesDataSet, "Employees").Count.ToString
            If (I >= 0) Then
                Dim row As DataRow = northwind_m.CurrentRow(Me.BindingContext(objEmployeesDataSet, "Employees"))
                LoadPictureBox(row, Photo, "Employees", "Photo")
                SetTextBoxes(row)
                SetComboBoxes(row)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the named field of the row as a byte array. It skips the first 78 bytes and decodes
    ''' the rest as a bitmap, so a 10,078-byte field yields a 10,000-byte image stream. A null field
    ''' leaves the picture empty; bad data ends up in the message box.
    ''' </summary>
    Private Sub LoadPictureBox(ByVal row As DataRow, ByVal p As PictureBox, ByVal tablename As String, ByVal fieldname As String)
        Try
            p.Image = Nothing
            If IsDBNull(row.Item(fieldname)) Then Exit Sub
            Dim b() As Byte = CType(row.Item(fieldname), Byte())
            Dim ms As New System.IO.MemoryStream
            ms.Write(b, 78, b.Length - 78)
            With p
                .Image = New System.Drawing.Bitmap(ms)
            End With
            ms.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Fills ReportsTo from a query giving each employee's ID and "Last, First" name, and fills
    ''' TitleOfCourtesy from a fixed semicolon-separated list. LoadComboBox sets ierror to 1 when a
    ''' list cannot be loaded.
    ''' </summary>
    Private Sub InitComboBoxes()
        Dim ierror As Integer
        Dim strRowSource As String

        strRowSource = "SELECT Employees.EmployeeID, [LastName] & ', ' & [FirstName] AS ReportsTo FROM Employees ORDER BY [Employees].[LastName], [Employees].[FirstName]; "
        LoadComboBox("T", strRowSource, ReportsTo, ierror)
        strRowSource = "Dr.;Mr.;Mrs.;Ms."
        LoadComboBox("V", strRowSource, TitleOfCourtesy, ierror)


    End Sub
    ''' <summary>
    ''' ReportsTo goes through SetintComboBox as the row's value in text form. TitleOfCourtesy just
    ''' takes the stored text.
    ''' </summary>
    Private Sub SetComboBoxes(ByVal row As DataRow)
        Dim rowvalue As String

        rowvalue = row.Item("ReportsTo").ToString
        SetintComboBox(ReportsTo, rowvalue)
        TitleOfCourtesy.SelectedIndex = -1
        TitleOfCourtesy.Text = row.Item("TitleOfCourtesy").ToString

    End Sub

    Private Sub SetTextBoxes(ByVal row As DataRow)

        Try

            EmployeeName_.Text = FirstName_.Text & " " & LastName_.Text

            EmployeeID_txt.Text = row.Item("EmployeeID").ToString
            FirstName_.Text = row.Item("FirstName").ToString
            LastName_.Text = row.Item("LastName").ToString
            Title_.Text = row.Item("Title").ToString
            HireDate_txt.Text = row.Item("HireDate").ToString
            Extension_txt.Text = row.Item("Extension").ToString
            Address_txt.Text = row.Item("Address").ToString
            City_txt.Text = row.Item("City").ToString
            Region_.Text = row.Item("Region").ToString
            PostalCode_txt.Text = row.Item("PostalCode").ToString
            Country_txt.Text = row.Item("Country").ToString
            HomePhone_txt.Text = row.Item("HomePhone").ToString
            BirthDate_txt.Text = row.Item("BirthDate").ToString
            Notes_txt.Text = row.Item("Notes").ToString

            ' Reformats both dates as dd-MMM-yyyy. An empty date makes Convert.ToDateTime throw,
            ' and the catch leaves the raw text. A failure on HireDate also skips the BirthDate
            ' reformat.
            HireDate_txt.Text = Convert.ToDateTime(HireDate_txt.Text).ToString("dd-MMM-yyyy")
            BirthDate_txt.Text = Convert.ToDateTime(BirthDate_txt.Text).ToString("dd-MMM-yyyy")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DoCmdQuit()
        Dispose()
    End Sub

    ''' <summary>
    ''' Any load error is shown, and the view is still redrawn at the end.
    ''' </summary>
    Private Sub Employees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitComboBoxes()
        Try
            LoadDataSet()
            InitComboBoxes()
            SetTextBoxes(Nothing)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        objEmployeesDataSet_PositionChanged()


    End Sub
    ''' <summary>
    ''' Fills a separate dataset first, then clears and merges into objEmployeesDataSet, so the
    ''' controls stay bound to the same object. Errors are rethrown to Employees_Load.
    ''' </summary>
    Private Sub LoadDataSet()
        Dim employeesData As Global.northwind.northwind.EmployeesDataSet = New Global.northwind.northwind.EmployeesDataSet
        Try
            FillDataSet(employeesData)
        Catch exc As Exception
            Throw exc
        End Try

        Try
            objEmployeesDataSet.Clear()
            objEmployeesDataSet.Merge(employeesData)
        Catch exc As Exception
            Throw exc
        End Try
    End Sub

    Private Sub FillDataSet(ByVal dataSet As Global.northwind.northwind.EmployeesDataSet)
        ' Constraints are off while filling and are turned back on in Finally. The connection is
        ' always closed, even when Fill fails.
        dataSet.EnforceConstraints = False
        Try
            OleDbConnection1.Open()
            OleDbDataAdapter1.Fill(dataSet)
        Catch exc As Exception
            Throw exc
        Finally
            OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try
    End Sub


    Private Sub UpdateDataSet()
        Dim changedDataSet As Global.northwind.northwind.EmployeesDataSet = New Global.northwind.northwind.EmployeesDataSet

        ' Ends the current edit so the row being typed into is included in GetChanges. GetChanges
        ' returns Nothing when there is nothing to save, which skips the update.
        northwind_m.SetComboColumns(Me.BindingContext(objEmployeesDataSet, "Employees"), ReportsTo, TitleOfCourtesy)
        Me.BindingContext(objEmployeesDataSet, "Employees").EndCurrentEdit()


        changedDataSet = objEmployeesDataSet.GetChanges()
        If Not changedDataSet Is Nothing Then
            Try
                UpdateDataSource(changedDataSet)

                ' Merging the saved rows back and then calling AcceptChanges marks every row
                ' unchanged, so the same changes are not sent again on the next save.
                objEmployeesDataSet.Merge(changedDataSet)
                objEmployeesDataSet.AcceptChanges()

            Catch exc As Exception
                Throw exc
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The adapter runs the insert, update or delete command for each row according to its state.
    ''' Update and delete match on the original EmployeeID, so a row whose ID was edited is still
    ''' found.
    ''' </summary>
    Public Sub UpdateDataSource(ByVal ChangedRows As Global.northwind.northwind.EmployeesDataSet)

        Try
            ' Update the data source
            If Not ChangedRows Is Nothing Then
                OleDbConnection1.Open()
                OleDbDataAdapter1.Update(ChangedRows)
            End If
        Catch exc As Exception
            Throw exc
        Finally
            OleDbConnection1.Close()
        End Try

    End Sub
End Class
