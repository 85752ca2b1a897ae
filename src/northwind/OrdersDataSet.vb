Namespace northwind
''' <summary>
''' Data set of the Customer Orders Subform1 screen: one table "Orders" with the columns of its
''' SELECT, keyed by OrderID.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OrdersDataSet
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "OrdersDataSet"
        AddOrderColumns(Me.Tables.Add("Orders"))
    End Sub

    ''' <summary>
    ''' The columns that the Orders table and the [Orders Qry] view share. A new row takes the next
    ''' OrderID, which the INSERT stores.
    ''' </summary>
    Friend Shared Sub AddOrderColumns(ByVal table As DataTable)
        Dim key As DataColumn = table.Columns.Add("OrderID", GetType(Integer))
        key.AutoIncrement = True
        table.Columns.Add("CustomerID", GetType(String))
        table.Columns.Add("EmployeeID", GetType(Integer))
        table.Columns.Add("OrderDate", GetType(DateTime))
        table.Columns.Add("RequiredDate", GetType(DateTime))
        table.Columns.Add("ShippedDate", GetType(DateTime))
        table.Columns.Add("ShipVia", GetType(Integer))
        table.Columns.Add("Freight", GetType(Decimal))
        For Each name As String In New String() {"ShipName", "ShipAddress", "ShipCity", "ShipRegion", _
                "ShipPostalCode", "ShipCountry"}
            table.Columns.Add(name, GetType(String))
        Next
        table.PrimaryKey = New DataColumn() {key}
    End Sub
End Class
End Namespace
