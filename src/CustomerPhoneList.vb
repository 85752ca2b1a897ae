Option Strict On
Option Explicit On 
Imports System
Imports System.Data.OleDb

Imports northwind.northwind_m
''' <summary>
''' Shows a grid of all customers' contact, phone, fax and company-name columns, filled once on Load
''' by passing the grid and a fixed query to LoadDataGrid. The letter and All radio buttons share
''' one Click handler, which records the chosen button as a number in Me_CompanyNameFilters and
''' reloads the grid with the companies whose name begins with that letter, or with all of them.
''' </summary>
Public Class CustomerPhoneList

    ''' <summary>
    ''' Holds 1 for A through 26 for Z and 27 for All; it stays 0 until a button is clicked.
    ''' </summary>
    Private Me_CompanyNameFilters As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub SetGroupBoxes(ByVal icurrent As Integer)

    End Sub

    ''' <summary>
    ''' Disposing runs the Designer's Dispose override, which releases the components container
    ''' before the base form is disposed.
    ''' </summary>
    Private Sub DoCmdQuit()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The sender is matched by reference against every button in turn, and its position in the
    ''' alphabet is stored, so clicking M sets 13. Every test runs, but only one can match because
    ''' the sender is a single control.
    ''' </summary>
    Private Sub radiobutton_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles A.Click, B.Click, C.Click, D.Click, E.Click, F.Click, G.Click, H.Click, I.Click, J.Click, K.Click, L.Click, M.Click, N.Click, O.Click, P.Click, Q.Click, R.Click, S.Click, T.Click, U.Click, V.Click, W.Click, X.Click, Y.Click, Z.Click, All.Click
        Dim radiobutton As System.Windows.Forms.RadioButton
        ' CType throws InvalidCastException if this handler is ever wired to a control that is not
        ' a RadioButton.
        radiobutton = CType(sender, System.Windows.Forms.RadioButton)
        If radiobutton Is A Then
            Me_CompanyNameFilters = 1
        End If
        If radiobutton Is B Then
            Me_CompanyNameFilters = 2
        End If
        If radiobutton Is C Then
            Me_CompanyNameFilters = 3
        End If
        If radiobutton Is D Then
            Me_CompanyNameFilters = 4
        End If
        If radiobutton Is E Then
            Me_CompanyNameFilters = 5
        End If
        If radiobutton Is F Then
            Me_CompanyNameFilters = 6
        End If
        If radiobutton Is G Then
            Me_CompanyNameFilters = 7
        End If
        If radiobutton Is H Then
            Me_CompanyNameFilters = 8
        End If
        If radiobutton Is I Then
            Me_CompanyNameFilters = 9
        End If
        If radiobutton Is J Then
            Me_CompanyNameFilters = 10
        End If
        If radiobutton Is K Then
            Me_CompanyNameFilters = 11
        End If
        If radiobutton Is L Then
            Me_CompanyNameFilters = 12
        End If
        If radiobutton Is M Then
            Me_CompanyNameFilters = 13
        End If
        If radiobutton Is N Then
            Me_CompanyNameFilters = 14
        End If
        If radiobutton Is O Then
            Me_CompanyNameFilters = 15
        End If
        If radiobutton Is P Then
            Me_CompanyNameFilters = 16
        End If
        If radiobutton Is Q Then
            Me_CompanyNameFilters = 17
        End If
        If radiobutton Is R Then
            Me_CompanyNameFilters = 18
        End If
        If radiobutton Is S Then
            Me_CompanyNameFilters = 19
        End If
        If radiobutton Is T Then
            Me_CompanyNameFilters = 20
        End If
        If radiobutton Is U Then
            Me_CompanyNameFilters = 21
        End If
        If radiobutton Is V Then
            Me_CompanyNameFilters = 22
        End If
        If radiobutton Is W Then
            Me_CompanyNameFilters = 23
        End If
        If radiobutton Is X Then
            Me_CompanyNameFilters = 24
        End If
        If radiobutton Is Y Then
            Me_CompanyNameFilters = 25
        End If
        If radiobutton Is Z Then
            Me_CompanyNameFilters = 26
        End If
        If radiobutton Is All Then
            Me_CompanyNameFilters = 27
        End If
        Dim strSQL As String = "Select [ContactName],[Phone],[Fax],[CompanyName] FROM [Customers]"
        If Me_CompanyNameFilters = 27 Then
            LoadDataGrid(xdetail_, " ", strSQL)
        Else
            ' 1 is A, so the letter is Chr(64 + n); the name must begin with it.
            LoadDataGrid(xdetail_, " ", strSQL & " WHERE [CompanyName] LIKE ?", Chr(64 + Me_CompanyNameFilters) & "%")
        End If
    End Sub

    Private Sub CustomerPhoneList_Load(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Dim strSQL As String
            ' There is no WHERE clause, so every customer row is selected until a letter is
            ' chosen.
            strSQL = "Select [ContactName],[Phone],[Fax],[CompanyName] FROM [Customers]"
            LoadDataGrid(xdetail_, " ", strSQL)
        Catch exp As System.Exception
            MessageBox.Show(exp.Message)
        End Try
    End Sub
End Class
