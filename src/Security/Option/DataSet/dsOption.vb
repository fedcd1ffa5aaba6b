' Defines a typed DataSet with one table of option records, each keyed by a string Option_ID and
' holding a string value, an integer ValueType and a description. dsOption creates the SYS_OPTION
' table in InitClass, and that table creates its four columns and a primary key on Option_ID.
' SYS_OPTIONRow reads and writes its columns through column objects that the table caches. Any
' path that replaces or rebuilds tables must call InitVars afterwards so the cached table and
' column fields point at the live objects; these paths are XML reading, deserialization, cloning
' and table removal. The table re-raises its row changes as typed events, and two shared schema
' providers add the dataset schema to a schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Namespace Security.Option.DataSet
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOption"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class dsOption
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the SYS_OPTION table in Tables. InitClass sets it and InitVars rebinds
    ''' it, and it is Nothing whenever no table of that name is present.
    ''' </summary>
    Private tableSYS_OPTION As SYS_OPTIONDataTable
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
    ''' serialized output embeds the schema unless a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' BeginInit and EndInit bracket InitClass so the table, its columns and its key are set up
        ' as one initialization. The schema handlers are attached afterwards, so only later
        ' changes to Tables or Relations reach SchemaChanged.
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False stops the base constructor from building the schema itself; the branches
        ' below do that according to the format of the serialized data.
        MyBase.New(info, context, False)
        ' In the binary format the base has already restored the tables. InitVars(False) only
        ' rebinds tableSYS_OPTION, because the typed table's own serialization constructor binds
        ' its columns.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returns early so the XML schema handling below is skipped, which is why the handlers
            ' are attached inside this branch too.
            Return
        End If
        ' The XML path carries the schema as a string stored under the key XmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' With an included schema, the schema is first loaded into a plain DataSet. A typed
            ' SYS_OPTIONDataTable shell is added, and Merge with MissingSchemaAction.Add then
            ' fills in its columns and constraints.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no SYS_OPTION table, no typed table is added, and InitVars later
            ' leaves tableSYS_OPTION as Nothing.
            If (Not (ds.Tables("SYS_OPTION")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_OPTIONDataTable(ds.Tables("SYS_OPTION")))
            End If
            ' Dataset-level settings come from the loaded schema rather than from InitClass, which
            ' this constructor does not run.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge because only then does the typed table have columns to
            ' bind.
            Me.InitVars()
        Else
            ' With an excluded schema, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, so the columns it fills are already in
        ' place.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SYS_OPTION() As SYS_OPTIONDataTable
        Get
            ' Returns Nothing after SYS_OPTION has been removed from Tables, because SchemaChanged
            ' rebinds the field on every removal.
            Return Me.tableSYS_OPTION
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the structure into a new dsOption. InitVars then binds the clone's
        ' cached table field to the clone's own table, and SchemaSerializationMode is carried over
        ' explicitly.
        Dim cln As dsOption = CType(MyBase.Clone, dsOption)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' With an included schema, Reset first clears the existing tables and relations, and the
        ' typed table is rebuilt from what the incoming XML describes. Otherwise the data is read
        ' into the structure already present.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' The schema and data are read together into a plain DataSet, which is then wrapped
            ' and merged as in the deserialization constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("SYS_OPTION")) Is Nothing) Then
                MyBase.Tables.Add(New SYS_OPTIONDataTable(ds.Tables("SYS_OPTION")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            ' InitVars rebinds the cached fields, because reading can add or replace tables.
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back so it can be returned as an XmlSchema
        ' object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the stream sits at its end, and reading from there
        ' would find no schema.
        stream.Position = 0
        ' With Nothing as the validation handler, a schema error raises an exception instead of
        ' being reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        ' Short form that also rebinds the table's column fields.
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup yields Nothing when no table named SYS_OPTION exists, so the field becomes
        ' Nothing after that table is removed.
        Me.tableSYS_OPTION = CType(MyBase.Tables("SYS_OPTION"), SYS_OPTIONDataTable)
        ' Passing False skips rebinding the columns, which the binary deserialization path relies
        ' on.
        If (initTable = True) Then
            If (Not (Me.tableSYS_OPTION) Is Nothing) Then
                Me.tableSYS_OPTION.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        ' Fixes the dataset's identity. Both schema providers copy Namespace into the types they
        ' build.
        Me.DataSetName = "dsOption"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOption.xsd"
        ' With constraints enforced, the primary key on Option_ID rejects duplicate and null keys
        ' as rows are added.
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table creates its own columns in its constructor, so it is complete before it joins
        ' Tables.
        Me.tableSYS_OPTION = New SYS_OPTIONDataTable
        MyBase.Tables.Add(Me.tableSYS_OPTION)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeSYS_OPTION() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter, because they can leave tableSYS_OPTION pointing at a table no
        ' longer in the set. InitVars resets the field, to Nothing if SYS_OPTION itself went;
        ' additions are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsOption = New dsOption
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas that xs already holds under the same target namespace are candidates for
        ' the comparison.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is written once to s1. Each existing schema is written to s2,
                ' which SetLength(0) empties before each write.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths must match before any bytes are compared; for example, 812 bytes
                    ' against 790 moves straight on to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Each step reads one byte from each stream and stops at the first unequal
                        ' pair or when s1 is exhausted. Both positions advance even on the step
                        ' where the bytes differ.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Reaching the end of s1 counts as a match, so the type is returned
                        ' without adding the schema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or none passed the comparison.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Signature shared by the four typed row events of SYS_OPTIONDataTable.
    ''' </summary>
    Public Delegate Sub SYS_OPTIONRowChangeEventHandler(ByVal sender As Object, ByVal e As SYS_OPTIONRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SYS_OPTIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are set by InitClass for a new table and rebound by InitVars after
        ''' cloning, merging or deserialization. The typed row properties read through them.
        ''' </summary>
        Private columnOption_ID As Global.System.Data.DataColumn

        Private columnOptionValue As Global.System.Data.DataColumn

        Private columnValueType As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            ' Names the table before InitClass adds the columns and key.
            Me.TableName = "SYS_OPTION"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns and rows, and InitVars then binds the column fields by
            ' name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Option_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OptionValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptionValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ValueTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count, which includes rows marked deleted until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SYS_OPTIONRow
            Get
                ' Casts the row at that position; an index outside 0 to Count - 1 throws from
                ' Rows.
                Return CType(Me.Rows(index), SYS_OPTIONRow)
            End Get
        End Property

        ''' <summary>
        ''' Each typed event is raised from the matching On override below, after the base handlers
        ''' have run.
        ''' </summary>
        Public Event SYS_OPTIONRowChanging As SYS_OPTIONRowChangeEventHandler

        Public Event SYS_OPTIONRowChanged As SYS_OPTIONRowChangeEventHandler

        Public Event SYS_OPTIONRowDeleting As SYS_OPTIONRowChangeEventHandler

        Public Event SYS_OPTIONRowDeleted As SYS_OPTIONRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddSYS_OPTIONRow(ByVal row As SYS_OPTIONRow)
            ' Adds a row made by NewSYS_OPTIONRow. Adding a row that already belongs to a table
            ' throws.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddSYS_OPTIONRow(ByVal Option_ID As String, ByVal OptionValue As String, ByVal ValueType As Integer, ByVal Description As String) As SYS_OPTIONRow
            ' Values are assigned by position, so the array order must match the column order from
            ' InitClass. For example, ("A", "1", 2, "x") puts "A" in Option_ID, "1" in
            ' OptionValue, 2 in ValueType and "x" in Description.
            Dim rowSYS_OPTIONRow As SYS_OPTIONRow = CType(Me.NewRow, SYS_OPTIONRow)
            Dim columnValuesArray() As Object = New Object() {Option_ID, OptionValue, ValueType, Description}
            rowSYS_OPTIONRow.ItemArray = columnValuesArray
            ' Rows.Add checks the constraints, so a duplicate or missing Option_ID throws here and
            ' the row is not added.
            Me.Rows.Add(rowSYS_OPTIONRow)
            Return rowSYS_OPTIONRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByOption_ID(ByVal Option_ID As String) As SYS_OPTIONRow
            ' Find works because Constraint1 makes Option_ID the primary key. It returns Nothing
            ' when no row has that key.
            Return CType(Me.Rows.Find(New Object() {Option_ID}), SYS_OPTIONRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Lets callers use For Each over the table directly; the items are the table's rows.
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone creates its copy through CreateInstance, so the copy is a
            ' SYS_OPTIONDataTable. InitVars then binds the copy's column fields.
            Dim cln As SYS_OPTIONDataTable = CType(MyBase.Clone, SYS_OPTIONDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overridden so base operations that need a new empty table, such as Clone, produce
            ' the typed class.
            Return New SYS_OPTIONDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Columns are looked up by name, so a missing column leaves its field Nothing, and any
            ' row property that uses it then fails.
            Me.columnOption_ID = MyBase.Columns("Option_ID")
            Me.columnOptionValue = MyBase.Columns("OptionValue")
            Me.columnValueType = MyBase.Columns("ValueType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' The order in which columns are added fixes the ItemArray positions that
            ' AddSYS_OPTIONRow uses.
            Me.columnOption_ID = New Global.System.Data.DataColumn("Option_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOption_ID)
            Me.columnOptionValue = New Global.System.Data.DataColumn("OptionValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionValue)
            Me.columnValueType = New Global.System.Data.DataColumn("ValueType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            ' The True argument makes this constraint the primary key on Option_ID, which
            ' FindByOption_ID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOption_ID}, True))
            ' Option_ID is required and unique. The other three columns accept DBNull, which is
            ' why the row class has Is...Null and Set...Null pairs only for them.
            Me.columnOption_ID.AllowDBNull = False
            Me.columnOption_ID.Unique = True
            ' MaxLength limits string length: a 51-character Option_ID is rejected when set, as is
            ' an OptionValue over 100 characters or a Description over 255.
            Me.columnOption_ID.MaxLength = 50
            Me.columnOptionValue.MaxLength = 100
            Me.columnDescription.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewSYS_OPTIONRow() As SYS_OPTIONRow
            ' Creates a detached row through NewRowFromBuilder. The row joins the table only when
            ' passed to AddSYS_OPTIONRow.
            Return CType(Me.NewRow, SYS_OPTIONRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes rows created by this table SYS_OPTIONRow instances. The casts in the indexer,
            ' FindByOption_ID and the event overrides depend on this.
            Return New SYS_OPTIONRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SYS_OPTIONRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first. The typed event then carries the same row, cast to
            ' SYS_OPTIONRow, and the same DataRowAction.
            RaiseEvent SYS_OPTIONRowChanged(Me, New SYS_OPTIONRowChangeEvent(CType(e.Row, SYS_OPTIONRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is applied, so a handler that throws here can stop it, as
            ' with the base RowChanging event.
            RaiseEvent SYS_OPTIONRowChanging(Me, New SYS_OPTIONRowChangeEvent(CType(e.Row, SYS_OPTIONRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SYS_OPTIONRowDeleted(Me, New SYS_OPTIONRowChangeEvent(CType(e.Row, SYS_OPTIONRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the row is marked deleted, mirroring the base RowDeleting event.
            RaiseEvent SYS_OPTIONRowDeleting(Me, New SYS_OPTIONRowChangeEvent(CType(e.Row, SYS_OPTIONRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveSYS_OPTIONRow(ByVal row As SYS_OPTIONRow)
            ' Removes the row from the collection outright; unlike Delete, it leaves no deleted
            ' row behind to be accepted later.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new dsOption is created only to read its Namespace and its schema.
            Dim ds As dsOption = New dsOption
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means the wildcard may repeat without limit.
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
            ' The fixed attribute values tie the type to the dataset namespace and to this table
            ' class's name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SYS_OPTIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same comparison as in GetTypedDataSetSchema: an existing schema of equal length
            ' whose bytes match up to the end of s1 stops the add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no existing schema under the namespace passed the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SYS_OPTIONRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The table that created this row, cached so each accessor can use its column objects.
        ''' </summary>
        Private tableSYS_OPTION As SYS_OPTIONDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already tied the row to its table, so Me.Table is available during
            ' construction.
            Me.tableSYS_OPTION = CType(Me.Table, SYS_OPTIONDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Option_ID() As String
            Get
                ' This getter has no DBNull wrapper, because the column disallows nulls for rows
                ' in the table.
                Return CType(Me(Me.tableSYS_OPTION.Option_IDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSYS_OPTION.Option_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OptionValue() As String
            Get
                ' Converting DBNull to String raises InvalidCastException, which is rethrown as
                ' StrongTypingException naming the column. Call IsOptionValueNull first to avoid
                ' it.
                Try
                    Return CType(Me(Me.tableSYS_OPTION.OptionValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OptionValue' in table 'SYS_OPTION' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSYS_OPTION.OptionValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ValueType() As Integer
            Get
                Try
                    ' Same guard for the Integer column: a DBNull ValueType throws
                    ' StrongTypingException, so check IsValueTypeNull first.
                    Return CType(Me(Me.tableSYS_OPTION.ValueTypeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueType' in table 'SYS_OPTION' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSYS_OPTION.ValueTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    ' Same guard for Description, paired with IsDescriptionNull.
                    Return CType(Me(Me.tableSYS_OPTION.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'SYS_OPTION' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSYS_OPTION.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOptionValueNull() As Boolean
            ' True when OptionValue holds DBNull, which is the case in which its getter throws.
            Return Me.IsNull(Me.tableSYS_OPTION.OptionValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOptionValueNull()
            ' Stores DBNull, which this column accepts; the getter then throws until a string is
            ' assigned.
            Me(Me.tableSYS_OPTION.OptionValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsValueTypeNull() As Boolean
            ' True when ValueType holds DBNull, so callers can avoid the throwing Integer getter.
            Return Me.IsNull(Me.tableSYS_OPTION.ValueTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetValueTypeNull()
            ' Clears ValueType to DBNull; the ValueType property cannot do this because it takes
            ' only an Integer.
            Me(Me.tableSYS_OPTION.ValueTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            ' True when Description holds DBNull.
            Return Me.IsNull(Me.tableSYS_OPTION.DescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableSYS_OPTION.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SYS_OPTIONRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and action are set once in the constructor and exposed only through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As SYS_OPTIONRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As SYS_OPTIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As SYS_OPTIONRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Passes through the DataRowAction of the underlying event; for example, Add when
                ' a row first joins the table.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
