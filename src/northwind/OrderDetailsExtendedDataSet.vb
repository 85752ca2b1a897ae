Option Strict Off
Option Explicit On

Namespace northwind
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OrderDetailsExtendedDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class OrderDetailsExtendedDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "Order Details Extended" in this data set's Tables.
    ''' InitClass sets it when the data set is built. InitVars refreshes it after deserialization,
    ''' cloning, XML reads or a table removal. It is Nothing whenever no table by that name is in
    ''' the collection.
    ''' </summary>
    Private tableOrder_Details_Extended As Order_Details_ExtendedDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it to the clone, because the base clone does not
    ''' carry it over.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit. InitClass runs before the handlers are
    ''' attached, so adding the table there never reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. SchemaChanged acts only on removals, so the cached
        ' table field is never left pointing at a table that has left the collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Passing false to the base constructor leaves schema construction to this constructor, which
    ''' takes one of two paths depending on how the data set was serialized.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary form the base has already restored the tables. InitVars(false) only picks
        ' up the table reference. The table's own deserialization constructor has already bound
        ' its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML form the schema arrives as one string stored under the key "XmlSchema", and
        ' the row data is read separately afterwards.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a plain DataSet first. Its table is
        ' wrapped in the typed table class, which starts with no columns. Merge with
        ' MissingSchemaAction.Add then adds the columns and any other tables, and InitVars binds
        ' the fields to them by name.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the serialized schema has no table with this name, no typed table is added and
            ' the Order_Details_Extended property stays Nothing.
            If (Not (ds.Tables("Order Details Extended")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Details_ExtendedDataTable(ds.Tables("Order Details Extended")))
            End If
            ' These data-set-level settings are copied from the parsed schema before the merge, so
            ' the merged tables follow the serialized settings rather than the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With any other mode the schema string is read straight into this instance instead of
            ' going through a temporary data set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because the rows need their
        ' columns to exist.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so none of the table additions made while deserializing
        ' run through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. Callers get Nothing after the table has been
    ''' removed, or after a load whose schema lacked it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Order_Details_Extended() As Order_Details_ExtendedDataTable
        Get
            Return Me.tableOrder_Details_Extended
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property so the value lives in this class's own field, which Clone and
    ''' InitClass keep in step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization. It returns the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed for the same reason as Tables. The base relations collection is returned as is.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the same table and settings as the public constructor. Unlike that constructor, it
    ''' does not attach the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone produces an instance of this class with the schema but no rows. InitVars then
    ''' points the clone's table field and column fields at the clone's own table, not at this one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As OrderDetailsExtendedDataSet = CType(MyBase.Clone,OrderDetailsExtendedDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designer serialization from writing the Tables collection separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false keeps designer serialization from writing the Relations collection
    ''' separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads a whole XML document, schema and data, into this instance. With IncludeSchema, Reset
    ''' first clears existing tables and rows. The document is then read into a temporary data set
    ''' and merged in, so both columns and rows are copied. The other branch reads directly and then
    ''' rebinds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Order Details Extended")) Is Nothing) Then
                MyBase.Tables.Add(New Order_Details_ExtendedDataTable(ds.Tables("Order Details Extended")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after the merge so the table field and column fields refer to the
            ' objects that now sit in this data set.
            Me.InitVars
        Else
            Me.ReadXml(reader)
            ' ReadXml may have replaced or added the table, so the cached references are rebound
            ' afterwards.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XSD as an XmlSchema object by writing the schema into memory and parsing it
    ''' back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound before parsing; otherwise the reader would start at the end of
        ' what was just written and find nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds both the table reference and the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' The lookup is by table name. If no table has that name the field becomes Nothing. If a table
    ''' has the name but is not of the typed class, the CType throws InvalidCastException. With
    ''' initTable False the column fields are left as they are.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOrder_Details_Extended = CType(MyBase.Tables("Order Details Extended"),Order_Details_ExtendedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrder_Details_Extended) Is Nothing) Then
                Me.tableOrder_Details_Extended.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data set identity and namespace, turns constraint checking on and adds the single
    ''' typed table. The table defines no keys or relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "OrderDetailsExtendedDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/OrderDetailsExtendedDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created before it is added, so the field and the collection entry are the
        ' same object from the start.
        Me.tableOrder_Details_Extended = New Order_Details_ExtendedDataTable()
        MyBase.Tables.Add(Me.tableOrder_Details_Extended)
    End Sub
    
    ''' <summary>
    ''' Returning false stops the designer from persisting the table property separately from the
    ''' data set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrder_Details_Extended() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only Remove actions matter. For example, Tables.Remove("Order Details Extended") leads here,
    ''' and InitVars sets the cached field to Nothing. Adds and refreshes are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the class. It returns a complex
    ''' type holding a single xs:any in the data set's namespace. It also adds the data set's XSD to
    ''' xs, unless a schema with the same target namespace and the same serialized bytes is already
    ''' there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As OrderDetailsExtendedDataSet = New OrderDetailsExtendedDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison runs only when xs already holds schemas for this namespace. Otherwise the
        ' schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The data set's own schema is written once into s1 and compared against every
                ' existing schema in the namespace.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each candidate keeps bytes from the previous schema
                    ' from lingering in the buffer.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of a different length are skipped without a byte scan. For
                    ' example, lengths of 1200 and 1180 move straight on to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per pass. It stops at the end of s1 or
                        ' at the first pair of bytes that differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' If s1 was read through to its end, the candidate counts as the same
                        ' schema and nothing new is added to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every path, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached only when no existing schema in the namespace matched, so the data set's schema
        ' is added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The argument carries the typed row
    ''' and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Order_Details_ExtendedRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Details_ExtendedRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Order_Details_ExtendedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields filled by InitClass when the table is built, or by InitVars looking the
        ''' columns up by name. A field is Nothing if its column is missing, and the row accessors
        ''' then fail.
        ''' </summary>
        Private columnOrderID As Global.System.Data.DataColumn
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnProductName As Global.System.Data.DataColumn
        
        Private columnUnitPrice As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnExtendedPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass because the data set finds this table by the name
        ''' "Order Details Extended".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Order Details Extended"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a schema-only table during deserialization and XML reads. It copies the name,
        ''' prefix and capacity. Case sensitivity, locale and namespace are copied only where they
        ''' differ from the source's data set, so otherwise the owning data set's values apply. The
        ''' source table must belong to a DataSet. No columns are copied; the later Merge adds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, not as objects.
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
        ''' The base restores columns and rows from the serialization info; InitVars then binds the
        ''' column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExtendedPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtendedPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows whose state is Deleted that are still in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The typed cast holds because NewRowFromBuilder only creates Order_Details_ExtendedRow
        ''' instances. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Order_Details_ExtendedRow
            Get
                Return CType(Me.Rows(index),Order_Details_ExtendedRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, always after the base
        ''' handlers have run.
        ''' </summary>
        Public Event Order_Details_ExtendedRowChanging As Order_Details_ExtendedRowChangeEventHandler
        
        Public Event Order_Details_ExtendedRowChanged As Order_Details_ExtendedRowChangeEventHandler
        
        Public Event Order_Details_ExtendedRowDeleting As Order_Details_ExtendedRowChangeEventHandler
        
        Public Event Order_Details_ExtendedRowDeleted As Order_Details_ExtendedRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example through
        ''' NewOrder_Details_ExtendedRow, before it can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOrder_Details_ExtendedRow(ByVal row As Order_Details_ExtendedRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The value array must follow the column order set in InitClass. For example, (10248, 11,
        ''' "Widget", 14.0, 12, "0.2", 168.0) fills OrderID through ExtendedPrice in that order.
        ''' ExtendedPrice is stored exactly as passed and is not computed from the other values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOrder_Details_ExtendedRow(ByVal OrderID As Integer, ByVal ProductID As Integer, ByVal ProductName As String, ByVal UnitPrice As Double, ByVal Quantity As Integer, ByVal Discount As String, ByVal ExtendedPrice As Double) As Order_Details_ExtendedRow
            Dim rowOrder_Details_ExtendedRow As Order_Details_ExtendedRow = CType(Me.NewRow,Order_Details_ExtendedRow)
            Dim columnValuesArray() As Object = New Object() {OrderID, ProductID, ProductName, UnitPrice, Quantity, Discount, ExtendedPrice}
            ' Values are set while the row is still detached, so the add raises one added change
            ' with all values present.
            rowOrder_Details_ExtendedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrder_Details_ExtendedRow)
            Return rowOrder_Details_ExtendedRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so items come back as DataRow and need a cast to the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone uses CreateInstance, so the result is this typed class. InitVars binds
        ''' its column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Order_Details_ExtendedDataTable = CType(MyBase.Clone,Order_Details_ExtendedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a new empty table of the same kind, as in
        ''' Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Order_Details_ExtendedDataTable()
        End Function
        
        ''' <summary>
        ''' Lookups are by column name, so the fields match whatever columns the table holds after a
        ''' merge or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnExtendedPrice = MyBase.Columns("ExtendedPrice")
        End Sub
        
        ''' <summary>
        ''' The column order set here defines the ItemArray positions used when adding rows. Element
        ''' mapping writes each value as a child element in XML. No column has a default, key or
        ''' non-null rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOrderID = New Global.System.Data.DataColumn("OrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderID)
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnProductName = New Global.System.Data.DataColumn("ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnExtendedPrice = New Global.System.Data.DataColumn("ExtendedPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtendedPrice)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. It joins the table only after a call to
        ''' AddOrder_Details_ExtendedRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrder_Details_ExtendedRow() As Order_Details_ExtendedRow
            Return CType(Me.NewRow,Order_Details_ExtendedRow)
        End Function
        
        ''' <summary>
        ''' The base calls this for every new row, which is why every row in this table can be cast
        ''' to Order_Details_ExtendedRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Order_Details_ExtendedRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table uses, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Order_Details_ExtendedRow)
        End Function
        
        ''' <summary>
        ''' Base handling and the untyped RowChanged event come first, then the typed event with the
        ''' same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Order_Details_ExtendedRowChanged(Me, New Order_Details_ExtendedRowChangeEvent(CType(e.Row,Order_Details_ExtendedRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, after the base's own RowChanging handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Order_Details_ExtendedRowChanging(Me, New Order_Details_ExtendedRowChangeEvent(CType(e.Row,Order_Details_ExtendedRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, following the base's own RowDeleted handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Order_Details_ExtendedRowDeleted(Me, New Order_Details_ExtendedRowChangeEvent(CType(e.Row,Order_Details_ExtendedRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, following the base's own RowDeleting handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Order_Details_ExtendedRowDeleting(Me, New Order_Details_ExtendedRowChangeEvent(CType(e.Row,Order_Details_ExtendedRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection altogether rather than leaving it marked
        ''' Deleted, so the change is not kept for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOrder_Details_ExtendedRow(ByVal row As Order_Details_ExtendedRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named by the XmlSchemaProvider attribute on the table class. It returns
        ''' a type of any XML Schema content followed by diffgram content, with fixed attributes
        ''' naming the namespace and the table type. It adds the data set's XSD to xs under the same
        ''' byte-comparison rule as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OrderDetailsExtendedDataSet = New OrderDetailsExtendedDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so any number
            ' of schema elements may appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one element from the diffgram namespace is required after the optional
            ' schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the data set's own namespace, read from a
            ' freshly built data set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Order_Details_ExtendedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as the data set provider: equal length, then a byte scan, and
            ' xs is left unchanged on a match.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written into it.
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
                    ' Both streams are closed whether the loop finds a match, ends normally or
                    ' throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached only when no identical schema was found for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Order_Details_ExtendedRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once so every accessor can reach the column objects
        ''' without looking them up by name.
        ''' </summary>
        Private tableOrder_Details_Extended As Order_Details_ExtendedDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder, so Me.Table is always an
        ''' Order_Details_ExtendedDataTable here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrder_Details_Extended = CType(Me.Table,Order_Details_ExtendedDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull value fails the Integer cast with InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception. Callers should check
        ''' IsOrderIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.OrderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderID' in table 'Order Details Extended' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer raises the table's changing and changed
                ' events.
                Me(Me.tableOrder_Details_Extended.OrderIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as OrderID: reading a null ProductID throws StrongTypingException, so
        ''' check IsProductIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.ProductIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductID' in table 'Order Details Extended' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Details_Extended.ProductIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull product name throws rather than returning Nothing; use
        ''' IsProductNameNull to test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductName' in table 'Order Details Extended' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Details_Extended.ProductNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitPrice is stored as Double. A DBNull value throws StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.UnitPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'Order Details Extended' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Details_Extended.UnitPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is an Integer column. Reading it while null throws, so test IsQuantityNull
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Order Details Extended' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Details_Extended.QuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Discount is a String column, so whatever text was stored comes back unchanged. A DBNull
        ''' value throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.DiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'Order Details Extended' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Details_Extended.DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored ExtendedPrice; nothing here derives it from UnitPrice, Quantity or
        ''' Discount. Reading a null value throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtendedPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrder_Details_Extended.ExtendedPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtendedPrice' in table 'Order Details Extended' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrder_Details_Extended.ExtendedPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsXNull and SetXNull pair lets callers test for and store DBNull without going
        ''' through the typed getters, which throw on null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderIDNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.OrderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderIDNull()
            ' Convert.DBNull is the value DataRow uses to mark a null column, and the matching
            ' IsNull check reports it as True.
            Me(Me.tableOrder_Details_Extended.OrderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ProductID for DBNull before reading the typed property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductIDNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.ProductIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductIDNull()
            Me(Me.tableOrder_Details_Extended.ProductIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ProductName for DBNull, which the typed getter cannot return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.ProductNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductNameNull()
            Me(Me.tableOrder_Details_Extended.ProductNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks UnitPrice for DBNull before reading the Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.UnitPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitPriceNull()
            Me(Me.tableOrder_Details_Extended.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Quantity for DBNull before reading the Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableOrder_Details_Extended.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Discount for DBNull before reading the String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableOrder_Details_Extended.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks ExtendedPrice for DBNull before reading the Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtendedPriceNull() As Boolean
            Return Me.IsNull(Me.tableOrder_Details_Extended.ExtendedPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtendedPriceNull()
            Me(Me.tableOrder_Details_Extended.ExtendedPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Order_Details_ExtendedRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are fixed at construction and exposed read-only, so every handler of one
        ''' event sees the same values.
        ''' </summary>
        Private eventRow As Order_Details_ExtendedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Order_Details_ExtendedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Order_Details_ExtendedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
