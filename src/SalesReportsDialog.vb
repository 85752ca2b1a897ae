Public Class SalesReportsDialog

	''' <summary>
	''' Selected report number: 1 Employee Sales by Country, 2 Sales Totals by Amount, 3 Sales by
	''' Category, as set by radiobutton_Click; it stays 0 until a radio button is clicked, and then
	''' PrintReports matches no case and only closes.
	''' </summary>
	Private Me_ReportToPrint As Integer

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call


	End Sub

	Public Sub PrintReports(ByVal PrintMode As Short)
		On Error GoTo PrintReports_Err

		Dim stDocName As String
		Dim stLinkCriteria As String

		' The report runner works outside this form, so the chosen category goes as its value.
		stLinkCriteria = "CategoryName = '" & Replace(SelectCategory.Text, "'", "''") & "'"

		' PrintMode is the report's view: 2 previews it, 0 prints it.
		Select Case Me_ReportToPrint
			Case 1 ' Employee Sales By Country
				stDocName = "Employee Sales by Country"
				DoCmdOpenReport(stDocName, PrintMode, "", "")
			Case 2 'Sales Totals by Amount
				stDocName = "Sales Totals by Amount"
				DoCmdOpenReport(stDocName, PrintMode, "", "")
			Case 3 'Sales by Category
				If SelectCategory.Text = "" Then
					stDocName = "Sales by Category"
					DoCmdOpenReport(stDocName, PrintMode, "", "")
				Else
					stDocName = "Sales by Category"
					DoCmdOpenReport(stDocName, PrintMode, "", stLinkCriteria)
				End If
		End Select
		DoCmdClose()
PrintReports_Exit:
		Exit Sub

PrintReports_Err:
		' Any error, whether opening the report or closing, is shown and resumes at the exit, so a
		' failed open also skips DoCmdClose.
		MessageBox.Show(Err.Description)
		Resume PrintReports_Exit
	End Sub

	Public Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
		On Error GoTo Cancel_Click_Err

		DoCmdClose()
Cancel_Click_Exit:
		Exit Sub

Cancel_Click_Err:
		' As in PrintReports, a failure here is shown to the user.
		MessageBox.Show(Err.Description)
		Resume Cancel_Click_Exit
	End Sub

	Public Sub Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Preview.Click
		PrintReports(2)
	End Sub

	Public Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click
		PrintReports(0)
	End Sub

	''' <summary>
	''' Reads Me_ReportToPrint, so it must run after radiobutton_Click has set it; the category list
	''' is usable only for report 3.
	''' </summary>
	Friend Sub ReportToPrint_AfterUpdate()
		If Me_ReportToPrint = 3 Then
			SelectCategory.Enabled = True
		Else
			SelectCategory.Enabled = False
		End If
	End Sub

	Private Sub InitComboBoxes()
		Dim ierror As Integer

		Dim stsql As String
		stsql = "SELECT DISTINCT Categories.CategoryName FROM Categories" & _
		 " ORDER BY [Categories].[CategoryName]; "
		' Runs on Load, so the list holds each category name once, sorted, before the user can
		' pick.
		LoadComboBox("T", stsql, SelectCategory, ierror)
	End Sub


	Private Sub SetGroupBoxes(ByVal icurrent As Integer)

	End Sub

	Private Sub DoCmdQuit()
		Dispose()
	End Sub

	''' <summary>
	''' One handler serves all three radio buttons; the sender is matched by reference, so a sender
	''' that is none of them leaves the selection unchanged.
	''' </summary>
	Private Sub radiobutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesByCategory.Click, EmployeeSalesByCountry.Click, SalesSummaries.Click
		Dim sendingradio As System.Windows.Forms.RadioButton

		sendingradio = CType(sender, System.Windows.Forms.RadioButton)

		If sendingradio Is EmployeeSalesByCountry Then
			Me_ReportToPrint = 1
		End If

		If sendingradio Is SalesSummaries Then
			Me_ReportToPrint = 2
		End If

		If sendingradio Is SalesByCategory Then
			Me_ReportToPrint = 3
		End If
		ReportToPrint_AfterUpdate()
	End Sub

	Private Sub SalesReportsDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		InitComboBoxes()
	End Sub

End Class
