Namespace northwind
''' <summary>
''' Data set of the Orders screen: one table "Orders Qry", each order with its customer's columns
''' as the [Orders Qry] view gives them, keyed by OrderID.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OrdersQryDataSet
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "OrdersQryDataSet"
        Dim table As DataTable = Me.Tables.Add("Orders Qry")
        OrdersDataSet.AddOrderColumns(table)
        For Each name As String In New String() {"CompanyName", "Address", "City", "Region", "PostalCode", "Country"}
            table.Columns.Add(name, GetType(String))
        Next
    End Sub
End Class
End Namespace
