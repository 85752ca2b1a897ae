Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace northwind
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"),  _
 XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 XmlRootAttribute("ProductsDataSet"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductsDataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Typed shortcut to the table named "Products" in Tables. InitVars refreshes it after
    ''' deserialization, cloning or a table removal, so the Products property follows the table that
    ''' is really in the collection. It can be Nothing once that table is gone.
    ''' </summary>
    Private tableProducts As ProductsDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema. InitClass sets it again, and Clone copies it to the clone.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the dataset empty. BeginInit and EndInit bracket InitClass so the Products table is
    ''' added as part of initialization. The schema handlers are attached only after InitClass, so
    ''' the first table add never reaches SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. False tells the base DataSet not to build the schema itself, so
    ''' this constructor rebuilds it on one of two paths: the binary path or the XML-schema path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables. The typed table's own
        ' serialization constructor rebinds its columns, so only the dataset field is refreshed
        ' here, with initTable false.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML path the schema travels as a string under the key "XmlSchema". The row data
        ' follows separately and is read by GetSerializationData below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain DataSet. The Products table is
        ' then recreated as a ProductsDataTable, its columns are filled by Merge with
        ' MissingSchemaAction.Add, and InitVars binds the typed column fields to them.
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Products")) Is Nothing) Then
                ' This constructor copies only the table's metadata, not its columns. The Merge
                ' call further down must add the columns before InitVars can find them.
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Any other mode reads the schema directly into this dataset. The tableProducts field
            ' is not refreshed on this path.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows. It must come after the schema exists, because rows need their
        ' tables and columns in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the rebuilding above never triggers SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a lookup. It gives Nothing if the Products table has been
    ''' removed from Tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Products() As ProductsDataTable
        Get
            Return Me.tableProducts
        End Get
    End Property
    
    ''' <summary>
    ''' Backed by _schemaSerializationMode. Deserialization does not read this property; it asks
    ''' DetermineSchemaSerializationMode on the incoming data instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization; it simply exposes the base collection, which still
    ''' raises the CollectionChanged events watched by SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same InitClass as the public constructor whenever the base DataSet asks a derived
    ''' instance to set up its own schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone makes a new ProductsDataSet with the same schema. InitVars then points the
    ''' clone's tableProducts and column fields at the clone's own objects instead of leaving them
    ''' unset. The serialization mode is copied across explicitly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As ProductsDataSet = CType(MyBase.Clone,ProductsDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designers from writing out Tables and Relations. The structure always
    ''' comes from InitClass instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset from XML during XML serialization. With IncludeSchema, Reset empties this
    ''' dataset first. The XML is then loaded into a plain DataSet and rebuilt into typed tables,
    ''' the same way as in the deserialization constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Products")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsDataTable(ds.Tables("Products")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema the XML is read directly into the existing typed tables.
            ' InitVars then rebinds the fields in case the table set changed.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the dataset's schema into an XmlSchema object. WriteXmlSchema fills an in-memory
    ''' stream, and the stream is rewound to 0 before parsing; without that the reader would start
    ''' at the end and see no content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that refreshes both the table field and its column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up "Products" by name. A missing table gives Nothing, and a table of that name that is
    ''' not a ProductsDataTable makes the CType throw InvalidCastException. Column fields are
    ''' rebound only when initTable is true and the table exists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProducts = CType(MyBase.Tables("Products"),ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProducts) Is Nothing) Then
                Me.tableProducts.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets dataset-level metadata and adds the single Products table. It adds no relations and no
    ''' constraints.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ProductsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ProductsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        Me.tableProducts = New ProductsDataTable
        MyBase.Tables.Add(Me.tableProducts)
    End Sub
    
    ''' <summary>
    ''' Keeps designers from persisting the Products property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProducts() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals are acted on. If the Products table is removed, InitVars sets tableProducts to
    ''' Nothing; additions leave the field unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for XML serialization. It returns a complex type holding one wildcard
    ''' element in the dataset's namespace, and adds the full dataset schema to xs unless an
    ''' equivalent schema is already registered for that namespace. This lets repeated calls on one
    ''' schema set avoid adding duplicates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProductsDataSet = New ProductsDataSet
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Checks only whether some schema with the same target namespace is already in the set.
        ' The loop below decides whether any of those schemas matches this one.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is written once into s1. Each candidate schema is written
                ' into s2, so the two can be compared as serialized bytes.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Empties s2 so every candidate starts from a blank stream instead of being
                    ' appended to the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so the byte comparison is skipped
                    ' for them. For example, a 2,000-byte candidate is never compared against a
                    ' 1,950-byte s1.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the end of s1 or at the first
                        ' read where the two bytes differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Returns without touching xs when the comparison has run through the
                        ' whole of s1.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no equivalent schema was found, or when none was registered for this
        ' namespace at all.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the four typed row events of ProductsDataTable.
    ''' </summary>
    Public Delegate Sub ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ProductsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass creates the columns on a new table, and InitVars
        ''' looks them up by name after cloning or deserialization. The typed row properties read
        ''' columns through these fields, so they must be set before rows are used.
        ''' </summary>
        Private columnProductID As DataColumn
        
        Private columnProductName As DataColumn
        
        Private columnSupplierID As DataColumn
        
        Private columnCategoryID As DataColumn
        
        Private columnQuantityPerUnit As DataColumn
        
        Private columnUnitPrice As DataColumn
        
        Private columnUnitsInStock As DataColumn
        
        Private columnUnitsOnOrder As DataColumn
        
        Private columnReorderLevel As DataColumn
        
        Private columnDiscontinued As DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the columns are added to a table that already
        ''' carries its final name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Products"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies metadata only, and dereferences table.DataSet, so the source table must belong to
        ''' a dataset. Case sensitivity, locale and namespace are copied only when they differ from
        ''' that dataset's, so inherited values stay inherited. Locales are compared through their
        ''' ToString names. No columns are created here; the caller must add them and then call
        ''' InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows. InitVars then binds the typed column
        ''' fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column. It is Nothing until InitClass or InitVars has run, or when no
        ''' column of that name exists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIDColumn() As DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductNameColumn() As DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupplierIDColumn() As DataColumn
            Get
                Return Me.columnSupplierID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryIDColumn() As DataColumn
            Get
                Return Me.columnCategoryID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityPerUnitColumn() As DataColumn
            Get
                Return Me.columnQuantityPerUnit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitPriceColumn() As DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitsInStockColumn() As DataColumn
            Get
                Return Me.columnUnitsInStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitsOnOrderColumn() As DataColumn
            Get
                Return Me.columnUnitsOnOrder
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReorderLevelColumn() As DataColumn
            Get
                Return Me.columnReorderLevel
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscontinuedColumn() As DataColumn
            Get
                Return Me.columnDiscontinued
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. An out-of-range index fails inside Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductsRow
            Get
                Return CType(Me.Rows(index),ProductsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events are raised from the On... overrides below, always after the base DataTable
        ''' has raised its own untyped events.
        ''' </summary>
        Public Event ProductsRowChanging As ProductsRowChangeEventHandler
        
        Public Event ProductsRowChanged As ProductsRowChangeEventHandler
        
        Public Event ProductsRowDeleting As ProductsRowChangeEventHandler
        
        Public Event ProductsRowDeleted As ProductsRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table, for example from NewProductsRow. Adding raises the
        ''' changing and changed events with the Add action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProductsRow(ByVal row As ProductsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed into ItemArray by position, so their order must follow the column
        ''' order set in InitClass. ProductID goes to position 0 and Discontinued to position 9.
        ''' Because the numeric parameters are value types, this overload cannot store DBNull in
        ''' those columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProductsRow( _
                    ByVal ProductID As Integer,  _
                    ByVal ProductName As String,  _
                    ByVal SupplierID As Integer,  _
                    ByVal CategoryID As Integer,  _
                    ByVal QuantityPerUnit As String,  _
                    ByVal UnitPrice As Double,  _
                    ByVal UnitsInStock As Integer,  _
                    ByVal UnitsOnOrder As Integer,  _
                    ByVal ReorderLevel As Integer,  _
                    ByVal Discontinued As String) As ProductsRow
            Dim rowProductsRow As ProductsRow = CType(Me.NewRow,ProductsRow)
            Dim columnValuesArray() As Object = New Object() {ProductID, ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel, Discontinued}
            rowProductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductsRow)
            Return rowProductsRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly. Items come back as Object but are ProductsRow instances,
        ''' because NewRowFromBuilder builds every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base copies the structure, InitVars looks the columns up by name in the clone,
        ''' so the clone's typed accessors use the clone's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As ProductsDataTable = CType(MyBase.Clone,ProductsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base DataTable create a typed instance when it needs a new table, for example
        ''' during Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New ProductsDataTable
        End Function
        
        ''' <summary>
        ''' Name-based lookup. A column that is absent leaves its field as Nothing, and typed row
        ''' access through that field then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnSupplierID = MyBase.Columns("SupplierID")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnQuantityPerUnit = MyBase.Columns("QuantityPerUnit")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnUnitsInStock = MyBase.Columns("UnitsInStock")
            Me.columnUnitsOnOrder = MyBase.Columns("UnitsOnOrder")
            Me.columnReorderLevel = MyBase.Columns("ReorderLevel")
            Me.columnDiscontinued = MyBase.Columns("Discontinued")
        End Sub
        
        ''' <summary>
        ''' The order of these Adds fixes each column's position, which AddProductsRow relies on.
        ''' Every column allows DBNull, has no default or expression, and no key or unique
        ''' constraint is declared. Rows with duplicate ProductIDs or missing values are therefore
        ''' accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProductID = New DataColumn("ProductID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnProductName = New DataColumn("ProductName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnSupplierID = New DataColumn("SupplierID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierID)
            Me.columnCategoryID = New DataColumn("CategoryID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.columnQuantityPerUnit = New DataColumn("QuantityPerUnit", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityPerUnit)
            Me.columnUnitPrice = New DataColumn("UnitPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnUnitsInStock = New DataColumn("UnitsInStock", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsInStock)
            Me.columnUnitsOnOrder = New DataColumn("UnitsOnOrder", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsOnOrder)
            Me.columnReorderLevel = New DataColumn("ReorderLevel", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderLevel)
            Me.columnDiscontinued = New DataColumn("Discontinued", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscontinued)
            ' The key lets Merge find a saved row again instead of adding it twice; a new row takes the next ID.
            Me.columnProductID.AutoIncrement = True
            Me.PrimaryKey = New DataColumn() {Me.columnProductID}
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose columns all start as DBNull. It joins the table only
        ''' through AddProductsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProductsRow() As ProductsRow
            Return CType(Me.NewRow,ProductsRow)
        End Function
        
        ''' <summary>
        ''' Called by the base whenever it creates a row, so every row in this table is a
        ''' ProductsRow. GetRowType below reports the same type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ProductsRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ProductsRow)
        End Function
        
        ''' <summary>
        ''' ProductsRowChangedEvent is the hidden field Visual Basic keeps for the event. Testing it
        ''' skips building the event argument when nobody has subscribed. The same pattern is used
        ''' in the three overrides that follow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductsRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductsRowChanged(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductsRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductsRowChanging(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductsRowDeleted(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductsRowDeleting(Me, New ProductsRowChangeEvent(CType(e.Row,ProductsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, unlike Delete, which only marks it.
        ''' The deleting and deleted events are raised on the way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProductsRow(ByVal row As ProductsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for a standalone ProductsDataTable. The type holds any number of XML
        ''' Schema elements followed by one diffgram element. It also fixes a namespace attribute
        ''' and a tableTypeName attribute, so the table can be recognised when read back. The schema
        ''' registration that follows works the same way as in GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProductsDataSet = New ProductsDataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProductsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProductsRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning table, cast once here so each property can reach its typed column directly.
        ''' </summary>
        Private tableProducts As ProductsDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableProducts = CType(Me.Table,ProductsDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                ' A DBNull value cannot be converted to Integer, and the resulting
                ' InvalidCastException is turned into a StrongTypingException. A fresh row from
                ' NewProductsRow throws here until ProductID has been set. Call IsProductIDNull
                ' first when a value may be missing.
                Try 
                    Return CType(Me(Me.tableProducts.ProductIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductID' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                ' The column converts the assigned value to its type, and the assignment raises
                ' the table's changing and changed events.
                Me(Me.tableProducts.ProductIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductName() As String
            Get
                ' String columns also throw on DBNull rather than returning Nothing.
                Try 
                    Return CType(Me(Me.tableProducts.ProductNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductName' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.ProductNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SupplierID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.SupplierIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SupplierID' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.SupplierIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CategoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.CategoryIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CategoryID' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.CategoryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuantityPerUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableProducts.QuantityPerUnitColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'QuantityPerUnit' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.QuantityPerUnitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As Double
            Get
                ' UnitPrice is stored as Double, so this getter returns a Double, and it throws a
                ' StrongTypingException on DBNull like the other getters.
                Try 
                    Return CType(Me(Me.tableProducts.UnitPriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitPrice' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitsInStock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitsInStockColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitsInStock' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitsInStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitsOnOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.UnitsOnOrderColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitsOnOrder' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.UnitsOnOrderColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReorderLevel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProducts.ReorderLevelColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ReorderLevel' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.ReorderLevelColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discontinued() As String
            Get
                ' Discontinued is stored as a String column, so this getter returns whatever text
                ' was stored, with no conversion to a flag.
                Try 
                    Return CType(Me(Me.tableProducts.DiscontinuedColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Discontinued' in table 'Products' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProducts.DiscontinuedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductIDNull() As Boolean
            ' Tests the current value for DBNull. This is the safe check before reading ProductID.
            Return Me.IsNull(Me.tableProducts.ProductIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductIDNull()
            ' Assigning DBNull goes through the normal row setter, so it raises the same change
            ' events as any other edit.
            Me(Me.tableProducts.ProductIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableProducts.ProductNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductNameNull()
            Me(Me.tableProducts.ProductNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tableProducts.SupplierIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierIDNull()
            Me(Me.tableProducts.SupplierIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableProducts.CategoryIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryIDNull()
            Me(Me.tableProducts.CategoryIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityPerUnitNull() As Boolean
            Return Me.IsNull(Me.tableProducts.QuantityPerUnitColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityPerUnitNull()
            Me(Me.tableProducts.QuantityPerUnitColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableProducts.UnitPriceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tableProducts.UnitPriceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitsInStockNull() As Boolean
            Return Me.IsNull(Me.tableProducts.UnitsInStockColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitsInStockNull()
            Me(Me.tableProducts.UnitsInStockColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitsOnOrderNull() As Boolean
            Return Me.IsNull(Me.tableProducts.UnitsOnOrderColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitsOnOrderNull()
            Me(Me.tableProducts.UnitsOnOrderColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReorderLevelNull() As Boolean
            Return Me.IsNull(Me.tableProducts.ReorderLevelColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReorderLevelNull()
            Me(Me.tableProducts.ReorderLevelColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscontinuedNull() As Boolean
            Return Me.IsNull(Me.tableProducts.DiscontinuedColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscontinuedNull()
            Me(Me.tableProducts.DiscontinuedColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProductsRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, fixed when the event is created.
        ''' </summary>
        Private eventRow As ProductsRow
        
        ''' <summary>
        ''' What happened to the row: Add, Change, Delete, Commit and so on.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProductsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' During ProductsRowDeleted the row is already marked Deleted, so reading its current
        ''' column values throws. Only its original version can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProductsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction passed through unchanged from the underlying DataTable event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
