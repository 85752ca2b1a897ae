Namespace northwind
''' <summary>
''' Data set of the Employees screens: one table "Employees" with the columns of their SELECT, keyed
''' by EmployeeID. A new row takes the next EmployeeID, which the INSERT stores.
''' </summary>
<Serializable(), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class EmployeesDataSet
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "EmployeesDataSet"
        Dim table As DataTable = Me.Tables.Add("Employees")
        Dim key As DataColumn = table.Columns.Add("EmployeeID", GetType(Integer))
        key.AutoIncrement = True
        For Each name As String In New String() {"LastName", "FirstName", "Title", "TitleOfCourtesy"}
            table.Columns.Add(name, GetType(String))
        Next
        table.Columns.Add("BirthDate", GetType(DateTime))
        table.Columns.Add("HireDate", GetType(DateTime))
        For Each name As String In New String() {"Address", "City", "Region", "PostalCode", "Country", _
                "HomePhone", "Extension"}
            table.Columns.Add(name, GetType(String))
        Next
        table.Columns.Add("Photo", GetType(Byte()))
        table.Columns.Add("Notes", GetType(String))
        table.Columns.Add("ReportsTo", GetType(Integer))
        table.PrimaryKey = New DataColumn() {key}
    End Sub
End Class
End Namespace
