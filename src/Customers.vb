Option Strict Off
Option Explicit On
Imports northwind.northwind_m
Imports northwind.northwind

''' <summary>
''' Keeps the customer rows of the local database in one data set that every text box is bound
''' to, with a single currency manager deciding which row the form shows. Each button handler
''' moves, edits, adds or deletes through that manager and then calls
''' objCustomersDataSet_PositionChanged, which redraws the position label and the Country box.
''' Country is not data-bound, so it is set by hand from the current row and put back into it
''' before a save. Loading fills a separate data set and merges it into the bound one. Saving
''' sends only the changed rows through the adapter, then marks everything unchanged.
''' </summary>
Public Class Customers

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
		' This call removes any changes done ( before it is updated )
		RejectCurrentRow(BindingContext(Me.objCustomersDataSet, "Customers"))
		BindingContext(Me.objCustomersDataSet, "Customers").CancelCurrentEdit()

		objCustomersDataSet_PositionChanged()

	End Sub

	Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
		' This routine deletes Current Record.

		' check to see if there are any records to delete
		If BindingContext(Me.objCustomersDataSet, "Customers").Count > 0 Then

			' The row is only marked deleted in the data set; the database loses it on the
			' next save.
			BindingContext(Me.objCustomersDataSet, "Customers").RemoveAt(BindingContext(Me.objCustomersDataSet, "Customers").Position)

			' Call Routine to update position
			objCustomersDataSet_PositionChanged()

		End If
	End Sub

	Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
		' This routine updates the record

		Try

			'Update Data Set
			UpdateDataSet()
		Catch ex As Exception

			' An error here skips AcceptChanges in UpdateDataSet, so the pending changes stay
			' in the data set for another save.
			MessageBox.Show(ex.Message)

		End Try

		' Call Routine to update position
		objCustomersDataSet_PositionChanged()
	End Sub

	Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

		Try
			' Commits the row being edited first, so its values are kept before AddNew appends
			' a blank row and moves to it.
			BindingContext(Me.objCustomersDataSet, "Customers").EndCurrentEdit()

			BindingContext(Me.objCustomersDataSet, "Customers").AddNew()
		Catch ex As Exception

			MessageBox.Show(ex.Message)

		End Try

		' Call Routine to update position
		objCustomersDataSet_PositionChanged()

	End Sub

	Private Sub btnNavFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
		BindingContext(Me.objCustomersDataSet, "Customers").Position = 0

		objCustomersDataSet_PositionChanged()
	End Sub

	Private Sub btnNavLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavLast.Click
		BindingContext(Me.objCustomersDataSet, "Customers").Position = objCustomersDataSet.Tables("Customers").Rows.Count - 1

		objCustomersDataSet_PositionChanged()
	End Sub

	Private Sub btnNavPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
		' The currency manager keeps Position between 0 and Count - 1, so Prev on the first
		' record stays at 0 and Next on the last stays there.
		BindingContext(Me.objCustomersDataSet, "Customers").Position = BindingContext(objCustomersDataSet, "Customers").Position - 1

		objCustomersDataSet_PositionChanged()
	End Sub

	Private Sub btnNavNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
		BindingContext(Me.objCustomersDataSet, "Customers").Position = BindingContext(objCustomersDataSet, "Customers").Position + 1
		objCustomersDataSet_PositionChanged()
	End Sub

	Private Sub objCustomersDataSet_PositionChanged()

		Dim intCurrentRow As Integer

		Try
			' Grab the current row in the Data Set
			intCurrentRow = BindingContext(Me.objCustomersDataSet, "Customers").Position

			' Update Location on Form
			lblNavLocation.Text = (intCurrentRow + 1).ToString & " of  " & BindingContext(Me.objCustomersDataSet, "Customers").Count.ToString

			' Verify we are not dealing with an empty record set.
			If intCurrentRow >= 0 Then
				' Reads Country from the row that the currency manager shows.
				SetComboBoxes(CurrentRow(BindingContext(Me.objCustomersDataSet, "Customers")))
			End If

		Catch ex As Exception

			' Technically should never get here.

		End Try

	End Sub

	Private Sub InitComboBoxes()
		' This routine will populate any Dynamic combo windows with data

		Dim SQLString As String
		Dim ierror As Integer

		SQLString = "SELECT DISTINCT Customers.Country FROM Customers; "
		' DISTINCT lists each stored country once.
		LoadComboBox("T", SQLString, Me.Country, ierror)

	End Sub

	Private Sub SetComboBoxes(ByVal row As DataRow)
		' This routine sets the combo boxes to the values of the current record

		Dim strCurrent As String

		strCurrent = row.Item("Country").ToString
		SetstrComboBox(Me.Country, strCurrent)
	End Sub

	Private Sub DoCmdQuit()
		' Close Down Form
		Me.Dispose()
	End Sub

	Private Sub Customers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		InitComboBoxes()

		Try
			' Dynamic Sizing 
			Me.Dock = System.Windows.Forms.DockStyle.Fill
			' Dynamic Background Image
			Me.BackgroundImage = System.Drawing.Image.FromFile("..\Images\Customers.bmp")
			FormHeader_.BackgroundImage = Me.BackgroundImage
		Catch ex As Exception
			' we don't have to do anything, it will simply not load the bitmap
		End Try

		Try
			' Update the combo box
			LoadDataSet()
			' Runs again after the load, so the list is refilled from the data just read.
			InitComboBoxes()
		Catch sqlexception As Exception

			' Connection with the database was unsuccessful
			MessageBox.Show(sqlexception.Message)
		End Try

		' Call Routine to update position
		objCustomersDataSet_PositionChanged()
	End Sub

	Private Sub LoadDataSet()
		' Fills a fresh data set first, so a failed read leaves the bound rows as they were.
		' Clear plus Merge then keeps the same bound object, and the controls stay attached.
		Dim ds As northwind.CustomersDataSet = New northwind.CustomersDataSet

		Try
			FillDataSet(ds)
		Catch ex As Exception
			Throw ex
		End Try

		Try
			objCustomersDataSet.Clear()
			objCustomersDataSet.Merge(ds)
		Catch ex As Exception
			Throw ex
		End Try

	End Sub

	Private Sub FillDataSet(ByVal dataSet As CustomersDataSet)

		' Constraints are off while rows stream in. Turning them back on in Finally checks
		' every row and can throw.
		dataSet.EnforceConstraints = False
		Try
			OleDbConnection1.Open()
			OleDbDataAdapter1.Fill(dataSet)
		Catch ex As Exception
			Throw ex
		Finally
			' The connection is opened only around each Fill or Update and is always closed
			' here, even when the call fails.
			OleDbConnection1.Close()
			dataSet.EnforceConstraints = True
		End Try

	End Sub

	Private Sub UpdateDataSet()
		Dim ds As northwind.CustomersDataSet = New northwind.CustomersDataSet

		' close current editable record
		SetComboColumns(BindingContext(Me.objCustomersDataSet, "Customers"), Country)
		BindingContext(Me.objCustomersDataSet, "Customers").EndCurrentEdit()

		' Get Changed Rows
		ds = DirectCast(objCustomersDataSet.GetChanges, CustomersDataSet)

		' GetChanges returns Nothing when no row was added, edited or deleted, and then the
		' database is not touched.
		If Not ds Is Nothing Then
			Try
				' The adapter runs the insert, update or delete command that matches each
				' row's state. Update and delete find the row by its original CustomerID.
				UpdateDataSource(ds)

				objCustomersDataSet.Merge(ds)

				' Marks all rows unchanged, so the same edits are not sent again on the next
				' save.
				objCustomersDataSet.AcceptChanges()
			Catch ex As Exception
				Throw ex
			End Try

		End If
	End Sub

	Public Sub UpdateDataSource(ByVal ChangedRows As CustomersDataSet)
		' Update Changed Rows in Data Source

		Try
			If Not ChangedRows Is Nothing Then
				OleDbConnection1.Open()
				OleDbDataAdapter1.Update(ChangedRows)
			End If
		Catch ex As Exception
			Throw ex
		Finally
			OleDbConnection1.Close()
		End Try
	End Sub

End Class
