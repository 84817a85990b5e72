' Defines a typed ADO.NET data set with a Vehicle table and a Customer table, linked by a foreign
' key from Customer.Inv_ID to the Vehicle key Inv_ID. Updates and deletes cascade along that key.
' InitClass builds both tables and the relation, and the data set caches references to them in
' fields that InitVars refreshes after cloning, deserialization, XML reads and removals. Each
' table class builds its columns and constraints, makes its own typed row through
' NewRowFromBuilder and re-raises the base row events as typed events. Row classes expose columns
' as typed properties and navigate the relation in both directions.
Option Strict Off
Option Explicit On

Namespace localhost
    
    ''' <summary>
    ''' Container for the two typed tables. The three private fields are shortcuts into the base
    ''' Tables and Relations collections, not separate state. Any code path that rebuilds or
    ''' replaces those collections must end with InitVars, or the Vehicle and Customer properties
    ''' will return stale or missing tables.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("CarsDataSet1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class CarsDataSet1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the Vehicle table inside MyBase.Tables. It is Nothing if a
        ''' deserialized schema had no table by that name.
        ''' </summary>
        Private tableVehicle As VehicleDataTable
        
        Private tableCustomer As CustomerDataTable
        
        ''' <summary>
        ''' Cached relation used for parent and child navigation. It is looked up by name in
        ''' InitVars, so renaming the relation in InitClass without changing that lookup would leave
        ''' this field Nothing.
        ''' </summary>
        Private relationFK_Vehicle_Customer As System.Data.DataRelation
        
        ''' <summary>
        ''' Starts as IncludeSchema, so serialized output carries the schema alongside the data
        ''' unless a caller switches to ExcludeSchema.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds a fresh, empty data set with the full schema from InitClass, then subscribes to
        ''' schema changes so the cached fields stay in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the constraints and the relation added
            ' there are applied as one initialization step.
            Me.BeginInit
            Me.InitClass
            ' A single handler serves both collections. It reacts only to removals, because
            ' additions made here and in InitClass already set the fields directly.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Serialization constructor. Passing false to the base constructor stops it from building
        ''' the schema itself, so this constructor can choose between the binary and XML paths
        ''' below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' In the binary format the base class has already restored the tables and relations,
            ' and each table's serialization constructor already ran its own InitVars.
            If (Me.IsBinarySerialized(info, context) = true) Then
                ' False skips the per-table InitVars calls because, as noted above, the table
                ' constructors have already bound their column fields.
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' In the XML path the schema arrives as a string under the "XmlSchema" entry. Both
            ' branches below parse it before any data is loaded.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With an included schema, the known tables are rebuilt as typed table objects.
            ' Otherwise ReadXmlSchema in the else branch builds the tables straight from the
            ' schema text.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' The schema is read into a plain scratch data set first, so its tables can be
                ' inspected by name before anything is added here.
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("Vehicle")) Is Nothing) Then
                    ' The copy constructor takes only table-level settings; columns, constraints
                    ' and relations come later from the Merge call. A table missing from the
                    ' schema is simply skipped.
                    MyBase.Tables.Add(New VehicleDataTable(ds.Tables("Vehicle")))
                End If
                If (Not (ds.Tables("Customer")) Is Nothing) Then
                    MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
                End If
                ' Data-set-level settings are copied from the parsed schema so the rebuilt
                ' instance matches what was serialized rather than the defaults in InitClass.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' Enforcement is copied here, before Merge, so the merged schema is checked under
                ' the same rule the serialized data set used.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merging with MissingSchemaAction.Add copies the columns, constraints and
                ' relations from the scratch set into the typed tables already added above. False
                ' keeps no existing changes, since the tables are still empty.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Binds the cached table, column and relation fields to the objects that now exist
                ' after the merge.
                Me.InitVars
            Else
                ' Without an included schema the stored schema text is read directly into this
                ' instance.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the serialized row data only after the schema is in place, so the rows land in
            ' columns that already exist.
            Me.GetSerializationData(info, context)
            ' Subscribing last means the table additions above do not pass through SchemaChanged.
            ' It would ignore them anyway, since it handles only removals.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Typed access to the Vehicle table, read from the cached field. It can return Nothing
        ''' when a deserialized schema lacked that table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Vehicle() As VehicleDataTable
            Get
                Return Me.tableVehicle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Customer() As CustomerDataTable
            Get
                Return Me.tableCustomer
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden so the value is kept in this class's own field. Clone copies it explicitly
        ''' and InitClass resets it to IncludeSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed only to hide the collection from designer serialization. It still returns the
        ''' same base collection, so changes through it reach SchemaChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Called by the base class when it needs this type's schema built during initialization.
        ''' It runs the same InitClass sequence as the public constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Returns a schema-only copy of the same typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As CarsDataSet1 = CType(MyBase.Clone,CarsDataSet1)
            ' MyBase.Clone fills the new instance's collections, so InitVars must rebind the
            ' clone's cached fields to those collections before they are used.
            cln.InitVars
            ' Copied explicitly because the mode lives in this class's own field, which the base
            ' clone does not set.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' False keeps designers from writing out the Tables collection, since the constructor
        ''' always recreates it through InitClass.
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
        ''' Reads the XML form used by XML serialization. It mirrors the XML branch of the
        ''' serialization constructor, but starts from a reader instead of a schema string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' The mode is detected from the reader itself, so the same method accepts payloads
            ' written with or without an inline schema.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset removes the tables and relations that InitClass built, so the tables
                ' rebuilt from the payload do not collide with them by name.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' ReadXml on the scratch set loads both the inline schema and the rows. Merge
                ' below then carries the rows over as well as the schema.
                ds.ReadXml(reader)
                If (Not (ds.Tables("Vehicle")) Is Nothing) Then
                    MyBase.Tables.Add(New VehicleDataTable(ds.Tables("Vehicle")))
                End If
                If (Not (ds.Tables("Customer")) Is Nothing) Then
                    MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add lets columns and constraints present only in the payload
                ' be added to the typed tables instead of being dropped.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an inline schema the existing typed tables take the data directly.
                ' InitVars afterwards refreshes the cached fields in case the read changed the
                ' collections.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this data set's schema as an XmlSchema object by writing it out as XSD text and
        ''' parsing it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding is needed because writing leaves the stream positioned at its end. Without
            ' it the reader would see no content.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Convenience overload that also rebinds each table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Re-fetches the cached fields by name from the base collections. A name that is not
        ''' present yields Nothing for that field instead of an error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The cast assumes any table named "Vehicle" is a VehicleDataTable, which holds for
            ' every path in this class that adds one.
            Me.tableVehicle = CType(MyBase.Tables("Vehicle"),VehicleDataTable)
            ' initTable is false only after binary deserialization, where the tables have already
            ' bound their own columns.
            If (initTable = true) Then
                If (Not (Me.tableVehicle) Is Nothing) Then
                    Me.tableVehicle.InitVars
                End If
            End If
            Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
            If (initTable = true) Then
                If (Not (Me.tableCustomer) Is Nothing) Then
                    Me.tableCustomer.InitVars
                End If
            End If
            ' Relations are always re-fetched, whatever the value of initTable, because the
            ' relation object is replaced whenever the schema is rebuilt.
            Me.relationFK_Vehicle_Customer = Me.Relations("FK_Vehicle_Customer")
        End Sub
        
        ''' <summary>
        ''' Builds the complete schema: the data set settings, both tables, the foreign key
        ''' constraint and the navigation relation. The public constructor and
        ''' InitializeDerivedDataSet rely on it to give a new instance a usable schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "CarsDataSet1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/CarsDataSet1.xsd"
            ' With enforcement on, the unique keys and the foreign key are checked as rows change,
            ' not only when enforcement is switched back on.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableVehicle = New VehicleDataTable()
            MyBase.Tables.Add(Me.tableVehicle)
            Me.tableCustomer = New CustomerDataTable()
            MyBase.Tables.Add(Me.tableCustomer)
            Dim fkc As System.Data.ForeignKeyConstraint
            ' Vehicle.Inv_ID is the parent (key) column and Customer.Inv_ID the child. A
            ' customer's Inv_ID must match an existing vehicle or be null.
            fkc = New System.Data.ForeignKeyConstraint("FK_Vehicle_Customer", New System.Data.DataColumn() {Me.tableVehicle.Inv_IDColumn}, New System.Data.DataColumn() {Me.tableCustomer.Inv_IDColumn})
            ' The constraint belongs to the child table, as foreign key constraints do in ADO.NET,
            ' so it is checked when customer rows are added or changed.
            Me.tableCustomer.Constraints.Add(fkc)
            ' None means that calling AcceptChanges or RejectChanges on a vehicle row does not
            ' cascade to its customer rows.
            fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
            ' Cascade on delete: deleting vehicle "V1" also deletes every customer row whose
            ' Inv_ID is "V1".
            fkc.DeleteRule = System.Data.Rule.Cascade
            ' Cascade on update: changing a vehicle's Inv_ID from "V1" to "V2" rewrites each
            ' matching customer's Inv_ID to "V2".
            fkc.UpdateRule = System.Data.Rule.Cascade
            ' The last argument, false, stops the relation from creating its own constraints,
            ' because the foreign key above already supplies them with the chosen rules. The
            ' relation is used only for navigation.
            Me.relationFK_Vehicle_Customer = New System.Data.DataRelation("FK_Vehicle_Customer", New System.Data.DataColumn() {Me.tableVehicle.Inv_IDColumn}, New System.Data.DataColumn() {Me.tableCustomer.Inv_IDColumn}, false)
            Me.Relations.Add(Me.relationFK_Vehicle_Customer)
        End Sub
        
        ''' <summary>
        ''' Like ShouldSerializeTables, this keeps the designer from persisting the table, since it
        ''' is rebuilt at construction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeVehicle() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeCustomer() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Keeps the cached fields valid when a table or relation is removed by re-running
        ''' InitVars. A removed item's field then becomes Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Additions are ignored because every addition path in this class either sets the
            ' fields directly or calls InitVars afterwards.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class attribute for XML serialization. It adds the full
        ''' data set schema to the caller's set and returns a type that accepts any element from the
        ''' data set's namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance is built only to obtain the schema and namespace that InitClass
            ' sets up.
            Dim ds As CarsDataSet1 = New CarsDataSet1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' Registering the full XSD in the set lets the any-element below resolve to the real
            ' table definitions.
            xs.Add(ds.GetSchemaSerializable)
            ' A wildcard element in the data set's namespace lets the serialized table content
            ' appear without the wrapper type listing each element.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signature for the four typed Vehicle row events. It receives the row already
        ''' cast to VehicleRow.
        ''' </summary>
        Public Delegate Sub VehicleRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleRowChangeEvent)
        
        Public Delegate Sub CustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerRowChangeEvent)
        
        ''' <summary>
        ''' Typed Vehicle table. It holds four string columns keyed by Inv_ID, creates VehicleRow
        ''' objects and forwards row events with typed arguments. Enumerating it yields the rows,
        ''' each of which is a VehicleRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class VehicleDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column references are cached so row properties avoid name lookups. InitVars must
            ''' refresh them whenever the Columns collection is rebuilt.
            ''' </summary>
            Private columnInv_ID As System.Data.DataColumn
            
            Private columnManuf_Name As System.Data.DataColumn
            
            Private columnModel As System.Data.DataColumn
            
            Private columnCarSize As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty Vehicle table with its full column schema and key constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass because the data set's relation and InitVars
                ' find this table by the name "Vehicle".
                Me.TableName = "Vehicle"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Used during deserialization to wrap a plain table. Only table-level settings are
            ''' copied here; the columns arrive later through the data set's Merge.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is set only when the source overrides its data set. Otherwise it
                ' is left unset, so the table keeps following its containing data set.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, their culture names, so only a real
                ' override is copied and a matching locale stays inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The same inherit-unless-different rule applies to the XML namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Binary deserialization constructor. The base class restores the columns, and
            ''' InitVars then rebinds the cached column fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the cached fields. They are Nothing until InitClass or
            ''' InitVars has run, or if the column name is missing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Inv_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInv_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Manuf_NameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnManuf_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ModelColumn() As System.Data.DataColumn
                Get
                    Return Me.columnModel
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CarSizeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCarSize
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count, hidden from property browsers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes by row position, not by key. An index outside 0 to Count-1 makes the
            ''' underlying Rows collection throw IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleRow
                Get
                    Return CType(Me.Rows(index),VehicleRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events. They are raised only after the base event has run, and only when
            ''' at least one handler is attached.
            ''' </summary>
            Public Event VehicleRowChanging As VehicleRowChangeEventHandler
            
            Public Event VehicleRowChanged As VehicleRowChangeEventHandler
            
            Public Event VehicleRowDeleting As VehicleRowChangeEventHandler
            
            Public Event VehicleRowDeleted As VehicleRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewVehicleRow. The unique and non-null checks on Inv_ID apply
            ''' when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddVehicleRow(ByVal row As VehicleRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. A duplicate or null Inv_ID makes Rows.Add fail,
            ''' and no row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddVehicleRow(ByVal Inv_ID As String, ByVal Manuf_Name As String, ByVal Model As String, ByVal CarSize As String) As VehicleRow
                Dim rowVehicleRow As VehicleRow = CType(Me.NewRow,VehicleRow)
                ' Values are assigned in column order (Inv_ID, Manuf_Name, Model, CarSize),
                ' matching the order in InitClass. Reordering the columns would silently store
                ' values in the wrong fields.
                rowVehicleRow.ItemArray = New Object() {Inv_ID, Manuf_Name, Model, CarSize}
                ' For example, AddVehicleRow("V1", "Ford", "Focus", "M") adds a row that
                ' FindByInv_ID("V1") then returns. A second call with "V1" is rejected by the
                ' unique key.
                Me.Rows.Add(rowVehicleRow)
                Return rowVehicleRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by key and returns Nothing when no row has that Inv_ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByInv_ID(ByVal Inv_ID As String) As VehicleRow
                ' Rows.Find needs a primary key. InitClass supplies it by marking the Inv_ID
                ' unique constraint as primary.
                Return CType(Me.Rows.Find(New Object() {Inv_ID}),VehicleRow)
            End Function
            
            ''' <summary>
            ''' Enumerates the untyped Rows collection. Each item is a VehicleRow, because
            ''' NewRowFromBuilder creates every row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Copies the schema into a new VehicleDataTable, then rebinds the clone's column
            ''' fields to its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As VehicleDataTable = CType(MyBase.Clone,VehicleDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create a typed instance rather than a plain DataTable when it
            ''' copies or clones this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New VehicleDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields by name. A column missing from a deserialized schema
            ''' leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnInv_ID = MyBase.Columns("Inv_ID")
                Me.columnManuf_Name = MyBase.Columns("Manuf_Name")
                Me.columnModel = MyBase.Columns("Model")
                Me.columnCarSize = MyBase.Columns("CarSize")
            End Sub
            
            ''' <summary>
            ''' Builds the four string columns in the order that AddVehicleRow's ItemArray depends
            ''' on, then applies the key and length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnInv_ID = New System.Data.DataColumn("Inv_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInv_ID)
                Me.columnManuf_Name = New System.Data.DataColumn("Manuf_Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManuf_Name)
                Me.columnModel = New System.Data.DataColumn("Model", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnModel)
                Me.columnCarSize = New System.Data.DataColumn("CarSize", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCarSize)
                ' The final argument, true, makes this unique constraint the primary key, which
                ' FindByInv_ID and the foreign key from Customer both rely on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnInv_ID}, true))
                ' Inv_ID may not be null, so VehicleRow.Inv_ID can cast without a DBNull guard.
                Me.columnInv_ID.AllowDBNull = false
                Me.columnInv_ID.Unique = true
                ' String values longer than MaxLength are rejected when set. For example, a
                ' six-character Inv_ID fails, and so does a three-character CarSize.
                Me.columnInv_ID.MaxLength = 5
                Me.columnManuf_Name.MaxLength = 50
                Me.columnModel.MaxLength = 50
                ' CarSize is limited to two characters. The other descriptive columns allow up to
                ' fifty.
                Me.columnCarSize.MaxLength = 2
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in the table until passed
            ''' to AddVehicleRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewVehicleRow() As VehicleRow
                Return CType(Me.NewRow,VehicleRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates goes through here, which is why casts such as the one
            ''' in NewVehicleRow always succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New VehicleRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports VehicleRow as the row type so the base class builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(VehicleRow)
            End Function
            
            ''' <summary>
            ''' The base event runs first, then the typed event wraps the same row and action. The
            ''' explicit check on the event's hidden delegate field skips building the argument
            ''' object when no one is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.VehicleRowChangedEvent) Is Nothing) Then
                    RaiseEvent VehicleRowChanged(Me, New VehicleRowChangeEvent(CType(e.Row,VehicleRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, so a handler that throws here stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.VehicleRowChangingEvent) Is Nothing) Then
                    RaiseEvent VehicleRowChanging(Me, New VehicleRowChangeEvent(CType(e.Row,VehicleRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted. Cascaded customer deletions are made by the
            ''' foreign key rule, not by this handler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.VehicleRowDeletedEvent) Is Nothing) Then
                    RaiseEvent VehicleRowDeleted(Me, New VehicleRowChangeEvent(CType(e.Row,VehicleRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.VehicleRowDeletingEvent) Is Nothing) Then
                    RaiseEvent VehicleRowDeleting(Me, New VehicleRowChangeEvent(CType(e.Row,VehicleRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, rather than marking it deleted. The
            ''' cascade delete rule still applies to its customer rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveVehicleRow(ByVal row As VehicleRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for serializing this table on its own. It supplies the data set XSD
            ''' and describes the content as an inline schema followed by diffgram data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As CarsDataSet1 = New CarsDataSet1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace, which is
                ' where the inline schema appears.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema part optional and
                ' unbounded. Lax processing validates it only where a definition is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes the diffgram element that carries the rows. MinOccurs
                ' 1 makes it required.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" attribute ties the content to the data set's namespace.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed "tableTypeName" attribute names this table type, so the table can be
                ' told apart from the Customer table that shares the same data set schema.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "VehicleDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class CustomerDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached Customer column references, refreshed by InitVars and read by CustomerRow's
            ''' properties.
            ''' </summary>
            Private columnLName As System.Data.DataColumn
            
            Private columnFName As System.Data.DataColumn
            
            Private columnPhone As System.Data.DataColumn
            
            Private columnStreet As System.Data.DataColumn
            
            Private columnCity As System.Data.DataColumn
            
            Private columnState As System.Data.DataColumn
            
            Private columnZip As System.Data.DataColumn
            
            ''' <summary>
            ''' Child side of the Vehicle foreign key. It may be null, meaning the customer has no
            ''' linked vehicle.
            ''' </summary>
            Private columnInv_ID As System.Data.DataColumn
            
            Private columnDrivers_License As System.Data.DataColumn
            
            Private columnRentalDate As System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty Customer table. The name must be "Customer" because InitVars and
            ''' the data set's relation find it by that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Customer"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps a deserialized plain table. It copies settings under the same
            ''' inherit-unless-different rule as VehicleDataTable's copy constructor, and Merge adds
            ''' the columns afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            ''' Binary deserialization constructor. The base class restores the columns, and
            ''' InitVars rebinds the cached fields to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PhoneColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPhone
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property StreetColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStreet
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CityColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property StateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnState
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ZipColumn() As System.Data.DataColumn
                Get
                    Return Me.columnZip
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the foreign key column that InitClass in the data set uses as the child side
            ''' of the relation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Inv_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnInv_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Drivers_LicenseColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDrivers_License
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RentalDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRentalDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Positional indexer. An out-of-range index throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As CustomerRow
                Get
                    Return CType(Me.Rows(index),CustomerRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed Customer events, raised after the base events and only when handlers are
            ''' attached.
            ''' </summary>
            Public Event CustomerRowChanging As CustomerRowChangeEventHandler
            
            Public Event CustomerRowChanged As CustomerRowChangeEventHandler
            
            Public Event CustomerRowDeleting As CustomerRowChangeEventHandler
            
            Public Event CustomerRowDeleted As CustomerRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a prepared row. The unique Phone key and the foreign key to Vehicle are checked
            ''' at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddCustomerRow(ByVal row As CustomerRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a customer in one call. Instead of an Inv_ID string it takes the
            ''' parent VehicleRow, which must not be Nothing, because its first column is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddCustomerRow(ByVal LName As String, ByVal FName As String, ByVal Phone As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal parentVehicleRowByFK_Vehicle_Customer As VehicleRow, ByVal Drivers_License As String, ByVal RentalDate As Date) As CustomerRow
                Dim rowCustomerRow As CustomerRow = CType(Me.NewRow,CustomerRow)
                ' The parent row's column 0, its Inv_ID, becomes the child's eighth value, in the
                ' Inv_ID slot. The order must match the column order in InitClass.
                rowCustomerRow.ItemArray = New Object() {LName, FName, Phone, Street, City, State, Zip, parentVehicleRowByFK_Vehicle_Customer(0), Drivers_License, RentalDate}
                ' Adding fails if the Phone is null or duplicated, or if the vehicle row is not in
                ' the Vehicle table of the same data set while constraints are enforced.
                Me.Rows.Add(rowCustomerRow)
                Return rowCustomerRow
            End Function
            
            ''' <summary>
            ''' Looks up a customer by phone number and returns Nothing when there is no match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByPhone(ByVal Phone As String) As CustomerRow
                ' Works because Phone is this table's primary key, as set in InitClass.
                Return CType(Me.Rows.Find(New Object() {Phone}),CustomerRow)
            End Function
            
            ''' <summary>
            ''' Enumerates the rows; each is a CustomerRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Copies the schema into a new CustomerDataTable and rebinds the clone's column
            ''' fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As CustomerDataTable = CType(MyBase.Clone,CustomerDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Ensures base copy and clone operations produce a CustomerDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New CustomerDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds all ten column fields by name after the Columns collection is rebuilt.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnLName = MyBase.Columns("LName")
                Me.columnFName = MyBase.Columns("FName")
                Me.columnPhone = MyBase.Columns("Phone")
                Me.columnStreet = MyBase.Columns("Street")
                Me.columnCity = MyBase.Columns("City")
                Me.columnState = MyBase.Columns("State")
                Me.columnZip = MyBase.Columns("Zip")
                Me.columnInv_ID = MyBase.Columns("Inv_ID")
                Me.columnDrivers_License = MyBase.Columns("Drivers_License")
                Me.columnRentalDate = MyBase.Columns("RentalDate")
            End Sub
            
            ''' <summary>
            ''' Builds ten columns in the order that AddCustomerRow's ItemArray relies on, then sets
            ''' the key, null rule and length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnLName = New System.Data.DataColumn("LName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLName)
                Me.columnFName = New System.Data.DataColumn("FName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFName)
                Me.columnPhone = New System.Data.DataColumn("Phone", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPhone)
                Me.columnStreet = New System.Data.DataColumn("Street", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStreet)
                Me.columnCity = New System.Data.DataColumn("City", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCity)
                Me.columnState = New System.Data.DataColumn("State", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnState)
                Me.columnZip = New System.Data.DataColumn("Zip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnZip)
                Me.columnInv_ID = New System.Data.DataColumn("Inv_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInv_ID)
                Me.columnDrivers_License = New System.Data.DataColumn("Drivers_License", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrivers_License)
                ' RentalDate is the only non-string column. Null dates are stored as DBNull and
                ' read back through IsRentalDateNull.
                Me.columnRentalDate = New System.Data.DataColumn("RentalDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRentalDate)
                ' True makes Phone the primary key, so phone numbers are unique per customer and
                ' FindByPhone can use Rows.Find.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnPhone}, true))
                Me.columnLName.MaxLength = 50
                Me.columnFName.MaxLength = 50
                ' Phone is the only column that must be non-null. All other customer fields accept
                ' DBNull.
                Me.columnPhone.AllowDBNull = false
                Me.columnPhone.Unique = true
                Me.columnPhone.MaxLength = 50
                Me.columnStreet.MaxLength = 50
                Me.columnCity.MaxLength = 50
                Me.columnState.MaxLength = 50
                Me.columnZip.MaxLength = 50
                ' Inv_ID matches the five-character limit of the Vehicle key, so any valid vehicle
                ' key fits here.
                Me.columnInv_ID.MaxLength = 5
                Me.columnDrivers_License.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached CustomerRow; it is not part of the table until added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewCustomerRow() As CustomerRow
                Return CType(Me.NewRow,CustomerRow)
            End Function
            
            ''' <summary>
            ''' Makes every row created by this table a CustomerRow, so casts from NewRow always
            ''' succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New CustomerRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports CustomerRow as the row type for typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(CustomerRow)
            End Function
            
            ''' <summary>
            ''' Forwards the base event with the row cast to CustomerRow. The argument is built only
            ''' when the hidden delegate field shows a subscriber.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.CustomerRowChangedEvent) Is Nothing) Then
                    RaiseEvent CustomerRowChanged(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a customer change is applied. An exception from a handler cancels it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.CustomerRowChangingEvent) Is Nothing) Then
                    RaiseEvent CustomerRowChanging(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a customer row is deleted, including deletions cascaded from its
            ''' vehicle.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.CustomerRowDeletedEvent) Is Nothing) Then
                    RaiseEvent CustomerRowDeleted(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a customer row is deleted, while its values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.CustomerRowDeletingEvent) Is Nothing) Then
                    RaiseEvent CustomerRowDeleting(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table without leaving it in a deleted state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveCustomerRow(ByVal row As CustomerRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema wrapper as the Vehicle table's version, but names CustomerDataTable as
            ''' the table type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As CarsDataSet1 = New CarsDataSet1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed name is the only value that differs from the Vehicle table's schema
                ' provider.
                attribute2.FixedValue = "CustomerDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class VehicleRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed owning table, cached so each property can use the table's column fields
            ''' directly.
            ''' </summary>
            Private tableVehicle As VehicleDataTable
            
            ''' <summary>
            ''' Called only through NewRowFromBuilder, so the owning table is always a
            ''' VehicleDataTable and the cast below succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableVehicle = CType(Me.Table,VehicleDataTable)
            End Sub
            
            ''' <summary>
            ''' Key property. It needs no DBNull guard because the column disallows nulls. Changing
            ''' it cascades to the matching customer rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Inv_ID() As String
                Get
                    Return CType(Me(Me.tableVehicle.Inv_IDColumn),String)
                End Get
                Set
                    Me(Me.tableVehicle.Inv_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Manuf_Name() As String
                Get
                    ' A DBNull value fails the string cast. The catch turns that
                    ' InvalidCastException into a StrongTypingException naming the column, and
                    ' IsManuf_NameNull should be checked first.
                    Try 
                        Return CType(Me(Me.tableVehicle.Manuf_NameColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Manuf_Name' in table 'Vehicle' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableVehicle.Manuf_NameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Model() As String
                Get
                    Try 
                        Return CType(Me(Me.tableVehicle.ModelColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Model' in table 'Vehicle' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableVehicle.ModelColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property CarSize() As String
                Get
                    Try 
                        Return CType(Me(Me.tableVehicle.CarSizeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CarSize' in table 'Vehicle' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableVehicle.CarSizeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Check this before reading Manuf_Name to avoid the StrongTypingException on null
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsManuf_NameNull() As Boolean
                Return Me.IsNull(Me.tableVehicle.Manuf_NameColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull. Assigning Nothing through the Manuf_Name property is a separate path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetManuf_NameNull()
                Me(Me.tableVehicle.Manuf_NameColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsModelNull() As Boolean
                Return Me.IsNull(Me.tableVehicle.ModelColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetModelNull()
                Me(Me.tableVehicle.ModelColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCarSizeNull() As Boolean
                Return Me.IsNull(Me.tableVehicle.CarSizeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCarSizeNull()
                Me(Me.tableVehicle.CarSizeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns every customer whose Inv_ID equals this vehicle's Inv_ID, or an empty array
            ''' when there are none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function GetCustomerRows() As CustomerRow()
                ' The relation is found by name through the table's child relations, so it works
                ' even if the data set's cached relation field is not set.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Vehicle_Customer")),CustomerRow())
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class CustomerRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed owning table, cached at construction for the column-based property accessors.
            ''' </summary>
            Private tableCustomer As CustomerDataTable
            
            ''' <summary>
            ''' Reached only through CustomerDataTable.NewRowFromBuilder, which guarantees the cast
            ''' below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableCustomer = CType(Me.Table,CustomerDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessors follow one pattern: read by cached column, cast, and report DBNull
            ''' as StrongTypingException. Phone is the exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.LNameColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LName' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.LNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.FNameColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FName' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.FNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No DBNull guard, because Phone is the non-null primary key. Changing it to an
            ''' existing number violates the unique key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Phone() As String
                Get
                    Return CType(Me(Me.tableCustomer.PhoneColumn),String)
                End Get
                Set
                    Me(Me.tableCustomer.PhoneColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Street() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.StreetColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Street' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.StreetColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property City() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.CityColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'City' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.CityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property State() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.StateColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'State' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.StateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Zip() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.ZipColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Zip' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.ZipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Foreign key value. Setting it to an Inv_ID with no matching vehicle fails while
            ''' constraints are enforced. Setting it to null unlinks the customer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Inv_ID() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.Inv_IDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Inv_ID' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.Inv_IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Drivers_License() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.Drivers_LicenseColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Drivers_License' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.Drivers_LicenseColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A null rental date makes the Date cast fail, which is reported as
            ''' StrongTypingException. Use IsRentalDateNull to test first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RentalDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableCustomer.RentalDateColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RentalDate' in table 'Customer' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCustomer.RentalDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Navigates to the parent vehicle through the relation by name. Setting it copies the
            ''' vehicle's Inv_ID into this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property VehicleRow() As VehicleRow
                Get
                    ' Returns Nothing when Inv_ID is null or no vehicle has that Inv_ID.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Vehicle_Customer")),VehicleRow)
                End Get
                Set
                    ' Assigning Nothing detaches the customer by clearing its Inv_ID. Assigning a
                    ' vehicle from another data set is rejected.
                    Me.SetParentRow(value, Me.Table.ParentRelations("FK_Vehicle_Customer"))
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsLNameNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.LNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetLNameNull()
                Me(Me.tableCustomer.LNameColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFNameNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.FNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFNameNull()
                Me(Me.tableCustomer.FNameColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsStreetNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.StreetColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetStreetNull()
                Me(Me.tableCustomer.StreetColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCityNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.CityColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCityNull()
                Me(Me.tableCustomer.CityColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsStateNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.StateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetStateNull()
                Me(Me.tableCustomer.StateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsZipNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.ZipColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetZipNull()
                Me(Me.tableCustomer.ZipColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when the customer is not linked to any vehicle. In that case the VehicleRow
            ''' property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsInv_IDNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.Inv_IDColumn)
            End Function
            
            ''' <summary>
            ''' Unlinks the customer from its vehicle. This is always allowed, since a null child
            ''' key satisfies the foreign key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetInv_IDNull()
                Me(Me.tableCustomer.Inv_IDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDrivers_LicenseNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.Drivers_LicenseColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDrivers_LicenseNull()
                Me(Me.tableCustomer.Drivers_LicenseColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading RentalDate, since that getter throws on null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRentalDateNull() As Boolean
                Return Me.IsNull(Me.tableCustomer.RentalDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull, the only way to clear a date, because Date is a value type and cannot
            ''' hold Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRentalDateNull()
                Me(Me.tableCustomer.RentalDateColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class VehicleRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Immutable pair of the affected row and the DataRowAction, both taken from the base
            ''' event arguments.
            ''' </summary>
            Private eventRow As VehicleRow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Captures the row and action once. Handlers read them through the read-only
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As VehicleRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As VehicleRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class CustomerRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Customer counterpart of the Vehicle event arguments, holding the row already cast to
            ''' CustomerRow.
            ''' </summary>
            Private eventRow As CustomerRow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action for handlers. Neither can be changed after construction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As CustomerRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As CustomerRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
