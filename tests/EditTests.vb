''' <summary>
''' Edits on the record screens, made after a move as a user makes them: the boxes that a screen
''' formats read back into their columns.
''' </summary>
Public Class EditTests

    <Fact>
    Public Sub ProductsAndOrdersCloseThroughTheirCloseButton()
        Dim products As Products = Ui.Open(Of Products)()
        products.btnClose.PerformClick()
        Assert.True(products.IsDisposed)
        Dim orders As Orders = Ui.Open(Of Orders)()
        orders.btnClose.PerformClick()
        Assert.True(orders.IsDisposed)
    End Sub

    <Fact>
    Public Sub FormattedMoneyDatesAndEmptyBoxesAreReadBackIntoTheirColumns()
        Dim screen As Orders = Ui.Open(Of Orders)()
        screen.btnNavNext.PerformClick()
        Ui.Type(screen.Freight_txt, "$1,234.50")
        Ui.Type(screen.RequiredDate_txt, "05-Sep-1996")
        Ui.Type(screen.ShippedDate_txt, "")
        Assert.Empty(Ui.CloseMessageBoxes(Sub() screen.btnUpdate.PerformClick()))
        Assert.Equal("$1,234.50", screen.Freight_txt.Text)
        screen = Ui.Reopen(screen)
        screen.btnNavNext.PerformClick()
        Dim row As DataRow = screen.objOrdersDataSet.Tables("Orders Qry").Rows(1)
        Assert.Equal(1234.5D, row("Freight"))
        Assert.Equal(New Date(1996, 9, 5), row("RequiredDate"))
        Assert.True(IsDBNull(row("ShippedDate")))
        Assert.Equal("", screen.ShippedDate_txt.Text)
    End Sub

End Class
