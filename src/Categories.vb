''' <summary>
''' The form keeps one in-memory copy of the Categories table in objCategoriesDataSet. Every button
''' works on that copy through the form's binding manager, and only btnUpdate sends changes back to
''' the database. After each action the handlers call objCategoriesDataSet_PositionChanged to redraw
''' the position label, the product grid and the picture.
''' </summary>
Public Class Categories

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "Events"
    ''' <summary>
    ''' The database is not re-read here; the current row is put back as it was loaded or saved
    ''' before the screen is redrawn.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Refresh data
        ' Clear any pending edits.
        northwind_m.RejectCurrentRow(BindingContext(objCategoriesDataSet, "Categories"))
        BindingContext(objCategoriesDataSet, "Categories").CancelCurrentEdit()
        objCategoriesDataSet_PositionChanged()
    End Sub

    ''' <summary>
    ''' RemoveAt only marks the row deleted in the in-memory table; the database row goes away when
    ''' Update is pressed.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Delete current record only if current contains rows
        If BindingContext(objCategoriesDataSet, "Categories").Count > 0 Then
            ' Delete the current row
            BindingContext(objCategoriesDataSet, "Categories").RemoveAt( _
                BindingContext(objCategoriesDataSet, "Categories").Position)
            objCategoriesDataSet_PositionChanged()
        End If
    End Sub

    ''' <summary>
    ''' Any failure from the save is shown as a message, and the screen is redrawn either way.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Update changes to database
        Try
            UpdateDataSet()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objCategoriesDataSet_PositionChanged()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close this form
        Me.Close()
    End Sub

    ''' <summary>
    ''' EndCurrentEdit commits typing in the bound text boxes to the current row before AddNew moves
    ''' to a new blank row. The insert command sends only CategoryName and Description.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Add a new record to the current dataset
        Try
            BindingContext(objCategoriesDataSet, "Categories").EndCurrentEdit()
            BindingContext(objCategoriesDataSet, "Categories").AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        objCategoriesDataSet_PositionChanged()
    End Sub

    Private Sub btnNavFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        ' Navigate to first record in dataset
        BindingContext(objCategoriesDataSet, "Categories").Position = 0
        objCategoriesDataSet_PositionChanged()
    End Sub

    ''' <summary>
    ''' The last index comes from the table's row count, so 8 rows gives position 7.
    ''' </summary>
    Private Sub btnNavLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavLast.Click
        ' Navigate to last record in dataset
        BindingContext(objCategoriesDataSet, "Categories").Position = objCategoriesDataSet.Tables("Categories").Rows.Count - 1
        objCategoriesDataSet_PositionChanged()
    End Sub

    ''' <summary>
    ''' The binding manager keeps Position within the list, so Previous on the first record stays at
    ''' 0.
    ''' </summary>
    Private Sub btnNavPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        ' Navigate to previous record in dataset
        BindingContext(objCategoriesDataSet, "Categories").Position -= 1
        objCategoriesDataSet_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        ' Navigate to next record in dataset
        BindingContext(objCategoriesDataSet, "Categories").Position += 1
        objCategoriesDataSet_PositionChanged()
    End Sub

    ''' <summary>
    ''' With position 0 of 8 categories the label reads "1 of  8". An empty list has position -1,
    ''' which shows "0 of  0" and skips the grid and picture. The grid and picture come from the row
    ''' that the binding position shows. An exception raised here is shown as a message.
    ''' </summary>
    Private Sub objCategoriesDataSet_PositionChanged()
        ' Display the current position data in controls bound to this table's dataset
        Try
            Dim iCurrent As Integer
            Dim strSql As String
            iCurrent = BindingContext(objCategoriesDataSet, "Categories").Position
            lblNavLocation.Text = (iCurrent + 1).ToString + " of  " + BindingContext(objCategoriesDataSet, "Categories").Count.ToString()
            If iCurrent >= 0 Then
                Dim row As DataRow = northwind_m.CurrentRow(BindingContext(objCategoriesDataSet, "Categories"))
                ' The current row's CategoryID is written into the SQL text, so 3 gives "... Where
                ' [CategoryID]=3".
                strSql = "Select [ProductName],[QuantityPerUnit],[UnitPrice],[Discontinued] From [Products] Where [CategoryID]=" + row.Item("CategoryID").ToString
                northwind_m.LoadDataGrid(ProductList, "ProductList", strSql)
                LoadPictureBox(row, Me.Picture_, "Categories", "Picture")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the byte array stored in the given field, skips its first 78 bytes and decodes the
    ''' remainder as a Bitmap. A null field, as a new row has, leaves the picture empty; an array
    ''' shorter than 78 bytes fails the write, and that failure is shown as a message.
    ''' </summary>
    Private Sub LoadPictureBox(ByVal row As DataRow, ByVal p As PictureBox, ByVal tablename As String, ByVal fieldname As String)
        Try
            p.Image = Nothing
            If IsDBNull(row.Item(fieldname)) Then Exit Sub
            Dim by() As Byte
            by = CType(row.Item(fieldname), Byte())
            Dim memstr As New System.IO.MemoryStream
            memstr.Write(by, 78, by.Length - 78)
            p.Image = New Bitmap(memstr)
            memstr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub DoCmdQuit()
        ' Close this form
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A missing background image is ignored. A data load failure is shown as a message, and the
    ''' current record is drawn either way.
    ''' </summary>
    Private Sub Categories_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '  Dock the window to the parent window
        Try
            Me.Dock = DockStyle.Fill
            Me.BackgroundImage = Image.FromFile("..\Images\Categories.bmp")
        Catch ex As Exception
        End Try
        ' Load the data
        Try
            LoadDataSet()
        Catch ex As Exception
            MessageBox.Show(ex.Message) 'Display exception throw for DataSet load
        End Try
        objCategoriesDataSet_PositionChanged()  'Set the navigation buttons to current position
    End Sub

#End Region

    ''' <summary>
    ''' A fresh dataset is filled and then cleared into and merged with objCategoriesDataSet. This
    ''' keeps the bound instance the same, so the controls' bindings stay attached.
    ''' </summary>
    Private Sub LoadDataSet()
        ' Get data from data source
        ' The connection is opened and closed in the FillDataSet 
        '  and UpdateDataSource methods
        Dim dataSet As Global.northwind.northwind.CategoriesDataSet
        dataSet = New Global.northwind.northwind.CategoriesDataSet
        Try
            FillDataSet(dataSet)
        Catch ex As Exception
            Throw ex  'Throw execption to the method caller
        End Try
        Try
            objCategoriesDataSet.Clear()
            objCategoriesDataSet.Merge(dataSet)
        Catch ex As Exception
            Throw ex  'Throw execption to the method caller
        End Try
    End Sub

    ''' <summary>
    ''' Constraints are off while Fill runs, so rows load without constraint checks, and they are
    ''' switched back on in Finally. The connection is opened here and closed in the same Finally
    ''' block.
    ''' </summary>
    Private Sub FillDataSet(ByVal dataSet As Global.northwind.northwind.CategoriesDataSet)
        ' Fill the CategoriesDataSet with data
        dataSet.EnforceConstraints = False
        Try
            OleDbConnection1.Open()
            OleDbDataAdapter1.Fill(dataSet)
        Catch ex As Exception
            Throw ex  'Throw execption to the method caller
        Finally
            ' Close connection
            OleDbConnection1.Close()
            dataSet.EnforceConstraints = True
        End Try
    End Sub

    ''' <summary>
    ''' EndCurrentEdit commits pending typing so that GetChanges sees it. When nothing has changed,
    ''' GetChanges returns Nothing and no database call is made. After the adapter runs, Merge and
    ''' AcceptChanges mark the rows unchanged, so the next save does not resend them.
    ''' </summary>
    Private Sub UpdateDataSet()
        ' Get changed rows from the current dataset
        Dim dsData As Global.northwind.northwind.CategoriesDataSet
        dsData = New Global.northwind.northwind.CategoriesDataSet
        BindingContext(objCategoriesDataSet, "Categories").EndCurrentEdit()
        dsData = CType(objCategoriesDataSet.GetChanges, Global.northwind.northwind.CategoriesDataSet)
        If Not dsData Is Nothing Then
            Try
                ' Update datasource
                UpdateDataSource(dsData)
                ' Merge back the updated rows
                objCategoriesDataSet.Merge(dsData)
                objCategoriesDataSet.AcceptChanges()
            Catch ex As Exception
                Throw ex  'Throw execption to the method caller
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Update runs the insert, update or delete command for each row according to its row state.
    ''' The update and delete commands match rows by their original CategoryID, and none of the
    ''' commands writes Picture.
    ''' </summary>
    Public Sub UpdateDataSource(ByVal ChangedRows As Global.northwind.northwind.CategoriesDataSet)
        ' Update changes to database
        Try
            ' Check if there are any rows to update
            If Not ChangedRows Is Nothing Then
                ' Open Database Connection
                OleDbConnection1.Open()
                ' Push changed rows into update command
                OleDbDataAdapter1.Update(ChangedRows)
            End If
        Catch ex As Exception
            Throw ex  'Throw execption to the method caller
        Finally
            ' Close Database Connection
            OleDbConnection1.Close()
        End Try
    End Sub

End Class
