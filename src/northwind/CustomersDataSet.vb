Namespace northwind
''' <summary>
''' Data set of the Customers and Customer Orders screens: one table "Customers" with the columns
''' of their SELECT, keyed by CustomerID, so that Merge after a save finds the saved rows again.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CustomersDataSet
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "CustomersDataSet"
        Dim table As DataTable = Me.Tables.Add("Customers")
        For Each name As String In New String() {"CustomerID", "CompanyName", "ContactName", "ContactTitle", _
                "Address", "City", "Region", "PostalCode", "Country", "Phone", "Fax"}
            table.Columns.Add(name, GetType(String))
        Next
        table.PrimaryKey = New DataColumn() {table.Columns("CustomerID")}
    End Sub
End Class
End Namespace
