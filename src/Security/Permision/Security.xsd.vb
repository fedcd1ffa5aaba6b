' Holds a strongly typed in-memory DataSet with two tables: Permision, whose rows carry object
' identifiers, names, a parent identifier, Goup_ID, Rule_ID and a set of Boolean allow flags, and
' SYS_USER_RULE, whose rows are keyed by Object_ID and carry a caption and one access flag. The
' outer dsPermision class builds both tables in InitClass and keeps typed references to them.
' InitVars re-binds those references by table name after cloning, deserialization, XML reading or
' table removal. Each table class builds its columns in InitClass and caches them in fields that
' its typed row class reads through, and it re-raises the base row events as typed events. Shared
' schema-provider methods publish the dataset's XML schema into an XmlSchemaSet and add it only
' when a byte comparison does not find it already present.
Namespace Security.Permision
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPermision"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsPermision
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the table named "Permision" in MyBase.Tables. InitVars resets it by name
    ''' lookup, so it becomes Nothing whenever no table of that name is present, for example after
    ''' the table is removed.
    ''' </summary>
    Private tablePermision As PermisionDataTable
    
    ''' <summary>
    ''' Typed handle on the table named "SYS_USER_RULE". Like tablePermision, it is only as current
    ''' as the last InitVars call, so anything that replaces or removes tables must be followed by
    ''' InitVars.
    ''' </summary>
    Private tableSYS_USER_RULE As SYS_USER_RULEDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema, InitClass sets the same value again, and Clone copies it onto the new
    ''' instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset with both tables and their columns in place, ready for rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build so the dataset treats table and column
        ' creation as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the tables. One delegate serves
        ' both the table and relation collections, and it acts only on removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It passes false to the base constructor so the base leaves
    ''' schema reconstruction to the code below, which then takes one of two routes depending on how
    ''' the data was stored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' For binary remoting format, the base constructor has already restored the tables, and
        ' each typed table's own serialization constructor has already bound its columns. So only
        ' the dataset-level fields are refreshed here (InitVars with false), and the handlers are
        ' wired before returning early.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path always stores the schema as a string under the "XmlSchema" key. Both
        ' branches below parse it from this string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' DetermineSchemaSerializationMode reads the mode recorded in the stream, which is
        ' separate from this instance's own SchemaSerializationMode field.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' The schema is parsed into a plain, untyped DataSet first. The typed tables are then
            ' built from it rather than being read straight into this instance.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table missing from the stored schema is skipped. Its typed field then ends up
            ' Nothing after InitVars, and callers of the Permision or SYS_USER_RULE property must
            ' allow for that.
            If (Not (ds.Tables("Permision")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings such as name, prefix and
                ' capacity. The columns arrive later through the Merge call.
                MyBase.Tables.Add(New PermisionDataTable(ds.Tables("Permision")))
            End If
            If (Not (ds.Tables("SYS_USER_RULE")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_USER_RULEDataTable(ds.Tables("SYS_USER_RULE")))
            End If
            ' Dataset-level settings are copied from the stored schema before Merge, so the merge
            ' runs under the stored case-sensitivity and constraint settings rather than the
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into the still column-less typed tables
            ' every column they lack. This is how the typed tables receive their column
            ' definitions on this path.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: before it the typed tables had no columns, so binding the column
            ' fields any earlier would leave every field Nothing.
            Me.InitVars
        Else
            ' For ExcludeSchema the schema string is read directly into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because the rows need the columns they
        ' fill.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, after all schema work is done, the same way the public
        ' constructor attaches them.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table rather than looking it up by name on each call. Its value is
    ''' Nothing if the table is absent from a deserialized or read schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Permision() As PermisionDataTable
        Get
            Return Me.tablePermision
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SYS_USER_RULE() As SYS_USER_RULEDataTable
        Get
            Return Me.tableSYS_USER_RULE
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a locally stored value. It is visible to designers, and
    ''' Clone carries it over to the copy.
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
    ''' Shadows the base collection only to hide it from designer serialization. It returns the same
    ''' collection object as the base.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this when it needs a fresh instance's schema built. It runs the same
    ''' InitClass as the public constructor but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a schema copy of the typed dataset whose typed table and column fields point at the
    ''' copy's own tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPermision = CType(MyBase.Clone,dsPermision)
        ' The base Clone builds the copy's tables itself, so the copy's cached typed fields must
        ' be re-bound by name. Otherwise they would not refer to the tables the copy actually
        ' holds.
        cln.InitVars
        ' Without this the copy would keep the IncludeSchema value that its constructor set,
        ' whatever mode the source had.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designers from persisting the Tables collection, since InitClass
    ''' rebuilds it in code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called during XML deserialization of the dataset. It mirrors the deserialization constructor
    ''' but takes both schema and rows from the reader.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is detected from the reader's content, not from this instance's
        ' SchemaSerializationMode.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the tables that the constructor built. The same-named typed tables
            ' added below then do not clash with them, and SchemaChanged refreshes the typed
            ' fields on each removal.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' ReadXml on the plain DataSet pulls both the inline schema and the rows, so the later
            ' Merge brings data as well as columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Permision")) Is Nothing) Then
                MyBase.Tables.Add(New PermisionDataTable(ds.Tables("Permision")))
            End If
            If (Not (ds.Tables("SYS_USER_RULE")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_USER_RULEDataTable(ds.Tables("SYS_USER_RULE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add supplies the columns the new typed tables lack,
            ' together with the rows that were read. InitVars then binds the column fields to
            ' those columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the reader's rows go into the existing typed tables.
            ' InitVars afterwards keeps the cached fields consistent.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset's schema as an XmlSchema object by writing it to memory and parsing it
    ''' back. The schema-provider methods use it to register the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Without rewinding, the reader would
        ' start there and find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that re-binds the dataset fields and also has each typed table re-bind
    ''' its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-binds tablePermision and tableSYS_USER_RULE by name. When initTable is true, it also asks
    ''' each table found to re-bind its columns; pass false when the tables' own constructors have
    ''' already done so.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The CType succeeds only if the table under that name is the typed class. A missing table
        ' yields Nothing, and the guard below then skips the column re-binding.
        Me.tablePermision = CType(MyBase.Tables("Permision"),PermisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePermision) Is Nothing) Then
                Me.tablePermision.InitVars
            End If
        End If
        Me.tableSYS_USER_RULE = CType(MyBase.Tables("SYS_USER_RULE"),SYS_USER_RULEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSYS_USER_RULE) Is Nothing) Then
                Me.tableSYS_USER_RULE.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema: dataset name, namespace and settings, then both typed tables, each
    ''' of which adds its own columns in its constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsPermision"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPermision.xsd"
        ' With constraints enforced, the unique key on SYS_USER_RULE.Object_ID is checked as rows
        ' are added or changed.
        Me.EnforceConstraints = true
        ' Goes through the overridden property, so the local backing field is what gets set.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePermision = New PermisionDataTable
        MyBase.Tables.Add(Me.tablePermision)
        Me.tableSYS_USER_RULE = New SYS_USER_RULEDataTable
        MyBase.Tables.Add(Me.tableSYS_USER_RULE)
    End Sub
    
    ''' <summary>
    ''' Keeps designers from persisting the Permision table as a property value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePermision() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSYS_USER_RULE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Runs for every change to the Tables or Relations collection. It acts only on removals, when
    ''' a cached typed reference could otherwise point at a table no longer in the dataset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' After a removal InitVars looks the tables up again by name. Removing "Permision",
            ' for example, leaves tablePermision as Nothing instead of a detached table.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProviderAttribute. It returns a complex type
    ''' whose content is a single wildcard element in the dataset's namespace, and it makes sure the
    ''' full dataset schema is in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the serialized schema. It is built
        ' through the public constructor, so it has the same fixed schema as any other instance.
        Dim ds As dsPermision = New dsPermision
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema is serialized once and reused for every comparison against schemas already in
        ' the set.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Comparison is needed only when the set already holds schemas under the same target
        ' namespace. Otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds the serialized bytes of this dataset's schema, and each candidate from
                ' the set is serialized into s2 for a byte-wise comparison.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate. Truncating it first keeps leftover bytes
                    ' from a previous candidate out of the length check and the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths rule out a match without reading any bytes. If dsSchema
                    ' writes 3,000 bytes and a candidate writes 2,990, that candidate is skipped
                    ' at once.
                    If (s1.Length = s2.Length) Then
                        ' Both streams sit at their ends after writing, so they are rewound before
                        ' the byte-wise walk.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop advances both streams one byte at a time. It stops when s1 is
                        ' exhausted or when a compared pair of bytes differs.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts the candidate as already present, so the
                        ' type is returned and the schema is not added a second time.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit path, including the early Return inside
                ' the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No equal copy was found, or the namespace was absent altogether, so the dataset schema
        ' is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the typed row events raised by PermisionDataTable. The argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub PermisionRowChangeEventHandler(ByVal sender As Object, ByVal e As PermisionRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the typed row events raised by SYS_USER_RULEDataTable.
    ''' </summary>
    Public Delegate Sub SYS_USER_RULERowChangeEventHandler(ByVal sender As Object, ByVal e As SYS_USER_RULERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PermisionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' PermisionDataTable keeps one cached DataColumn per column, bound either by InitClass
        ''' when it builds the column or by InitVars when it finds the column by name. The typed row
        ''' properties read through these fields, so they must be bound before any row is touched.
        ''' </summary>
        Private columnObject_ID As Global.System.Data.DataColumn
        
        Private columnObject_Name As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnParent_ID As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnAllowImport As Global.System.Data.DataColumn
        
        Private columnAllowExport As Global.System.Data.DataColumn
        
        Private columnAllowPrint As Global.System.Data.DataColumn
        
        Private columnAllowAccess As Global.System.Data.DataColumn
        
        Private columnAllowEdit As Global.System.Data.DataColumn
        
        Private columnAllowDelete As Global.System.Data.DataColumn
        
        Private columnAllowAdd As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached column for Goup_ID. The name is used as it stands both here and as the column
        ''' name, so renaming either one would break the lookup in InitVars.
        ''' </summary>
        Private columnGoup_ID As Global.System.Data.DataColumn
        
        Private columnRule_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named "Permision" with all fourteen columns and their constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Permision"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used when rebuilding from a schema read into a plain DataSet. It copies table-level
        ''' settings only and creates no columns, because the caller's Merge supplies them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its dataset's value. Otherwise the new table keeps inheriting whatever
            ' dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal and the value is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. The source table must belong
            ' to a DataSet, because the comparisons above read table.DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor. The base restores columns and rows, and InitVars then binds
        ''' the cached column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Object_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObject_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Object_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObject_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Parent_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowImport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowExportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowExport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowPrint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowAccessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowAccess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowEdit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowDeleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowDelete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Goup_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoup_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rule_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRule_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Row count, hidden from property grids. It equals Rows.Count and includes rows marked
        ''' deleted that are still held by the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer. The index must lie in 0 to Count - 1, or the underlying Rows collection
        ''' throws. The cast always holds because NewRowFromBuilder creates every row as a
        ''' PermisionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PermisionRow
            Get
                Return CType(Me.Rows(index),PermisionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, raised after the base event from OnRowChanging.
        ''' </summary>
        Public Event PermisionRowChanging As PermisionRowChangeEventHandler
        
        Public Event PermisionRowChanged As PermisionRowChangeEventHandler
        
        Public Event PermisionRowDeleting As PermisionRowChangeEventHandler
        
        Public Event PermisionRowDeleted As PermisionRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewPermisionRow. Required columns must be filled first or the add
        ''' is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPermisionRow(ByVal row As PermisionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, then returns it. The arguments map one to one
        ''' onto the columns in InitClass order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPermisionRow(ByVal Object_ID As String, ByVal Object_Name As String, ByVal Description As String, ByVal Parent_ID As String, ByVal Active As Boolean, ByVal AllowImport As Boolean, ByVal AllowExport As Boolean, ByVal AllowPrint As Boolean, ByVal AllowAccess As Boolean, ByVal AllowEdit As Boolean, ByVal AllowDelete As Boolean, ByVal AllowAdd As Boolean, ByVal Goup_ID As String, ByVal Rule_ID As String) As PermisionRow
            Dim rowPermisionRow As PermisionRow = CType(Me.NewRow,PermisionRow)
            ' Dim columnValuesArray(13) gives indices 0 through 13, which is fourteen slots, one
            ' per column. Slot 4 is Active and slot 12 is Goup_ID, matching the order of the
            ' columns.
            Dim columnValuesArray(13) As Object
            columnValuesArray(0) = Object_ID
            columnValuesArray(1) = Object_Name
            columnValuesArray(2) = Description
            columnValuesArray(3) = Parent_ID
            columnValuesArray(4) = Active
            columnValuesArray(5) = AllowImport
            columnValuesArray(6) = AllowExport
            columnValuesArray(7) = AllowPrint
            columnValuesArray(8) = AllowAccess
            columnValuesArray(9) = AllowEdit
            columnValuesArray(10) = AllowDelete
            columnValuesArray(11) = AllowAdd
            columnValuesArray(12) = Goup_ID
            columnValuesArray(13) = Rule_ID
            ' ItemArray assigns values by position, so the slot order must match the column order
            ' that InitClass creates. Otherwise values land in the wrong columns or fail type
            ' conversion.
            rowPermisionRow.ItemArray = columnValuesArray
            ' Adding triggers the checks on the required columns Object_ID, Active, Goup_ID and
            ' Rule_ID, and the MaxLength limits on the strings. A violation throws and leaves the
            ' row out.
            Me.Rows.Add(rowPermisionRow)
            Return rowPermisionRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields its rows as Object values that can be
        ''' cast to PermisionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the columns. The
        ''' copy's cached column fields are then re-bound to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PermisionDataTable = CType(MyBase.Clone,PermisionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create instances of the typed class rather than a plain DataTable, for
        ''' example when cloning or copying.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PermisionDataTable
        End Function
        
        ''' <summary>
        ''' Binds each cached column field by name. A column missing from the table leaves its field
        ''' Nothing, and the typed row property for it would then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnObject_ID = MyBase.Columns("Object_ID")
            Me.columnObject_Name = MyBase.Columns("Object_Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnParent_ID = MyBase.Columns("Parent_ID")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnAllowImport = MyBase.Columns("AllowImport")
            Me.columnAllowExport = MyBase.Columns("AllowExport")
            Me.columnAllowPrint = MyBase.Columns("AllowPrint")
            Me.columnAllowAccess = MyBase.Columns("AllowAccess")
            Me.columnAllowEdit = MyBase.Columns("AllowEdit")
            Me.columnAllowDelete = MyBase.Columns("AllowDelete")
            Me.columnAllowAdd = MyBase.Columns("AllowAdd")
            Me.columnGoup_ID = MyBase.Columns("Goup_ID")
            Me.columnRule_ID = MyBase.Columns("Rule_ID")
        End Sub
        
        ''' <summary>
        ''' Defines the fourteen columns in a fixed order, which AddPermisionRow's value array
        ''' depends on. It then sets the null and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column is created with no expression and mapped as an XML element, so it is
            ' written as a child element when the table is serialized to XML.
            Me.columnObject_ID = New Global.System.Data.DataColumn("Object_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObject_ID)
            Me.columnObject_Name = New Global.System.Data.DataColumn("Object_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObject_Name)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnParent_ID = New Global.System.Data.DataColumn("Parent_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent_ID)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnAllowImport = New Global.System.Data.DataColumn("AllowImport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowImport)
            Me.columnAllowExport = New Global.System.Data.DataColumn("AllowExport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowExport)
            Me.columnAllowPrint = New Global.System.Data.DataColumn("AllowPrint", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowPrint)
            Me.columnAllowAccess = New Global.System.Data.DataColumn("AllowAccess", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowAccess)
            Me.columnAllowEdit = New Global.System.Data.DataColumn("AllowEdit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowEdit)
            Me.columnAllowDelete = New Global.System.Data.DataColumn("AllowDelete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDelete)
            Me.columnAllowAdd = New Global.System.Data.DataColumn("AllowAdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowAdd)
            Me.columnGoup_ID = New Global.System.Data.DataColumn("Goup_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoup_ID)
            Me.columnRule_ID = New Global.System.Data.DataColumn("Rule_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRule_ID)
            ' Object_ID, Active, Goup_ID and Rule_ID reject DBNull. A row lacking any of them is
            ' refused when it is added or when its edit ends. No column here is unique, so several
            ' rows may share an Object_ID.
            Me.columnObject_ID.AllowDBNull = false
            ' String limits are enforced on assignment: Object_ID up to 50 characters, Object_Name
            ' 200, Description 255.
            Me.columnObject_ID.MaxLength = 50
            Me.columnObject_Name.MaxLength = 200
            Me.columnDescription.MaxLength = 255
            ' Parent_ID, Goup_ID and Rule_ID are limited to 20 characters. A 21-character value is
            ' refused when it is set.
            Me.columnParent_ID.MaxLength = 20
            Me.columnActive.AllowDBNull = false
            Me.columnGoup_ID.AllowDBNull = false
            Me.columnGoup_ID.MaxLength = 20
            Me.columnRule_ID.AllowDBNull = false
            Me.columnRule_ID.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with the table's columns. It belongs to no collection until
        ''' AddPermisionRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPermisionRow() As PermisionRow
            Return CType(Me.NewRow,PermisionRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow and every other base row creation produce PermisionRow instances. The casts
        ''' in Item, NewPermisionRow and the event overrides rely on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PermisionRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base, which uses it when it creates row arrays for
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PermisionRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first and raises the untyped RowChanged event. The typed event
        ''' follows, so untyped subscribers see each change before typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PermisionRowChanged(Me, New PermisionRowChangeEvent(CType(e.Row,PermisionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PermisionRowChanging(Me, New PermisionRowChangeEvent(CType(e.Row,PermisionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PermisionRowDeleted(Me, New PermisionRowChangeEvent(CType(e.Row,PermisionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PermisionRowDeleting(Me, New PermisionRowChangeEvent(CType(e.Row,PermisionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright, rather than marking it deleted as
        ''' DataRow.Delete would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePermisionRow(ByVal row As PermisionRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It returns a complex type made of an optional,
        ''' repeatable wildcard from the XML Schema namespace followed by a required wildcard from
        ''' the diffgram namespace. It also makes sure the whole dataset schema is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A whole dsPermision is created because the table's schema is published as part of
            ' the dataset schema, not on its own.
            Dim ds As dsPermision = New dsPermision
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard may occur zero times, and Decimal.MaxValue is how
            ' XmlSchemaParticle expresses an unbounded maximum.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must occur at least once. Lax processing validates its content
            ' only where a matching declaration is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' The fixed "namespace" and "tableTypeName" attributes tie the published type to this
            ' dataset's namespace and to this table class.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PermisionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same registration logic as GetTypedDataSetSchema. The dataset schema is added only
            ' if the byte-wise comparison does not find an equal schema under the same target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the candidate without comparing bytes. Equal
                        ' lengths lead to a byte-by-byte walk from the start of both streams.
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
            ' Reached when the namespace is absent from the set or no candidate compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SYS_USER_RULEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' SYS_USER_RULEDataTable holds three columns and caches each of them for its typed rows.
        ''' Unlike Permision it has a primary key on Object_ID, which makes FindByObject_ID
        ''' possible.
        ''' </summary>
        Private columnObject_ID As Global.System.Data.DataColumn
        
        Private columnCaption As Global.System.Data.DataColumn
        
        Private columnAllowAccess As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named "SYS_USER_RULE" with its three columns and the Object_ID
        ''' key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SYS_USER_RULE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only. Columns arrive through the caller's Merge, as they do
        ''' for PermisionDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        ''' Serialization constructor. The base restores the schema and rows, and InitVars re-binds
        ''' the three cached columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Object_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObject_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllowAccessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowAccess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer. The index ranges over 0 to Count - 1, and every row is a SYS_USER_RULERow
        ''' because of NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYS_USER_RULERow
            Get
                Return CType(Me.Rows(index),SYS_USER_RULERow)
            End Get
        End Property
        
        Public Event SYS_USER_RULERowChanging As SYS_USER_RULERowChangeEventHandler
        
        Public Event SYS_USER_RULERowChanged As SYS_USER_RULERowChangeEventHandler
        
        Public Event SYS_USER_RULERowDeleting As SYS_USER_RULERowChangeEventHandler
        
        Public Event SYS_USER_RULERowDeleted As SYS_USER_RULERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSYS_USER_RULERow(ByVal row As SYS_USER_RULERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row from three values and returns it. A duplicate Object_ID is
        ''' refused by the unique key while constraints are enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSYS_USER_RULERow(ByVal Object_ID As String, ByVal Caption As String, ByVal AllowAccess As Boolean) As SYS_USER_RULERow
            Dim rowSYS_USER_RULERow As SYS_USER_RULERow = CType(Me.NewRow,SYS_USER_RULERow)
            ' Dim columnValuesArray(2) gives three slots: 0 is Object_ID, 1 is Caption and 2 is
            ' AllowAccess, in the order InitClass adds the columns.
            Dim columnValuesArray(2) As Object
            columnValuesArray(0) = Object_ID
            columnValuesArray(1) = Caption
            columnValuesArray(2) = AllowAccess
            rowSYS_USER_RULERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSYS_USER_RULERow)
            Return rowSYS_USER_RULERow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key value and returns Nothing when no row has that
        ''' Object_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByObject_ID(ByVal Object_ID As String) As SYS_USER_RULERow
            ' Rows.Find works only because InitClass made Object_ID the primary key. The key value
            ' is passed as a one-element array, because Find takes one value per key column.
            Return CType(Me.Rows.Find(New Object() {Object_ID}),SYS_USER_RULERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The copy's cached column fields are re-bound after the base clone creates its columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SYS_USER_RULEDataTable = CType(MyBase.Clone,SYS_USER_RULEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SYS_USER_RULEDataTable
        End Function
        
        ''' <summary>
        ''' Binds the three cached columns by name. A missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnObject_ID = MyBase.Columns("Object_ID")
            Me.columnCaption = MyBase.Columns("Caption")
            Me.columnAllowAccess = MyBase.Columns("AllowAccess")
        End Sub
        
        ''' <summary>
        ''' Defines the three columns, then the key and the limits. Object_ID must be non-null,
        ''' unique and at most 50 characters, and Caption at most 200.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnObject_ID = New Global.System.Data.DataColumn("Object_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObject_ID)
            Me.columnCaption = New Global.System.Data.DataColumn("Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaption)
            Me.columnAllowAccess = New Global.System.Data.DataColumn("AllowAccess", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowAccess)
            ' The final argument true makes this unique constraint the table's primary key, which
            ' FindByObject_ID relies on. With EnforceConstraints on, adding a second row with an
            ' existing Object_ID throws.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnObject_ID}, true))
            Me.columnObject_ID.AllowDBNull = false
            Me.columnObject_ID.Unique = true
            ' Only Object_ID rejects DBNull here. Caption and AllowAccess may be null, which is
            ' why their row getters guard the cast.
            Me.columnObject_ID.MaxLength = 50
            Me.columnCaption.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSYS_USER_RULERow() As SYS_USER_RULERow
            Return CType(Me.NewRow,SYS_USER_RULERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SYS_USER_RULERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYS_USER_RULERow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first and raises the untyped event, then the typed
        ''' SYS_USER_RULERowChanged follows with the typed row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SYS_USER_RULERowChanged(Me, New SYS_USER_RULERowChangeEvent(CType(e.Row,SYS_USER_RULERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SYS_USER_RULERowChanging(Me, New SYS_USER_RULERowChangeEvent(CType(e.Row,SYS_USER_RULERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SYS_USER_RULERowDeleted(Me, New SYS_USER_RULERowChangeEvent(CType(e.Row,SYS_USER_RULERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SYS_USER_RULERowDeleting(Me, New SYS_USER_RULERowChangeEvent(CType(e.Row,SYS_USER_RULERow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSYS_USER_RULERow(ByVal row As SYS_USER_RULERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema-provider pattern as PermisionDataTable.GetTypedTableSchema. Only the
        ''' tableTypeName attribute differs, and the same dataset schema is registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsPermision = New dsPermision
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName names this table class, so consumers of the schema can tell
            ' which typed table the content belongs to.
            attribute2.FixedValue = "SYS_USER_RULEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added only when the same-namespace byte comparison below does
            ' not report a match.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
            ' Reached when no equal schema was found, so the dataset schema is added before the
            ' type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PermisionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once at construction. Every property uses it to reach the
        ''' table's cached column objects instead of looking columns up by name.
        ''' </summary>
        Private tablePermision As PermisionDataTable
        
        ''' <summary>
        ''' Rows come into being only through the table's NewRowFromBuilder, so by the time the base
        ''' constructor returns, Me.Table is already the owning PermisionDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePermision = CType(Me.Table,PermisionDataTable)
        End Sub
        
        ''' <summary>
        ''' Object_ID is required by the table, so the getter has no DBNull guard. On a detached new
        ''' row that has not been filled, the cast itself throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Object_ID() As String
            Get
                Return CType(Me(Me.tablePermision.Object_IDColumn),String)
            End Get
            Set
                Me(Me.tablePermision.Object_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object_Name may be null, so the getter wraps the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Object_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermision.Object_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Object_Name' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.Object_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermision.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parent_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermision.Parent_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parent_ID' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.Parent_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Active rejects DBNull in the table, so, as with Object_ID, it is read without a guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Boolean
            Get
                ' The cast converts the stored Boolean directly. A DBNull could be present only on
                ' a row not yet added, and there the cast throws.
                Return CType(Me(Me.tablePermision.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tablePermision.ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The allow flags AllowImport through AllowAdd may be DBNull. Each getter turns that case
        ''' into StrongTypingException, so callers test the matching IsXNull method first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowImport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowImportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowImport' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowExport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowExportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowExport' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowPrint() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowPrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowPrint' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowAccess() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowAccessColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowAccess' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowAccessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowEdit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowEditColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowEdit' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowEditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowDelete() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowDeleteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowDelete' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowDeleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowAdd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermision.AllowAddColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowAdd' in table 'Permision' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermision.AllowAddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Goup_ID is required, at most 20 characters, and read without a null guard. The name is
        ''' used as it stands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Goup_ID() As String
            Get
                Return CType(Me(Me.tablePermision.Goup_IDColumn),String)
            End Get
            Set
                Me(Me.tablePermision.Goup_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rule_ID is required and at most 20 characters, like Goup_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rule_ID() As String
            Get
                Return CType(Me(Me.tablePermision.Rule_IDColumn),String)
            End Get
            Set
                Me(Me.tablePermision.Rule_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks for DBNull without casting, so it is safe to call before reading the Object_Name
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObject_NameNull() As Boolean
            Return Me.IsNull(Me.tablePermision.Object_NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull explicitly. Reading Object_Name afterwards throws StrongTypingException
        ''' until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObject_NameNull()
            Me(Me.tablePermision.Object_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePermision.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablePermision.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParent_IDNull() As Boolean
            Return Me.IsNull(Me.tablePermision.Parent_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParent_IDNull()
            Me(Me.tablePermision.Parent_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowImportNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowImportNull()
            Me(Me.tablePermision.AllowImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowExportNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowExportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowExportNull()
            Me(Me.tablePermision.AllowExportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowPrintNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowPrintNull()
            Me(Me.tablePermision.AllowPrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowAccessNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowAccessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowAccessNull()
            Me(Me.tablePermision.AllowAccessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowEditNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowEditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowEditNull()
            Me(Me.tablePermision.AllowEditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowDeleteNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowDeleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowDeleteNull()
            Me(Me.tablePermision.AllowDeleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null helpers exist only for the nullable columns. Object_ID, Active, Goup_ID and Rule_ID
        ''' have none, because the table rejects DBNull in them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowAddNull() As Boolean
            Return Me.IsNull(Me.tablePermision.AllowAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowAddNull()
            Me(Me.tablePermision.AllowAddColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SYS_USER_RULERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached at construction so the properties can reach its column
        ''' objects.
        ''' </summary>
        Private tableSYS_USER_RULE As SYS_USER_RULEDataTable
        
        ''' <summary>
        ''' Created by SYS_USER_RULEDataTable.NewRowFromBuilder, so casting Me.Table to the typed
        ''' table always succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSYS_USER_RULE = CType(Me.Table,SYS_USER_RULEDataTable)
        End Sub
        
        ''' <summary>
        ''' Object_ID is the primary key and required, so its getter reads without a null guard.
        ''' Changing it on an attached row is checked against the unique key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Object_ID() As String
            Get
                Return CType(Me(Me.tableSYS_USER_RULE.Object_IDColumn),String)
            End Get
            Set
                Me(Me.tableSYS_USER_RULE.Object_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Caption may be null. Test IsCaptionNull first, or the getter throws
        ''' StrongTypingException when the value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caption() As String
            Get
                Try 
                    Return CType(Me(Me.tableSYS_USER_RULE.CaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caption' in table 'SYS_USER_RULE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYS_USER_RULE.CaptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AllowAccess has no DBNull restriction in this table, so a null flag surfaces as
        ''' StrongTypingException instead of False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AllowAccess() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSYS_USER_RULE.AllowAccessColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowAccess' in table 'SYS_USER_RULE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSYS_USER_RULE.AllowAccessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaptionNull() As Boolean
            Return Me.IsNull(Me.tableSYS_USER_RULE.CaptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaptionNull()
            Me(Me.tableSYS_USER_RULE.CaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllowAccessNull() As Boolean
            Return Me.IsNull(Me.tableSYS_USER_RULE.AllowAccessColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsAllowAccessNull returns True, and reading AllowAccess throws until a
        ''' Boolean is stored again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllowAccessNull()
            Me(Me.tableSYS_USER_RULE.AllowAccessColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PermisionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row affected by the change. It is set once in the constructor and exposed
        ''' read-only.
        ''' </summary>
        Private eventRow As PermisionRow
        
        ''' <summary>
        ''' The base DataRowAction passed through from DataRowChangeEventArgs, for example Add,
        ''' Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's event overrides from the base event arguments, with the row cast to
        ''' the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PermisionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PermisionRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SYS_USER_RULERowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row affected by the change, fixed at construction.
        ''' </summary>
        Private eventRow As SYS_USER_RULERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by SYS_USER_RULEDataTable's event overrides. The row comes from e.Row cast to
        ''' SYS_USER_RULERow, and the action is copied unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SYS_USER_RULERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SYS_USER_RULERow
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
