'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("iecloneDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class iecloneDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRSSChannels As RSSChannelsDataTable
    
    Private tableRSSGROUPS As RSSGROUPSDataTable
    
    Private tableSearchProviders As SearchProvidersDataTable
    
    Private tablereadstyle As readstyleDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set. InitClass creates the four typed tables and their columns between
    ''' BeginInit and EndInit, so the schema is complete before any caller can reach it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached after InitClass, so the four tables added there do not reach
        ' SchemaChanged. Later collection changes do reach it, and only removals cause any work
        ' there.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations share the same handler. Removing a relation also triggers a full InitVars,
        ' even though no relations are created in this class.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds a deserialized set. There are two paths: a binary payload, where the tables already
    ''' exist in MyBase.Tables, and an XML payload, where the schema string stored under "XmlSchema"
    ''' is replayed before GetSerializationData loads the rows. Handlers are attached on both paths.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument stops the base constructor from building the schema itself. The
        ' branches below decide how the schema gets built.
        MyBase.New(info, context, false)
        ' On the binary path, the typed tables are taken to be already present in MyBase.Tables.
        ' Only the cached fields need rebinding, and the XML replay below must be skipped.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The call passes False, so each table's column fields are not rebound here. Each
            ' typed table's own serialization constructor already calls its InitVars.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early Return is required. Without it, the binary path would also run the XML
            ' schema replay and GetSerializationData and would load the content a second time.
            Return
        End If
        ' The schema text is read out of the serialization info and is later parsed through a
        ' StringReader. If the entry is missing, the GetValue call throws.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema means the payload's own schema is used. It is parsed into a scratch
        ' DataSet first, so that each known table can be recreated as its typed subclass instead
        ' of a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The scratch DataSet only holds the parsed schema. Its tables supply names and
            ' table-level settings, and Merge below copies its columns and constraints in.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each of the four tables is added only if the schema contains it by that exact name.
            ' An absent table is skipped, so its cached field stays Nothing after InitVars.
            If (Not (ds.Tables("RSSChannels")) Is Nothing) Then
                ' The copy constructor copies table-level settings but no columns. Columns arrive
                ' later through Merge, which adds them because of MissingSchemaAction.Add.
                MyBase.Tables.Add(New RSSChannelsDataTable(ds.Tables("RSSChannels")))
            End If
            If (Not (ds.Tables("RSSGROUPS")) Is Nothing) Then
                MyBase.Tables.Add(New RSSGROUPSDataTable(ds.Tables("RSSGROUPS")))
            End If
            If (Not (ds.Tables("SearchProviders")) Is Nothing) Then
                MyBase.Tables.Add(New SearchProvidersDataTable(ds.Tables("SearchProviders")))
            End If
            If (Not (ds.Tables("readstyle")) Is Nothing) Then
                MyBase.Tables.Add(New readstyleDataTable(ds.Tables("readstyle")))
            End If
            ' Dataset-level settings are copied from the parsed schema so that the restored set
            ' keeps the name, prefix, namespace, locale and case rules it was serialized with.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so the Constraint1 unique key that
            ' arrives with the schema is checked against the same setting the sender used.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge passes False for preserveChanges, and MissingSchemaAction.Add pulls the
            ' scratch set's columns and constraints into the typed tables that were just added,
            ' which are still empty.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after Merge has added the columns. If it ran earlier, each
            ' table's column fields would look up names that do not exist yet and would be left as
            ' Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema, no typed tables are pre-created from a scratch set. The schema
            ' is read straight into this instance, and GetSerializationData follows.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' This loads the row data into whatever schema the branch above produced. For this reason
        ' it must come after the schema steps on both XML paths.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' The typed accessor returns the cached field, not a fresh lookup. It is Nothing whenever the
    ''' table is absent or was removed and InitVars has run since.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RSSChannels() As RSSChannelsDataTable
        Get
            Return Me.tableRSSChannels
        End Get
    End Property
    
    ''' <summary>
    ''' This follows the same caching rule as RSSChannels. The value reflects the last InitVars, not
    ''' a live lookup in MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RSSGROUPS() As RSSGROUPSDataTable
        Get
            Return Me.tableRSSGROUPS
        End Get
    End Property
    
    ''' <summary>
    ''' This returns the cached SearchProviders table. After a schema removal, SchemaChanged resets
    ''' it through InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SearchProviders() As SearchProvidersDataTable
        Get
            Return Me.tableSearchProviders
        End Get
    End Property
    
    ''' <summary>
    ''' This returns the cached readstyle table. Nothing is returned when the table is missing from
    ''' the schema that was loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property readstyle() As readstyleDataTable
        Get
            Return Me.tablereadstyle
        End Get
    End Property
    
    ''' <summary>
    ''' The override stores the mode in a private field instead of relying on the base. Clone must
    ''' copy it by hand for that reason.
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
    ''' Tables is shadowed only to hide it from designer serialization. It still returns the base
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
    ''' Relations is hidden from designer serialization in the same way. It returns the base
    ''' collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection 
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' This rebuilds the default schema through the same BeginInit, InitClass and EndInit sequence
    ''' that the public constructor uses, but it attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance of this type. The cloned set's cached
    ''' table fields are not yet bound to its own tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet 
        Dim cln As iecloneDataSet = CType(MyBase.Clone,iecloneDataSet)
        ' Without this InitVars, the clone's typed properties would not be bound to the clone's
        ' own tables.
        cln.InitVars
        ' The mode lives in a private field that the base Clone does not copy, so it is carried
        ' over explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean 
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean 
        Return false
    End Function
    
    ''' <summary>
    ''' This replaces the whole content from XML. It follows the same two-way choice as the
    ''' serialization constructor, but it reads schema and data together from one reader.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables first. Without it, the typed tables added below
            ' would clash by name with the ones InitClass created.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml loads both the inline schema and the rows into the scratch set. Merge then
            ' carries the rows as well as the columns into the typed tables.
            ds.ReadXml(reader)
            If (Not (ds.Tables("RSSChannels")) Is Nothing) Then
                MyBase.Tables.Add(New RSSChannelsDataTable(ds.Tables("RSSChannels")))
            End If
            If (Not (ds.Tables("RSSGROUPS")) Is Nothing) Then
                MyBase.Tables.Add(New RSSGROUPSDataTable(ds.Tables("RSSGROUPS")))
            End If
            If (Not (ds.Tables("SearchProviders")) Is Nothing) Then
                MyBase.Tables.Add(New SearchProvidersDataTable(ds.Tables("SearchProviders")))
            End If
            If (Not (ds.Tables("readstyle")) Is Nothing) Then
                MyBase.Tables.Add(New readstyleDataTable(ds.Tables("readstyle")))
            End If
            ' These are the same dataset-level copies as in the deserialization path. They are
            ' taken from the scratch set that was just read.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings over columns, constraints and rows together. If the typed tables were
            ' never added, it would create plain DataTables instead.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the reader is applied to the existing typed schema, and
            ' InitVars then rebinds the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the set's schema as an XmlSchema object. It writes the schema to an in-memory stream
    ''' and parses it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema 
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound to the start. After writing, the position sits at the end,
        ' and the reader would see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form always rebinds the column fields of each typed table as well as the
    ''' dataset's own table fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds each cached table field by name through MyBase.Tables. When initTable is True, it
    ''' also asks each table that was found to rebind its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup yields Nothing when no table of that name exists, and CType passes Nothing
        ' through. An absent table therefore leaves a Nothing field rather than throwing.
        Me.tableRSSChannels = CType(MyBase.Tables("RSSChannels"),RSSChannelsDataTable)
        ' Column fields are refreshed only when requested and only for a table that exists, which
        ' avoids a call on Nothing.
        If (initTable = true) Then
            If (Not (Me.tableRSSChannels) Is Nothing) Then
                Me.tableRSSChannels.InitVars
            End If
        End If
        ' RSSGROUPS is rebound the same way. A missing table leaves tableRSSGROUPS as Nothing.
        Me.tableRSSGROUPS = CType(MyBase.Tables("RSSGROUPS"),RSSGROUPSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRSSGROUPS) Is Nothing) Then
                Me.tableRSSGROUPS.InitVars
            End If
        End If
        ' SearchProviders is rebound by exact name. A case-different name in a loaded schema would
        ' leave the field as Nothing, subject to the set's CaseSensitive rules for name lookup.
        Me.tableSearchProviders = CType(MyBase.Tables("SearchProviders"),SearchProvidersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearchProviders) Is Nothing) Then
                Me.tableSearchProviders.InitVars
            End If
        End If
        ' readstyle is the last of the four tables to be rebound. The order has no effect, because
        ' each lookup is independent.
        Me.tablereadstyle = CType(MyBase.Tables("readstyle"),readstyleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereadstyle) Is Nothing) Then
                Me.tablereadstyle.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Creates the default schema in place: dataset identity, constraint enforcement, and four
    ''' freshly built typed tables that are added to the base collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' These names and the namespace appear in WriteXmlSchema output and in the fixed namespace
        ' attribute that GetTypedTableSchema emits.
        Me.DataSetName = "iecloneDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/iecloneDataSet.xsd"
        ' EnforceConstraints is turned on, so the unique key on id in each table is checked on
        ' every Rows.Add. A duplicate id throws a ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created with its columns and key through its own InitClass before it is
        ' added. The field and the collection entry therefore refer to the same object.
        Me.tableRSSChannels = New RSSChannelsDataTable()
        MyBase.Tables.Add(Me.tableRSSChannels)
        Me.tableRSSGROUPS = New RSSGROUPSDataTable()
        MyBase.Tables.Add(Me.tableRSSGROUPS)
        Me.tableSearchProviders = New SearchProvidersDataTable()
        MyBase.Tables.Add(Me.tableSearchProviders)
        Me.tablereadstyle = New readstyleDataTable()
        MyBase.Tables.Add(Me.tablereadstyle)
    End Sub
    
    ''' <summary>
    ''' Returns False so that designer serialization does not write this table property separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRSSChannels() As Boolean 
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False. The RSSGROUPS table is not serialized as a separate designer property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRSSGROUPS() As Boolean 
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False. The SearchProviders table is not serialized as a separate designer property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSearchProviders() As Boolean 
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False. The readstyle table is not serialized as a separate designer property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializereadstyle() As Boolean 
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the cached table fields in step with the base collections. It is attached to both the
    ''' Tables and Relations CollectionChanged events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, so that a removed table's field becomes Nothing.
        ' Additions and refreshes leave the cached fields alone.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the XML schema for this type. It adds the full dataset schema to xs and returns a
    ''' complex type whose single sequence accepts any element in the dataset's namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType 
        ' A throwaway instance is built only to obtain the default schema and namespace. Each call
        ' therefore pays for a full InitClass.
        Dim ds As iecloneDataSet = New iecloneDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The complete schema is registered in the caller's set. The returned type only needs to
        ' reference it through the wildcard.
        xs.Add(ds.GetSchemaSerializable)
        ' The wildcard restricts content to the dataset's namespace. The namespace is set by
        ' InitClass on the throwaway instance.
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four RSSChannels row events. The argument carries the typed row and
    ''' the DataRowAction.
    ''' </summary>
    Public Delegate Sub RSSChannelsRowChangeEventHandler(ByVal sender As Object, ByVal e As RSSChannelsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the RSSGROUPS table's changing, changed, deleting and deleted events.
    ''' </summary>
    Public Delegate Sub RSSGROUPSRowChangeEventHandler(ByVal sender As Object, ByVal e As RSSGROUPSRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the SearchProviders row events. It receives a
    ''' SearchProvidersRowChangeEvent.
    ''' </summary>
    Public Delegate Sub SearchProvidersRowChangeEventHandler(ByVal sender As Object, ByVal e As SearchProvidersRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the readstyle row events. It receives a readstyleRowChangeEvent.
    ''' </summary>
    Public Delegate Sub readstyleRowChangeEventHandler(ByVal sender As Object, ByVal e As readstyleRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RSSChannelsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column reference used by the typed row accessors. It is set by InitClass or
        ''' InitVars and becomes Nothing if the column is absent when InitVars runs.
        ''' </summary>
        Private columnGroupID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The id column is this table's primary key. It auto-increments and rejects DBNull, as set
        ''' up in InitClass.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ChannelTitle column, capped at 200 characters in InitClass.
        ''' </summary>
        Private columnChannelTitle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Link column, a string with a large MaxLength set in InitClass.
        ''' </summary>
        Private columnLink As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass. The name is therefore already in place when the
        ''' columns and the Constraint1 key are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RSSChannels"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when a schema is replayed. It copies table-level settings from a
        ''' plain table but no columns, which Merge supplies afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only if it differs from the source dataset's setting.
            ' Otherwise the table is left to follow its new owning dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names. Only a table-specific locale is
            ' copied, and an inherited one is left to the new dataset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is treated the same way: it is set explicitly only when the source
            ' table overrode its dataset's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied. The reference to table.DataSet above
            ' means the source table must belong to a dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores columns and rows, and InitVars then binds
        ''' the cached column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column and does not search the Columns collection, so the value
        ''' depends on the last InitClass or InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupIDColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChannelTitleColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnChannelTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnLink
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including rows in any state. Rows marked Deleted but not yet accepted are
        ''' still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer 
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside zero to Count minus one throws from the
        ''' underlying collection, and the cast assumes every row is an RSSChannelsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RSSChannelsRow 
            Get
                Return CType(Me.Rows(index),RSSChannelsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events. They are raised from the overrides
        ''' below after the base handlers have run.
        ''' </summary>
        Public Event RSSChannelsRowChanging As RSSChannelsRowChangeEventHandler
        
        Public Event RSSChannelsRowChanged As RSSChannelsRowChangeEventHandler
        
        Public Event RSSChannelsRowDeleting As RSSChannelsRowChangeEventHandler
        
        Public Event RSSChannelsRowDeleted As RSSChannelsRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table's NewRow. A row that is detached from
        ''' another table, or already added, is rejected by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRSSChannelsRow(ByVal row As RSSChannelsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The id is left for auto-increment, so the
        ''' caller supplies only GroupID, ChannelTitle and Link.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRSSChannelsRow(ByVal GroupID As Integer, ByVal ChannelTitle As String, ByVal Link As String) As RSSChannelsRow 
            Dim rowRSSChannelsRow As RSSChannelsRow = CType(Me.NewRow,RSSChannelsRow)
            ' The array follows column order: GroupID, id, ChannelTitle, Link. Nothing in the id
            ' slot keeps the auto-increment value. With the default seed 0 and step 1, the first
            ' row added gets id 0 and the second gets id 1.
            rowRSSChannelsRow.ItemArray = New Object() {GroupID, Nothing, ChannelTitle, Link}
            ' Adding checks the unique key and the 200-character title limit. A failure throws,
            ' and the row is not added.
            Me.Rows.Add(rowRSSChannelsRow)
            Return rowRSSChannelsRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key. This works because Constraint1 was created as a
        ''' primary key on id, and the method returns Nothing when no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As RSSChannelsRow 
            Return CType(Me.Rows.Find(New Object() {id}),RSSChannelsRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying Rows. Items are typed as plain DataRow and need a cast to
        ''' RSSChannelsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows into a new RSSChannelsDataTable made by
        ''' CreateInstance. InitVars then binds that table's own column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable 
            Dim cln As RSSChannelsDataTable = CType(MyBase.Clone,RSSChannelsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that base cloning and copying produce this typed class, which the cast in Clone
        ''' depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable 
            Return New RSSChannelsDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A column missing from a loaded schema leaves its
        ''' field as Nothing, and the matching row property then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnid = MyBase.Columns("id")
            Me.columnChannelTitle = MyBase.Columns("ChannelTitle")
            Me.columnLink = MyBase.Columns("Link")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: four columns in fixed order, id as primary key with auto-increment
        ''' and no nulls, and length caps on the two strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The column order fixed here is the order that AddRSSChannelsRow's ItemArray relies
            ' on.
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnChannelTitle = New Global.System.Data.DataColumn("ChannelTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChannelTitle)
            Me.columnLink = New Global.System.Data.DataColumn("Link", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink)
            ' The final True makes Constraint1 the primary key, which FindByid and Rows.Find
            ' require.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' Auto-increment assigns id when NewRow is called, so new rows do not need an explicit
            ' id.
            Me.columnid.AutoIncrement = true
            ' Because id cannot be DBNull, the row's id getter has no DBNull handling, unlike the
            ' other getters.
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' Assigning a ChannelTitle longer than 200 characters throws an ArgumentException.
            Me.columnChannelTitle.MaxLength = 200
            ' Link is given this large fixed cap. Strings beyond it are rejected in the same way
            ' as the title.
            Me.columnLink.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with id already assigned. The row is not in the table until
        ''' AddRSSChannelsRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRSSChannelsRow() As RSSChannelsRow 
            Return CType(Me.NewRow,RSSChannelsRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, so every row the table creates is an RSSChannelsRow.
        ''' The typed casts elsewhere rely on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow 
            Return New RSSChannelsRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class so that the base can create arrays of the correct element
        ''' type, for example for Select results.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type 
            Return GetType(RSSChannelsRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first. The typed event then fires only if a handler is attached,
        ''' checked through the implicit event field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The VB event keyword creates the RSSChannelsRowChangedEvent field. Testing it for
            ' Nothing skips building the argument object when no one is listening.
            If (Not (Me.RSSChannelsRowChangedEvent) Is Nothing) Then
                RaiseEvent RSSChannelsRowChanged(Me, New RSSChannelsRowChangeEvent(CType(e.Row,RSSChannelsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. A handler can throw to stop the change, after the
        ''' base handlers have already seen it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RSSChannelsRowChangingEvent) Is Nothing) Then
                RaiseEvent RSSChannelsRowChanging(Me, New RSSChannelsRowChangeEvent(CType(e.Row,RSSChannelsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted. The row's current values are no longer readable at
        ''' that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RSSChannelsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RSSChannelsRowDeleted(Me, New RSSChannelsRowChangeEvent(CType(e.Row,RSSChannelsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion while the row is still intact. This is the place to inspect
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RSSChannelsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RSSChannelsRowDeleting(Me, New RSSChannelsRowChangeEvent(CType(e.Row,RSSChannelsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely and does not leave a Deleted row for
        ''' a later update. The row must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRSSChannelsRow(ByVal row As RSSChannelsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema for a standalone RSSChannelsDataTable. It describes a diffgram
        ''' payload carrying inline schema and fixes the table's namespace and type name as
        ''' attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType 
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dataset is built only to obtain its schema and namespace. Every call repeats
            ' InitClass for all four tables.
            Dim ds As iecloneDataSet = New iecloneDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' which means an optional inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded MaxOccurs, so any number of schema elements
            ' may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard, in the diffgram namespace, is required once because MinOccurs
            ' is 1. It carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the payload to the dataset's namespace set in
            ' InitClass.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName lets a reader identify which typed table the payload belongs
            ' to.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RSSChannelsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RSSGROUPSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key column of RSSGROUPS, auto-incremented and non-null, as set in InitClass.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ParentID is a plain nullable integer. The table defines no relation or constraint on it.
        ''' </summary>
        Private columnParentID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' GroupTitle column, limited to 200 characters.
        ''' </summary>
        Private columnGroupTitle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the RSSGROUPS name and then builds the three columns and the key inside BeginInit
        ''' and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RSSGROUPS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a parsed schema table. Only overrides that differ from
        ''' the dataset's settings are copied, and no columns are copied.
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
        ''' Restores a serialized RSSGROUPS table and then binds the three column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Cached id column, as bound by the last InitClass or InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnParentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupTitleColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnGroupTitle
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer 
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given index. An index outside zero to Count minus one throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RSSGROUPSRow 
            Get
                Return CType(Me.Rows(index),RSSGROUPSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events for this table, raised from the On overrides
        ''' below.
        ''' </summary>
        Public Event RSSGROUPSRowChanging As RSSGROUPSRowChangeEventHandler
        
        Public Event RSSGROUPSRowChanged As RSSGROUPSRowChangeEventHandler
        
        Public Event RSSGROUPSRowDeleting As RSSGROUPSRowChangeEventHandler
        
        Public Event RSSGROUPSRowDeleted As RSSGROUPSRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing row, which must have come from this table's NewRow and not yet been
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRSSGROUPSRow(ByVal row As RSSGROUPSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The id is not a parameter because auto-increment supplies it. Only ParentID and
        ''' GroupTitle are given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRSSGROUPSRow(ByVal ParentID As Integer, ByVal GroupTitle As String) As RSSGROUPSRow 
            Dim rowRSSGROUPSRow As RSSGROUPSRow = CType(Me.NewRow,RSSGROUPSRow)
            ' Here id is first in column order, so Nothing sits in slot 0. On an empty table with
            ' default seed and step, the new row receives id 0.
            rowRSSGROUPSRow.ItemArray = New Object() {Nothing, ParentID, GroupTitle}
            Me.Rows.Add(rowRSSGROUPSRow)
            Return rowRSSGROUPSRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup on id. It returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As RSSGROUPSRow 
            Return CType(Me.Rows.Find(New Object() {id}),RSSGROUPSRow)
        End Function
        
        ''' <summary>
        ''' Yields untyped DataRow items from Rows, so callers cast each item to RSSGROUPSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema through CreateInstance and rebinds the clone's column fields. Rows are
        ''' not copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable 
            Dim cln As RSSGROUPSDataTable = CType(MyBase.Clone,RSSGROUPSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a fresh RSSGROUPSDataTable so that the base Clone and Copy stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable 
            Return New RSSGROUPSDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A missing name leaves the field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnGroupTitle = MyBase.Columns("GroupTitle")
        End Sub
        
        ''' <summary>
        ''' Defines id, ParentID and GroupTitle in that order and makes id the auto-increment
        ''' primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnGroupTitle = New Global.System.Data.DataColumn("GroupTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupTitle)
            ' True marks the key as primary, which FindByid requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' A GroupTitle over 200 characters is rejected when it is assigned.
            Me.columnGroupTitle.MaxLength = 200
        End Sub
        
        ''' <summary>
        ''' Creates a detached RSSGROUPSRow with an auto-assigned id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRSSGROUPSRow() As RSSGROUPSRow 
            Return CType(Me.NewRow,RSSGROUPSRow)
        End Function
        
        ''' <summary>
        ''' Makes the base NewRow return RSSGROUPSRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow 
            Return New RSSGROUPSRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base the row type to use for typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type 
            Return GetType(RSSGROUPSRow)
        End Function
        
        ''' <summary>
        ''' Runs the base logic, then raises the typed Changed event if anyone subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RSSGROUPSRowChangedEvent) Is Nothing) Then
                RaiseEvent RSSGROUPSRowChanged(Me, New RSSGROUPSRowChangeEvent(CType(e.Row,RSSGROUPSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed Changing event. A handler exception cancels the pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RSSGROUPSRowChangingEvent) Is Nothing) Then
                RaiseEvent RSSGROUPSRowChanging(Me, New RSSGROUPSRowChangeEvent(CType(e.Row,RSSGROUPSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed Deleted event, raised once the row is in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RSSGROUPSRowDeletedEvent) Is Nothing) Then
                RaiseEvent RSSGROUPSRowDeleted(Me, New RSSGROUPSRowChangeEvent(CType(e.Row,RSSGROUPSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed Deleting event, raised while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RSSGROUPSRowDeletingEvent) Is Nothing) Then
                RaiseEvent RSSGROUPSRowDeleting(Me, New RSSGROUPSRowChangeEvent(CType(e.Row,RSSGROUPSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection entirely rather than marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRSSGROUPSRow(ByVal row As RSSGROUPSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for RSSGROUPSDataTable. It has the same shape as the other tables'
        ''' providers, differing only in the fixed tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType 
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As iecloneDataSet = New iecloneDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed type name is the only part that differs from the other three table schema
            ' providers.
            attribute2.FixedValue = "RSSGROUPSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchProvidersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Auto-increment primary key of SearchProviders.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ProviderTitle column, capped at 250 characters.
        ''' </summary>
        Private columnProviderTitle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsDefault is a nullable Boolean. The table does not prevent several rows from being True
        ''' at once.
        ''' </summary>
        Private columnIsDefault As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ProviderURL column, with the same large cap as the RSSChannels Link column.
        ''' </summary>
        Private columnProviderURL As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table SearchProviders before building its four columns and key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SearchProviders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from a parsed table. Columns come later through Merge.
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
        ''' Restores the table from serialization info and rebinds its column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProviderTitleColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnProviderTitle
            End Get
        End Property
        
        ''' <summary>
        ''' Cached IsDefault column used by the SearchProvidersRow accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsDefaultColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnIsDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProviderURLColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnProviderURL
            End Get
        End Property
        
        ''' <summary>
        ''' Total rows held, including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer 
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexed typed access. It throws for an index outside zero to Count minus one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SearchProvidersRow 
            Get
                Return CType(Me.Rows(index),SearchProvidersRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed SearchProviders row events, raised after the base notifications.
        ''' </summary>
        Public Event SearchProvidersRowChanging As SearchProvidersRowChangeEventHandler
        
        Public Event SearchProvidersRowChanged As SearchProvidersRowChangeEventHandler
        
        Public Event SearchProvidersRowDeleting As SearchProvidersRowChangeEventHandler
        
        Public Event SearchProvidersRowDeleted As SearchProvidersRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table's NewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSearchProvidersRow(ByVal row As SearchProvidersRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The id is assigned automatically, while title, default flag and URL come from the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSearchProvidersRow(ByVal ProviderTitle As String, ByVal IsDefault As Boolean, ByVal ProviderURL As String) As SearchProvidersRow 
            Dim rowSearchProvidersRow As SearchProvidersRow = CType(Me.NewRow,SearchProvidersRow)
            ' Slot order is id, ProviderTitle, IsDefault, ProviderURL. The IsDefault slot receives
            ' a boxed Boolean, so a row added this way always has a non-null flag.
            rowSearchProvidersRow.ItemArray = New Object() {Nothing, ProviderTitle, IsDefault, ProviderURL}
            Me.Rows.Add(rowSearchProvidersRow)
            Return rowSearchProvidersRow
        End Function
        
        ''' <summary>
        ''' Finds a provider by its id primary key, or returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As SearchProvidersRow 
            Return CType(Me.Rows.Find(New Object() {id}),SearchProvidersRow)
        End Function
        
        ''' <summary>
        ''' Enumerates rows as untyped DataRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema into a new typed table and binds its columns. No rows are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable 
            Dim cln As SearchProvidersDataTable = CType(MyBase.Clone,SearchProvidersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance that the base cloning creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable 
            Return New SearchProvidersDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the four SearchProviders column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnProviderTitle = MyBase.Columns("ProviderTitle")
            Me.columnIsDefault = MyBase.Columns("IsDefault")
            Me.columnProviderURL = MyBase.Columns("ProviderURL")
        End Sub
        
        ''' <summary>
        ''' Builds the columns in slot order and makes id the auto-increment primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnProviderTitle = New Global.System.Data.DataColumn("ProviderTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProviderTitle)
            ' IsDefault is typed Boolean, so assigning a value that cannot be converted to Boolean
            ' fails.
            Me.columnIsDefault = New Global.System.Data.DataColumn("IsDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDefault)
            Me.columnProviderURL = New Global.System.Data.DataColumn("ProviderURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProviderURL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' Titles longer than 250 characters are rejected on assignment.
            Me.columnProviderTitle.MaxLength = 250
            ' URLs use the same large length cap as RSSChannels.Link.
            Me.columnProviderURL.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with its id already assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSearchProvidersRow() As SearchProvidersRow 
            Return CType(Me.NewRow,SearchProvidersRow)
        End Function
        
        ''' <summary>
        ''' Creates SearchProvidersRow objects for the base NewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow 
            Return New SearchProvidersRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares SearchProvidersRow as the element type for typed arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type 
            Return GetType(SearchProvidersRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, then the typed Changed event fires if handlers exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SearchProvidersRowChangedEvent) Is Nothing) Then
                RaiseEvent SearchProvidersRowChanged(Me, New SearchProvidersRowChangeEvent(CType(e.Row,SearchProvidersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed Changing event fires before the change. A throwing handler aborts the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SearchProvidersRowChangingEvent) Is Nothing) Then
                RaiseEvent SearchProvidersRowChanging(Me, New SearchProvidersRowChangeEvent(CType(e.Row,SearchProvidersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SearchProvidersRowDeletedEvent) Is Nothing) Then
                RaiseEvent SearchProvidersRowDeleted(Me, New SearchProvidersRowChangeEvent(CType(e.Row,SearchProvidersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SearchProvidersRowDeletingEvent) Is Nothing) Then
                RaiseEvent SearchProvidersRowDeleting(Me, New SearchProvidersRowChangeEvent(CType(e.Row,SearchProvidersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the table completely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSearchProvidersRow(ByVal row As SearchProvidersRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for SearchProvidersDataTable. It uses the same wildcard layout with its
        ''' own fixed type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType 
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As iecloneDataSet = New iecloneDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SearchProvidersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class readstyleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Auto-increment primary key of readstyle.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Style title column, capped at 250 characters.
        ''' </summary>
        Private columntitle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' color, size and font are each stored as strings capped at 50 characters. The code does
        ''' not parse them.
        ''' </summary>
        Private columncolor As Global.System.Data.DataColumn
        
        Private columnsize As Global.System.Data.DataColumn
        
        Private columnfont As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column named default. Because Default is a VB keyword, the row property is exposed as
        ''' _default.
        ''' </summary>
        Private columndefault As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table readstyle and builds its six columns inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "readstyle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies differing table-level settings from a parsed table. The copy has no columns until
        ''' Merge runs.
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
        ''' Restores readstyle from serialization info, then binds the six column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property titleColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columntitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colorColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columncolor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sizeColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fontColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columnfont
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached column for the default field. Its ColumnName is "default", while row
        ''' code refers to it as _default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property defaultColumn() As Global.System.Data.DataColumn 
            Get
                Return Me.columndefault
            End Get
        End Property
        
        ''' <summary>
        ''' Counts all rows, including those marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer 
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer. An index outside zero to Count minus one throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As readstyleRow 
            Get
                Return CType(Me.Rows(index),readstyleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed readstyle row events, raised after the base handlers.
        ''' </summary>
        Public Event readstyleRowChanging As readstyleRowChangeEventHandler
        
        Public Event readstyleRowChanged As readstyleRowChangeEventHandler
        
        Public Event readstyleRowDeleting As readstyleRowChangeEventHandler
        
        Public Event readstyleRowDeleted As readstyleRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table's NewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddreadstyleRow(ByVal row As readstyleRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameter _default is mapped to the default column. All style values are passed as
        ''' strings except the Boolean flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddreadstyleRow(ByVal title As String, ByVal color As String, ByVal size As String, ByVal font As String, ByVal _default As Boolean) As readstyleRow 
            Dim rowreadstyleRow As readstyleRow = CType(Me.NewRow,readstyleRow)
            ' Order is id, title, color, size, font, default. Nothing keeps the auto-increment id.
            ' With the default seed, the third row added to an empty table gets id 2.
            rowreadstyleRow.ItemArray = New Object() {Nothing, title, color, size, font, _default}
            Me.Rows.Add(rowreadstyleRow)
            Return rowreadstyleRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup by id. It returns Nothing when the id is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As readstyleRow 
            Return CType(Me.Rows.Find(New Object() {id}),readstyleRow)
        End Function
        
        ''' <summary>
        ''' Enumerates untyped rows from the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema into a new readstyleDataTable and binds the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable 
            Dim cln As readstyleDataTable = CType(MyBase.Clone,readstyleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives base cloning a typed readstyleDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable 
            Return New readstyleDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all six column fields. The default column is found by its ColumnName "default".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntitle = MyBase.Columns("title")
            Me.columncolor = MyBase.Columns("color")
            Me.columnsize = MyBase.Columns("size")
            Me.columnfont = MyBase.Columns("font")
            Me.columndefault = MyBase.Columns("default")
        End Sub
        
        ''' <summary>
        ''' Builds the six columns, records the keyword-safe property name for default, and sets the
        ''' key and length caps.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntitle = New Global.System.Data.DataColumn("title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitle)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columnsize = New Global.System.Data.DataColumn("size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsize)
            Me.columnfont = New Global.System.Data.DataColumn("font", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfont)
            Me.columndefault = New Global.System.Data.DataColumn("default", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record that the default column's row property is named
            ' _default while the column keeps its plain name.
            Me.columndefault.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_default")
            Me.columndefault.ExtendedProperties.Add("Generator_UserColumnName", "default")
            MyBase.Columns.Add(Me.columndefault)
            ' Primary key on id, required by FindByid.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' title allows up to 250 characters, and a longer value throws on assignment.
            Me.columntitle.MaxLength = 250
            ' color, size and font each reject strings longer than 50 characters.
            Me.columncolor.MaxLength = 50
            Me.columnsize.MaxLength = 50
            Me.columnfont.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Creates a detached readstyleRow with its id pre-assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewreadstyleRow() As readstyleRow 
            Return CType(Me.NewRow,readstyleRow)
        End Function
        
        ''' <summary>
        ''' Makes the base NewRow produce readstyleRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow 
            Return New readstyleRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the typed row class for arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type 
            Return GetType(readstyleRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first, then the typed Changed event fires if subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.readstyleRowChangedEvent) Is Nothing) Then
                RaiseEvent readstyleRowChanged(Me, New readstyleRowChangeEvent(CType(e.Row,readstyleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed Changing event. A handler can throw to stop the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.readstyleRowChangingEvent) Is Nothing) Then
                RaiseEvent readstyleRowChanging(Me, New readstyleRowChangeEvent(CType(e.Row,readstyleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed Deleted event, raised after deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.readstyleRowDeletedEvent) Is Nothing) Then
                RaiseEvent readstyleRowDeleted(Me, New readstyleRowChangeEvent(CType(e.Row,readstyleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed Deleting event, raised while values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.readstyleRowDeletingEvent) Is Nothing) Then
                RaiseEvent readstyleRowDeleting(Me, New readstyleRowChangeEvent(CType(e.Row,readstyleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection entirely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovereadstyleRow(ByVal row As readstyleRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for readstyleDataTable, with the same structure as the other tables and
        ''' its own fixed type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType 
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As iecloneDataSet = New iecloneDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "readstyleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RSSChannelsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached at construction. Accessors reach their columns through it
        ''' rather than by name.
        ''' </summary>
        Private tableRSSChannels As RSSChannelsDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder. At that point Me.Table is
        ''' already an RSSChannelsDataTable, so the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRSSChannels = CType(Me.Table,RSSChannelsDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull GroupID fails the Integer cast. The InvalidCastException is rethrown as
        ''' a StrongTypingException naming the table and column, so callers should test
        ''' IsGroupIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupID() As Integer 
            Get
                Try 
                    Return CType(Me(Me.tableRSSChannels.GroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""RSSChannels""中列""GroupID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                ' Setting goes through the row indexer, so type conversion, change events and
                ' constraint checks all apply.
                Me(Me.tableRSSChannels.GroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' id needs no DBNull handling because the column is non-null and auto-assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer 
            Get
                Return CType(Me(Me.tableRSSChannels.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRSSChannels.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the title string. A DBNull value raises a StrongTypingException instead of
        ''' returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChannelTitle() As String 
            Get
                Try 
                    Return CType(Me(Me.tableRSSChannels.ChannelTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""RSSChannels""中列""ChannelTitle""的值为 DBNull。", e)
                End Try
            End Get
            Set
                ' Assigning a title over the column's 200-character cap throws.
                Me(Me.tableRSSChannels.ChannelTitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Link getter with the same DBNull-to-StrongTypingException translation as the other
        ''' nullable getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Link() As String 
            Get
                Try 
                    Return CType(Me(Me.tableRSSChannels.LinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""RSSChannels""中列""Link""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableRSSChannels.LinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the stored value for DBNull. Call this before the GroupID getter, which throws on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupIDNull() As Boolean 
            Return Me.IsNull(Me.tableRSSChannels.GroupIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull. The typed GroupID getter will then throw until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupIDNull()
            Me(Me.tableRSSChannels.GroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ChannelTitle holds DBNull, in which case the ChannelTitle getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChannelTitleNull() As Boolean 
            Return Me.IsNull(Me.tableRSSChannels.ChannelTitleColumn)
        End Function
        
        ''' <summary>
        ''' Clears ChannelTitle to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChannelTitleNull()
            Me(Me.tableRSSChannels.ChannelTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Link is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkNull() As Boolean 
            Return Me.IsNull(Me.tableRSSChannels.LinkColumn)
        End Function
        
        ''' <summary>
        ''' Clears Link to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkNull()
            Me(Me.tableRSSChannels.LinkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RSSGROUPSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning RSSGROUPS table, cached when the row is built.
        ''' </summary>
        Private tableRSSGROUPS As RSSGROUPSDataTable
        
        ''' <summary>
        ''' Called only by RSSGROUPSDataTable.NewRowFromBuilder, so the cast to the typed table
        ''' holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRSSGROUPS = CType(Me.Table,RSSGROUPSDataTable)
        End Sub
        
        ''' <summary>
        ''' Auto-assigned, non-null key, so the getter casts without a DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer 
            Get
                Return CType(Me(Me.tableRSSGROUPS.idColumn),Integer)
            End Get
            Set
                Me(Me.tableRSSGROUPS.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull ParentID cannot become an Integer, so the getter rethrows as a
        ''' StrongTypingException. Use IsParentIDNull to test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentID() As Integer 
            Get
                Try 
                    Return CType(Me(Me.tableRSSGROUPS.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""RSSGROUPS""中列""ParentID""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableRSSGROUPS.ParentIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GroupTitle getter. A DBNull value surfaces as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupTitle() As String 
            Get
                Try 
                    Return CType(Me(Me.tableRSSGROUPS.GroupTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""RSSGROUPS""中列""GroupTitle""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableRSSGROUPS.GroupTitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when ParentID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParentIDNull() As Boolean 
            Return Me.IsNull(Me.tableRSSGROUPS.ParentIDColumn)
        End Function
        
        ''' <summary>
        ''' Sets ParentID to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParentIDNull()
            Me(Me.tableRSSGROUPS.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when GroupTitle holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupTitleNull() As Boolean 
            Return Me.IsNull(Me.tableRSSGROUPS.GroupTitleColumn)
        End Function
        
        ''' <summary>
        ''' Sets GroupTitle to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupTitleNull()
            Me(Me.tableRSSGROUPS.GroupTitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SearchProvidersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached SearchProviders table used by each accessor.
        ''' </summary>
        Private tableSearchProviders As SearchProvidersDataTable
        
        ''' <summary>
        ''' Built by SearchProvidersDataTable.NewRowFromBuilder, so the owning table is always the
        ''' typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSearchProviders = CType(Me.Table,SearchProvidersDataTable)
        End Sub
        
        ''' <summary>
        ''' Non-null auto-increment key, read with a plain cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer 
            Get
                Return CType(Me(Me.tableSearchProviders.idColumn),Integer)
            End Get
            Set
                Me(Me.tableSearchProviders.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProviderTitle getter. DBNull is turned into a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProviderTitle() As String 
            Get
                Try 
                    Return CType(Me(Me.tableSearchProviders.ProviderTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SearchProviders""中列""ProviderTitle""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchProviders.ProviderTitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean cannot hold DBNull, so a missing flag throws a StrongTypingException. A row
        ''' created by NewSearchProvidersRow and filled field by field can hit this if IsDefault is
        ''' never set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDefault() As Boolean 
            Get
                Try 
                    Return CType(Me(Me.tableSearchProviders.IsDefaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SearchProviders""中列""IsDefault""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchProviders.IsDefaultColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProviderURL getter, with the same DBNull translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProviderURL() As String 
            Get
                Try 
                    Return CType(Me(Me.tableSearchProviders.ProviderURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""SearchProviders""中列""ProviderURL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSearchProviders.ProviderURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when ProviderTitle is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProviderTitleNull() As Boolean 
            Return Me.IsNull(Me.tableSearchProviders.ProviderTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProviderTitleNull()
            Me(Me.tableSearchProviders.ProviderTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading IsDefault, whose getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsDefaultNull() As Boolean 
            Return Me.IsNull(Me.tableSearchProviders.IsDefaultColumn)
        End Function
        
        ''' <summary>
        ''' Clears the flag to DBNull, which is a third state distinct from True and False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsDefaultNull()
            Me(Me.tableSearchProviders.IsDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ProviderURL is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProviderURLNull() As Boolean 
            Return Me.IsNull(Me.tableSearchProviders.ProviderURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProviderURLNull()
            Me(Me.tableSearchProviders.ProviderURLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class readstyleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached readstyle table for column access.
        ''' </summary>
        Private tablereadstyle As readstyleDataTable
        
        ''' <summary>
        ''' Constructed only through readstyleDataTable.NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablereadstyle = CType(Me.Table,readstyleDataTable)
        End Sub
        
        ''' <summary>
        ''' Non-null auto-increment key, read without a guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer 
            Get
                Return CType(Me(Me.tablereadstyle.idColumn),Integer)
            End Get
            Set
                Me(Me.tablereadstyle.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' title getter, which throws a StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property title() As String 
            Get
                Try 
                    Return CType(Me(Me.tablereadstyle.titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""readstyle""中列""title""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablereadstyle.titleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' color is returned as the stored string, unparsed. DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property color() As String 
            Get
                Try 
                    Return CType(Me(Me.tablereadstyle.colorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""readstyle""中列""color""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablereadstyle.colorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' size is also kept as a string. DBNull throws a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property size() As String 
            Get
                Try 
                    Return CType(Me(Me.tablereadstyle.sizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""readstyle""中列""size""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablereadstyle.sizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' font getter, which throws on DBNull like the other style fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property font() As String 
            Get
                Try 
                    Return CType(Me(Me.tablereadstyle.fontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""readstyle""中列""font""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablereadstyle.fontColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the column named default under the keyword-safe name _default. A DBNull flag
        ''' throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _default() As Boolean 
            Get
                Try 
                    Return CType(Me(Me.tablereadstyle.defaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""readstyle""中列""default""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablereadstyle.defaultColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when title is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstitleNull() As Boolean 
            Return Me.IsNull(Me.tablereadstyle.titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettitleNull()
            Me(Me.tablereadstyle.titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when color is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolorNull() As Boolean 
            Return Me.IsNull(Me.tablereadstyle.colorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolorNull()
            Me(Me.tablereadstyle.colorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when size is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssizeNull() As Boolean 
            Return Me.IsNull(Me.tablereadstyle.sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsizeNull()
            Me(Me.tablereadstyle.sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when font is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfontNull() As Boolean 
            Return Me.IsNull(Me.tablereadstyle.fontColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfontNull()
            Me(Me.tablereadstyle.fontColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the default column for DBNull. Call it before reading _default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_defaultNull() As Boolean 
            Return Me.IsNull(Me.tablereadstyle.defaultColumn)
        End Function
        
        ''' <summary>
        ''' Sets the default column to DBNull, leaving the flag neither True nor False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_defaultNull()
            Me(Me.tablereadstyle.defaultColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RSSChannelsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that triggered the event, exactly as passed by the table's On override.
        ''' </summary>
        Private eventRow As RSSChannelsRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On overrides only when a handler is attached. It simply captures
        ''' the row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RSSChannelsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RSSChannelsRow 
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which kind of change produced the event.
        ''' </summary>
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
    Public Class RSSGROUPSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row affected by an RSSGROUPS change.
        ''' </summary>
        Private eventRow As RSSGROUPSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the RSSGROUPS row and action for one event call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RSSGROUPSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RSSGROUPSRow 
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
    Public Class SearchProvidersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row affected by a SearchProviders change.
        ''' </summary>
        Private eventRow As SearchProvidersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the SearchProviders row and action passed from the table's On overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SearchProvidersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SearchProvidersRow 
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
    Public Class readstyleRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row affected by a readstyle change.
        ''' </summary>
        Private eventRow As readstyleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the readstyle row and the action for handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As readstyleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As readstyleRow 
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action that raised this readstyle event, as reported by the base event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction 
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
