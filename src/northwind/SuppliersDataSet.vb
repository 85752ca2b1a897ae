Namespace northwind
''' <summary>
''' Data set of the Suppliers screen: one table "Suppliers" with the columns of its SELECT, keyed by
''' SupplierID. A new row takes the next SupplierID, which the INSERT stores.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SuppliersDataSet
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SuppliersDataSet"
        Dim table As DataTable = Me.Tables.Add("Suppliers")
        Dim key As DataColumn = table.Columns.Add("SupplierID", GetType(Integer))
        key.AutoIncrement = True
        For Each name As String In New String() {"CompanyName", "ContactName", "ContactTitle", "Address", _
                "City", "Region", "PostalCode", "Country", "Phone", "Fax", "HomePage"}
            table.Columns.Add(name, GetType(String))
        Next
        table.PrimaryKey = New DataColumn() {key}
    End Sub
End Class
End Namespace
