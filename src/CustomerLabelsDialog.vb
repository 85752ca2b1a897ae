Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.ComponentModel
''' <summary>
''' Fills the country dropdown when the form loads and records which radio option the user clicked.
''' The load handler calls InitComboBoxes, which passes a query for distinct, sorted customer
''' countries to LoadComboBox along with the SelectCountry combo box. Clicks on either radio button
''' write 1 or 2 into Me_PrintLabelsFor.
''' </summary>
Public Class CustomerLabelsDialog

    '    This file contains routines that were used to process the Command or
    '    event that caused this form to be selected. You should modify these
    '    routines to provide any additional processing required.
    Private Sub InitComboBoxes()
        Dim ierror As Integer
        Dim strSQL As String
        ' DISTINCT lists each country once, and ORDER BY sets the list order, because
        ' SelectCountry has Sorted = False and keeps the order the rows arrive in.
        strSQL = "SELECT DISTINCT Customers.Country FROM Customers " + "ORDER BY [Customers].[Country]; "
        LoadComboBox("T", strSQL, SelectCountry, ierror)

    End Sub

    Private Sub SetGroupBoxes(ByVal icurrent As Integer)

    End Sub

    Private Sub DoCmdQuit()
        ' Dispose goes through the Designer override, which also releases components.
        Dispose()
    End Sub

    ''' <summary>
    ''' 1 means all countries and 2 means one country; it stays 0 until a radio button is clicked.
    ''' </summary>
    Private Me_PrintLabelsFor As Integer
    Public Sub Preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Preview.Click
        PrintLabels(2)
    End Sub

    Public Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click
        PrintLabels(0)
    End Sub

    Public Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        DoCmdClose()
    End Sub

    ''' <summary>
    ''' Requests the Customer Labels report in the given view (2 preview, 0 print): for the country
    ''' chosen in the list with Specific Country, else for all countries; then closes the dialog.
    ''' </summary>
    Private Sub PrintLabels(ByVal View As Short)
        If Me_PrintLabelsFor = 2 Then
            DoCmdOpenReport("Customer Labels", View, "", "Country = '" & Replace(SelectCountry.Text, "'", "''") & "'")
        Else
            DoCmdOpenReport("Customer Labels", View, "", "")
        End If
        DoCmdClose()
    End Sub
    Private Sub radiobutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCountries.Click, SpecificCountry.Click
        'Check which radiobutton raised this event and deal with the value
        Dim rbButton As RadioButton
        ' Both buttons share this handler, so sender is compared by reference to tell them apart.
        rbButton = sender
        If rbButton Is AllCountries Then Me_PrintLabelsFor = 1
        If rbButton Is SpecificCountry Then Me_PrintLabelsFor = 2
    End Sub

    Private Sub CustomerLabelsDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitComboBoxes()
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
End Class
