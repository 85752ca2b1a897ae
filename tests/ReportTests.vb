''' <summary>
''' Jobs 12, 21 and 22, and the report buttons of Orders and Products: each request reaches the
''' report runner, whose stand-in logs report, view, filter and where (and format and folder).
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub OrdersPrintInvoiceRequestsTheInvoice()
        Dim screen As Orders = Ui.Open(Of Orders)()
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.PrintInvoice.PerformClick()))
        ' Ui.ReportRequests(1) polls the log for up to 20 seconds until one line is there, because
        ' the report runner runs apart from the program; the invoice request carries no filter and
        ' no where clause.
        Assert.Equal({"report=Invoice" & vbTab & "view=2" & vbTab & "filter=" & vbTab & "where="}, Ui.ReportRequests(1))
    End Sub

    <Fact>
    Public Sub ProductsPreviewsTheProductListAndOutputsItAsHtml()
        Dim screen As Products = Ui.Open(Of Products)()
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.PreviewReport.PerformClick()))
        ' Waits until the preview's line is logged before the HTML click, so that line comes first
        ' in the log and the expected order below holds.
        Ui.ReportRequests(1)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.OutputToHTML.PerformClick()))
        ' The HTML output leaves view empty and adds the format and the folder that the preview
        ' request lacks.
        Assert.Equal({"report=Product List" & vbTab & "view=2" & vbTab & "filter=" & vbTab & "where=",
                      "report=Product List" & vbTab & "view=" & vbTab & "filter=" & vbTab & "where=" & vbTab & "format=HTML" & vbTab & "folder=c:\accessreports"}, Ui.ReportRequests(2))
    End Sub

    <Fact>
    Public Sub SalesReportsDialogEnablesTheCategoriesForSalesByCategoryAndPrintsIt()
        Dim dialog As SalesReportsDialog = Ui.Open(Of SalesReportsDialog)()
        ' Choosing Sales by Category enables the category list, and choosing another report
        ' disables it again.
        dialog.SalesByCategory.PerformClick()
        Assert.True(dialog.SelectCategory.Enabled)
        dialog.EmployeeSalesByCountry.PerformClick()
        Assert.False(dialog.SelectCategory.Enabled)
        ' Brings the dialog to the front, as a user's click would, and waits until the window
        ' manager reports it active.
        Ui.Activate(dialog)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() dialog.Preview.PerformClick()))
        ' Preview disposes the dialog once it has sent its request.
        Assert.True(dialog.IsDisposed)

        ' A second dialog is made with New and Show rather than Ui.Open, so the database folder
        ' and its log stay the same and the log ends up holding both requests.
        dialog = New SalesReportsDialog()
        dialog.Show()
        dialog.SalesByCategory.PerformClick()
        dialog.SelectCategory.Text = "Condiments"
        Ui.Activate(dialog)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() dialog.Print.PerformClick()))
        ' The first line is the preview of the last report chosen, with view=2 and no where; the
        ' second is the print, with view=0 and a where built from the typed category, here
        ' CategoryName = 'Condiments'.
        Assert.Equal({"report=Employee Sales by Country" & vbTab & "view=2" & vbTab & "filter=" & vbTab & "where=",
                      "report=Sales by Category" & vbTab & "view=0" & vbTab & "filter=" & vbTab & "where=CategoryName = 'Condiments'"}, Ui.ReportRequests(2))
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub CustomerLabelsDialogRequestsTheLabelsForTheChosenCountries()
        Dim dialog As CustomerLabelsDialog = Ui.Open(Of CustomerLabelsDialog)()
        ' On a fresh database the country list holds five entries.
        Assert.Equal(5, dialog.SelectCountry.Items.Count)
        dialog.SpecificCountry.PerformClick()
        dialog.SelectCountry.Text = "UK"
        Ui.Activate(dialog)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() dialog.Preview.PerformClick()))
        Assert.True(dialog.IsDisposed)

        dialog = New CustomerLabelsDialog()
        dialog.Show()
        dialog.AllCountries.PerformClick()
        Ui.Activate(dialog)
        Assert.Empty(Ui.CloseMessageBoxes(Sub() dialog.Print.PerformClick()))
        ' SpecificCountry with UK gives where=Country = 'UK', while AllCountries gives an empty
        ' where; preview logs view=2 and print logs view=0.
        Assert.Equal({"report=Customer Labels" & vbTab & "view=2" & vbTab & "filter=" & vbTab & "where=Country = 'UK'",
                      "report=Customer Labels" & vbTab & "view=0" & vbTab & "filter=" & vbTab & "where="}, Ui.ReportRequests(2))

        dialog = New CustomerLabelsDialog()
        dialog.Show()
        Ui.Activate(dialog)
        ' Cancel disposes the dialog too, and this test reads no further log line after it.
        dialog.Cancel.PerformClick()
        Assert.True(dialog.IsDisposed)
    End Sub

End Class
