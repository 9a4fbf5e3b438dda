' Holds a strongly typed in-memory DataSet with three independent tables: filtro (three string
' columns, unique on nombre_campo), expedientes (twenty-four columns of ids, texts, dates and one
' decimal) and expedientestareas (seventeen columns, unique on id_expedientetarea); no relations
' join them. The outer class builds all three tables when constructed and caches typed references
' to them in private fields. InitVars refreshes those fields after binary or XML deserialization,
' cloning, XML reading, or removal of a table from the Tables collection. Each nested table class
' likewise caches its DataColumn objects, which its nested row class reads through typed
' properties that turn DBNull into StrongTypingException. Option Compare Text makes the = and <>
' string comparisons in this file ignore case.
Option Compare Text

''' <summary>
''' The XmlSchemaProvider attribute makes XML serialization call the shared GetTypedDataSetSchema
''' function to describe this type, and XmlRoot fixes the root element name to match DataSetName set
''' in InitClass.
''' </summary>
<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("dsTareas"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class dsTareas
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the table named filtro inside MyBase.Tables. InitClass sets it and InitVars
    ''' re-reads it by name; it is Nothing whenever no table with that name exists, for example
    ''' after it has been removed.
    ''' </summary>
    Private tablefiltro As filtroDataTable
    
    ''' <summary>
    ''' Typed handle on the expedientes table. It follows the same lifecycle as tablefiltro and is
    ''' read by the expedientes property.
    ''' </summary>
    Private tableexpedientes As expedientesDataTable
    
    ''' <summary>
    ''' Typed handle on the expedientestareas table. It is kept in step with MyBase.Tables by
    ''' InitVars, the same way as the other two table fields.
    ''' </summary>
    Private tableexpedientestareas As expedientestareasDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns that again, and Clone copies it explicitly because it lives
    ''' outside the table schema.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Runs the base DataSet constructor, which leaves no tables in place, so InitClass below
        ' is what creates the three typed tables.
        MyBase.New
        ' BeginInit and EndInit bracket the schema building in InitClass so the tables, columns
        ' and constraints are set up as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the three tables, so those
        ' initial additions never reach SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Table removals and relation removals both route to SchemaChanged, which re-syncs the
        ' cached table fields through InitVars.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Deserialization constructor. Passing false tells the base class not to build the schema
        ' from info itself, so this constructor chooses how the schema is restored.
        MyBase.New(info, context, false)
        ' In binary form the tables come back as their own typed classes, and each typed table's
        ' deserialization constructor already runs its own InitVars. That is why only the outer
        ' fields are refreshed here, with initTable False.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The binary path returns early, so the schema-string handling and the
            ' GetSerializationData call below run only for the XML-based format.
            Return
        End If
        ' The schema travels as an XSD string stored under the key "XmlSchema" in the
        ' serialization info; both branches below parse it from that string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a throwaway untyped DataSet so that
        ' each known table can be replaced by its typed class before the data arrives.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Each table is wrapped only if the incoming schema actually contains it. A missing
            ' name simply leaves no typed table, and InitVars later sets the matching field to
            ' Nothing.
            If (Not (ds.Tables("filtro")) Is Nothing) Then
                ' The Friend copy constructor copies only table-level settings such as name,
                ' locale, namespace, prefix and capacity, and no columns. The empty typed table
                ' gets its columns from the Merge call further down.
                MyBase.Tables.Add(New filtroDataTable(ds.Tables("filtro")))
            End If
            If (Not (ds.Tables("expedientes")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesDataTable(ds.Tables("expedientes")))
            End If
            If (Not (ds.Tables("expedientestareas")) Is Nothing) Then
                MyBase.Tables.Add(New expedientestareasDataTable(ds.Tables("expedientestareas")))
            End If
            ' The DataSet-level settings are copied from the parsed schema before merging, so the
            ' merged tables are evaluated under the incoming CaseSensitive, Locale and
            ' EnforceConstraints values.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add fills the still-empty typed tables with the
            ' parsed columns and constraints. It also adds, as plain DataTables, any tables whose
            ' names are not one of the three typed ones.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Calls InitVars with initTable True, so each typed table binds its column fields to
            ' the columns that Merge just added.
            Me.InitVars
        Else
            ' Without an included schema, the XSD string is read straight into this instance
            ' instead of going through the untyped copy.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists in either branch, because the data must
        ' land in columns that are already defined.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, so none of the table additions made during deserialization
        ' trigger SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed filtro table, not a fresh lookup, so it reflects the latest
    ''' InitVars call. It can be Nothing if a deserialized schema had no filtro table. It is hidden
    ''' from the property browser while its content stays designer-serializable.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property filtro() As filtroDataTable
        Get
            Return Me.tablefiltro
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached typed expedientes table. Like filtro, this is whatever InitClass or the
    ''' last InitVars stored, and Nothing when that table is absent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientes() As expedientesDataTable
        Get
            Return Me.tableexpedientes
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached typed expedientestareas table. It is the table whose rows carry the
    ''' unique id_expedientetarea key.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientestareas() As expedientestareasDataTable
        Get
            Return Me.tableexpedientestareas
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode is kept in this class's own field and shown in the designer. The base
    ''' serialization reads it to decide whether serialized output carries the XSD alongside the
    ''' data, which is what the deserialization constructor and ReadXmlSerializable later check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    ''' Shadows the base Tables only to hide it from designer serialization; it returns the same
    ''' collection as MyBase.Tables, so the typed table properties and this collection always refer
    ''' to the same objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows Relations for the same designer-hiding reason as Tables; the collection is empty
    ''' because InitClass defines no relations.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base class calls this hook when it needs the typed schema rebuilt. It repeats the
    ''' BeginInit/InitClass/EndInit sequence of the parameterless constructor, but does not attach
    ''' the SchemaChanged handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a schema-only copy typed as dsTareas.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The cast succeeds because the base Clone builds an instance of this same runtime type.
        Dim cln As dsTareas = CType(MyBase.Clone,dsTareas)
        ' Re-reads the table fields by name from the clone's own Tables collection, so the clone's
        ' typed properties point at its tables rather than at this instance's.
        cln.InitVars
        ' The serialization mode is a plain field rather than part of the schema, so it is copied
        ' by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False stops the designer from persisting the Tables collection; the tables are
    ''' rebuilt by InitClass instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False stops the designer from persisting Relations; there are none to persist.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the DataSet from XML through the IXmlSerializable path. It mirrors the deserialization
    ''' constructor, except that the incoming XML carries the data as well as the schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' The mode is detected from the reader's content, not from this instance's
        ' SchemaSerializationMode field.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the three tables created by InitClass. Without it, adding typed tables
            ' with the same names below would fail because a DataSet cannot hold two tables with
            ' one name.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Unlike the constructor, which reads only the XSD, this reads schema and rows
            ' together into the untyped DataSet, so the Merge below also brings the rows in.
            ds.ReadXml(reader)
            ' Only tables present in the incoming XML get a typed wrapper; absent ones leave their
            ' cached field Nothing after InitVars.
            If (Not (ds.Tables("filtro")) Is Nothing) Then
                MyBase.Tables.Add(New filtroDataTable(ds.Tables("filtro")))
            End If
            If (Not (ds.Tables("expedientes")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesDataTable(ds.Tables("expedientes")))
            End If
            If (Not (ds.Tables("expedientestareas")) Is Nothing) Then
                MyBase.Tables.Add(New expedientestareasDataTable(ds.Tables("expedientestareas")))
            End If
            ' DataSet-level settings come from the XML before merging, just as in the
            ' deserialization constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merges the columns, constraints and rows of the parsed DataSet into the typed
            ' tables. preserveChanges False means incoming values take precedence for matching
            ' rows.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Binds the outer table fields and every typed table's column fields to the merged
            ' structure.
            Me.InitVars
        Else
            ' Without an included schema, the XML is read into the existing typed tables, which
            ' keep the columns InitClass created.
            Me.ReadXml(reader)
            ' Refreshes the table fields after ReadXml, because ReadXml may have added or changed
            ' tables.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XmlSchema object that describes this DataSet. Both schema-provider functions
    ''' use it to register or compare schemas.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The XSD is written into memory first, because WriteXmlSchema produces text and the
        ' caller needs a parsed XmlSchema object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to 0 is required; otherwise XmlSchema.Read would start at the end of the
        ' written bytes and find nothing to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for the full refresh that also rebinds each table's column fields. The
    ''' deserialization constructor, ReadXmlSerializable, Clone and SchemaChanged all use it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the three table fields by name from MyBase.Tables. When initTable is True it also
    ''' asks each found table to rebind its columns. It is Friend so the nested classes and the rest
    ''' of the assembly can trigger the same refresh.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Lookup by name returns Nothing for a missing table. CType then throws
        ' InvalidCastException only if a table named filtro exists but is a plain DataTable
        ' instead of filtroDataTable.
        Me.tablefiltro = CType(MyBase.Tables("filtro"),filtroDataTable)
        ' False is passed only from the binary deserialization path, where each typed table has
        ' already run InitVars in its own deserialization constructor.
        If (initTable = true) Then
            ' The Nothing guard is needed because a deserialized schema may lack this table, and
            ' calling InitVars on Nothing would throw.
            If (Not (Me.tablefiltro) Is Nothing) Then
                Me.tablefiltro.InitVars
            End If
        End If
        ' Same lookup-and-cast as for filtro, applied to the expedientes table name.
        Me.tableexpedientes = CType(MyBase.Tables("expedientes"),expedientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientes) Is Nothing) Then
                Me.tableexpedientes.InitVars
            End If
        End If
        ' Same lookup-and-cast for expedientestareas; after this call, all three fields match
        ' MyBase.Tables exactly.
        Me.tableexpedientestareas = CType(MyBase.Tables("expedientestareas"),expedientestareasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientestareas) Is Nothing) Then
                Me.tableexpedientestareas.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the complete typed schema from scratch: DataSet identity, namespace, constraint
    ''' enforcement, and the three tables in a fixed order. The parameterless constructor and
    ''' InitializeDerivedDataSet both call it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName matches the XmlRoot attribute on the class, so XML written by WriteXml uses
        ' this as its root element name.
        Me.DataSetName = "dsTareas"
        Me.Prefix = ""
        ' This namespace string is reused as the XmlSchemaAny namespace in GetTypedDataSetSchema
        ' and as the fixed "namespace" attribute value in each GetTypedTableSchema.
        Me.Namespace = "http://tempuri.org/dsTareas.xsd"
        ' EnforceConstraints True makes the unique constraints on filtro.nombre_campo and
        ' expedientestareas.id_expedientetarea reject duplicates as soon as rows are added or
        ' edited.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created with its parameterless constructor, which runs that table's own
        ' InitClass, so the columns exist before the table joins the DataSet.
        Me.tablefiltro = New filtroDataTable()
        ' Add order fixes the indexes in MyBase.Tables: filtro at 0, expedientes at 1 and
        ' expedientestareas at 2.
        MyBase.Tables.Add(Me.tablefiltro)
        Me.tableexpedientes = New expedientesDataTable()
        MyBase.Tables.Add(Me.tableexpedientes)
        Me.tableexpedientestareas = New expedientestareasDataTable()
        MyBase.Tables.Add(Me.tableexpedientestareas)
    End Sub
    
    ''' <summary>
    ''' The designer finds this method by the ShouldSerialize-plus-property-name convention.
    ''' Returning False keeps it from persisting the filtro property's content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializefiltro() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same designer convention for the expedientes property; the table is never persisted by the
    ''' designer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeexpedientes() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same designer convention for the expedientestareas property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeexpedientestareas() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the cached table fields valid after tables or relations are removed from the
    ''' collections. Adds and refreshes are ignored, and the fields are updated for those only when
    ''' InitVars is called elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' On Remove, InitVars looks every table up again by name, so the field of a removed table
        ' becomes Nothing instead of pointing at a table that is no longer in the DataSet.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class attribute. It returns a complex type whose content is any
    ''' element from this DataSet's namespace, and it adds the DataSet's XSD to xs unless an
    ''' identical copy is already registered under the same target namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A full dsTareas is built only to read its Namespace and serialize its schema; this runs
        ' the normal constructor and InitClass.
        Dim ds As dsTareas = New dsTareas()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard element stands in for the whole DataSet body; the real structure is
        ' described by dsSchema, which is added to xs below.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Contains gives a cheap first check. When no schema is registered for this target
        ' namespace, the byte comparison is skipped and dsSchema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' Serializes this DataSet's schema once into s1, so each candidate already in xs
                ' can be compared with it byte by byte.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are candidates for being
                ' the same schema.
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2, so each candidate is written into a clean stream
                    ' and not appended after the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different length cannot be identical, so the byte loop runs only
                    ' for equal lengths. For example, 1200 bytes against 1180 is skipped at once.
                    If (s1.Length = s2.Length) Then
                        ' Both positions are rewound, because writing left them at the end of the
                        ' streams.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances through both streams in step and stops at the first differing
                        ' byte. With 1200-byte streams that first differ at index 40, s1 stops at
                        ' position 41, not 1200.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Only a comparison that carried s1 all the way to its length counts as a
                        ' match. The type is then returned without adding a second copy of the
                        ' schema to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams whether the loop returned early,
                ' finished, or threw.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema shares the namespace or none compared equal, so this DataSet's
        ' XSD is registered for the caller.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four filtro row events; the event argument carries the typed row
    ''' and the DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub filtroRowChangeEventHandler(ByVal sender As Object, ByVal e As filtroRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the expedientes row events, with an expedientesRowChangeEvent
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub expedientesRowChangeEventHandler(ByVal sender As Object, ByVal e As expedientesRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the expedientestareas row events, with an
    ''' expedientestareasRowChangeEvent argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub expedientestareasRowChangeEventHandler(ByVal sender As Object, ByVal e As expedientestareasRowChangeEvent)
    
    ''' <summary>
    ''' Typed table of three string columns: nombre_campo, valor_campo and tipo_campo.
    ''' TypedTableBase(Of filtroRow) lets callers enumerate rows as filtroRow. A unique constraint
    ''' on nombre_campo allows at most one row per name.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class filtroDataTable
        Inherits System.Data.TypedTableBase(Of filtroRow)
        
        ''' <summary>
        ''' Cached DataColumn handles. InitClass creates them and InitVars re-reads them by name;
        ''' filtroRow reads values through them.
        ''' </summary>
        Private columnnombre_campo As System.Data.DataColumn
        
        Private columnvalor_campo As System.Data.DataColumn
        
        Private columntipo_campo As System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a standalone filtro table with its columns and unique constraint. The name is
        ''' set before InitClass, so the table is identified as filtro from the start.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "filtro"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when wrapping a table parsed from XML. It copies table-level
        ''' settings only, leaves the column list empty for a later Merge, and requires
        ''' table.DataSet to be set, because it reads the owning DataSet's values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the source's DataSet. A table
            ' that just inherited its DataSet's setting goes on inheriting from whichever DataSet
            ' it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their name strings, for example "es-AR" against "es-ES".
            ' Option Compare Text makes this comparison ignore letter case.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Under Option Compare Text, namespaces that differ only in letter case count as equal
            ' and are not copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor. The base restores columns and rows from info, and
        ''' InitVars then binds the column fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached nombre_campo column. It is a String column and the only column
        ''' covered by this table's unique constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombre_campoColumn() As System.Data.DataColumn
            Get
                Return Me.columnnombre_campo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached valor_campo String column, which has no constraint; duplicates and
        ''' DBNull are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valor_campoColumn() As System.Data.DataColumn
            Get
                Return Me.columnvalor_campo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached tipo_campo String column, which has no constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_campoColumn() As System.Data.DataColumn
            Get
                Return Me.columntipo_campo
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position in Rows, so positions shift after removals. An
        ''' index outside 0 to Count-1 throws. The cast cannot fail because NewRowFromBuilder
        ''' creates only filtroRow instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As filtroRow
            Get
                Return CType(Me.Rows(index),filtroRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handler runs, before a change to a filtro row
        ''' is committed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event filtroRowChanging As filtroRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base handler runs, once a filtro row change has been
        ''' applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event filtroRowChanged As filtroRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a filtro row is marked Deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event filtroRowDeleting As filtroRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once a filtro row has been marked Deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event filtroRowDeleted As filtroRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewfiltroRow. A row already attached to another table is
        ''' rejected, and a duplicate nombre_campo fails the unique constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddfiltroRow(ByVal row As filtroRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. It returns the attached row so the caller can
        ''' keep editing it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddfiltroRow(ByVal nombre_campo As String, ByVal valor_campo As String, ByVal tipo_campo As String) As filtroRow
            Dim rowfiltroRow As filtroRow = CType(Me.NewRow,filtroRow)
            ' The array order must follow the column order from InitClass. For example,
            ' AddfiltroRow("estado", "2", "int") stores "estado" in nombre_campo, "2" in
            ' valor_campo and "int" in tipo_campo.
            Dim columnValuesArray() As Object = New Object() {nombre_campo, valor_campo, tipo_campo}
            ' A Nothing element in ItemArray leaves that column at its default value, which is
            ' DBNull here because InitClass sets no DefaultValue.
            rowfiltroRow.ItemArray = columnValuesArray
            ' The unique check on nombre_campo happens here. Because the DataSet is not
            ' case-sensitive by default, "Estado" and "estado" count as the same value and the
            ' second Add throws.
            Me.Rows.Add(rowfiltroRow)
            Return rowfiltroRow
        End Function
        
        ''' <summary>
        ''' Returns a schema-only copy of this table as a filtroDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As filtroDataTable = CType(MyBase.Clone,filtroDataTable)
            ' Re-reads the column fields by name from the clone, so its typed accessors use its
            ' own columns and not this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base class uses when it needs a new empty table of the same type, as during
        ''' cloning.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New filtroDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the three column fields by name after the table's columns were rebuilt from
        ''' outside. Any column missing from Columns leaves its field Nothing, and the filtroRow
        ''' accessors for it then fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnombre_campo = MyBase.Columns("nombre_campo")
            Me.columnvalor_campo = MyBase.Columns("valor_campo")
            Me.columntipo_campo = MyBase.Columns("tipo_campo")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: three String columns in the order the value-taking AddfiltroRow
        ''' expects, followed by the unique constraint on nombre_campo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column a child element of the row element when
            ' written as XML.
            Me.columnnombre_campo = New System.Data.DataColumn("nombre_campo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_campo)
            Me.columnvalor_campo = New System.Data.DataColumn("valor_campo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_campo)
            Me.columntipo_campo = New System.Data.DataColumn("tipo_campo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_campo)
            ' The constraint is named "filtroexpedientesKey1". The False argument makes it a plain
            ' unique constraint, not the primary key, so the table has no primary key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("filtroexpedientesKey1", New System.Data.DataColumn() {Me.columnnombre_campo}, false))
            ' Unique = True describes the same rule as the constraint just added, keeping the
            ' column's flag in line with it.
            Me.columnnombre_campo.Unique = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema and every column at DBNull. It joins the
        ''' table only through AddfiltroRow or Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewfiltroRow() As filtroRow
            Return CType(Me.NewRow,filtroRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow build filtroRow objects. This is why casting rows from this table to
        ''' filtroRow always succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New filtroRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type of this table, so it matches NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(filtroRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the untyped RowChanged event run before
        ''' filtroRowChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent filtroRowChanged(Me, New filtroRowChangeEvent(CType(e.Row,filtroRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base call runs first, so untyped RowChanging handlers see the pending change before
        ''' filtroRowChanging handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent filtroRowChanging(Me, New filtroRowChangeEvent(CType(e.Row,filtroRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is in the Deleted state, so handlers cannot read its
        ''' current values through the typed properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent filtroRowDeleted(Me, New filtroRowChangeEvent(CType(e.Row,filtroRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still readable, before it is marked Deleted; this is the last
        ''' point where handlers can read its values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent filtroRowDeleting(Me, New filtroRowChangeEvent(CType(e.Row,filtroRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so no Deleted row remains
        ''' to be sent to a data source.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovefiltroRow(ByVal row As filtroRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for a filtro table serialized on its own. It describes the content as an
        ''' optional run of XML Schema elements followed by one diffgram element. It also registers
        ''' the whole DataSet schema in xs unless an identical one is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTareas = New dsTareas()
            ' The first wildcard stands for the inline XSD. MinOccurs 0 and MaxOccurs
            ' Decimal.MaxValue let the schema part be absent or repeated.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching schema is known.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard is the required diffgram part that carries the rows: exactly
            ' one, since MinOccurs is 1 and MaxOccurs keeps its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" attribute takes the DataSet's namespace from the dsTareas
            ' instance built above, so it always equals the value InitClass assigns.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed "tableTypeName" attribute names this class; it has to match the class name
            ' exactly for a reader to identify the table type.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "filtroDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on the logic matches GetTypedDataSetSchema: serialize the DataSet schema
            ' and skip registration if xs already holds a byte-identical copy under the same
            ' namespace.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears the candidate buffer before writing the next registered schema
                        ' into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a candidate without comparing bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte. Only a run that leaves s1 at its
                            ' full length counts as an existing copy.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both buffers are closed whatever the comparison outcome.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Registers the DataSet schema when no identical copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class expedientesDataTable
        Inherits System.Data.TypedTableBase(Of expedientesRow)
        
        ''' <summary>
        ''' Cached DataColumn handles for all twenty-four columns. InitClass sets them in column
        ''' order and InitVars re-reads them by name; expedientesRow reads and writes through them.
        ''' </summary>
        Private columnid_expediente As System.Data.DataColumn
        
        Private columnid_estado As System.Data.DataColumn
        
        Private columnid_tipoproceso As System.Data.DataColumn
        
        Private columnid_tipoexpediente As System.Data.DataColumn
        
        Private columnid_usuario As System.Data.DataColumn
        
        Private columnautos As System.Data.DataColumn
        
        Private columnfecha_inicio As System.Data.DataColumn
        
        Private columnfecha_fin As System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for the aud_fec_modif Date column, which has the same accessor and null-helper
        ''' pattern as the other two Date columns.
        ''' </summary>
        Private columnaud_fec_modif As System.Data.DataColumn
        
        Private columnobservaciones As System.Data.DataColumn
        
        Private columnseccion As System.Data.DataColumn
        
        Private columnnumero As System.Data.DataColumn
        
        Private columnfichero As System.Data.DataColumn
        
        Private columncarpeta As System.Data.DataColumn
        
        Private columnobsubicacion As System.Data.DataColumn
        
        Private columnestado As System.Data.DataColumn
        
        Private columntipoproceso As System.Data.DataColumn
        
        Private columntipoexpediente As System.Data.DataColumn
        
        Private columnnombre_apellido As System.Data.DataColumn
        
        Private columnacceso As System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for saldodeudor, the only Decimal column in the DataSet.
        ''' </summary>
        Private columnsaldodeudor As System.Data.DataColumn
        
        Private columnactuacionesavencer As System.Data.DataColumn
        
        Private columnnotasnoprivadas As System.Data.DataColumn
        
        Private columnnotasprivadas As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Creates a standalone expedientes table with its twenty-four columns. The table has
            ' no constraints, so any column, including id_expediente, may repeat across rows.
            MyBase.New
            Me.TableName = "expedientes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source DataSet's value;
            ' otherwise the table keeps inheriting from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale names are compared case-insensitively because of Option Compare Text.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since the DataSet provides no
            ' inherited value for them to compare against.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Binary deserialization constructor. The base restores the structure and rows, and
            ' InitVars then binds the twenty-four column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the Integer column id_expediente. Nothing in this table enforces uniqueness on
        ''' it, so two rows may share an id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_expedienteColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_expediente
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_estado, which sits alongside the String column estado.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_estadoColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_estado
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_tipoproceso, which sits alongside the String column
        ''' tipoproceso.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipoprocesoColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_tipoproceso
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_tipoexpediente, which sits alongside the String column
        ''' tipoexpediente.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipoexpedienteColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_tipoexpediente
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_usuario.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_usuarioColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_usuario
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column autos.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property autosColumn() As System.Data.DataColumn
            Get
                Return Me.columnautos
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column fecha_inicio; rows that leave it unset hold DBNull, which the
        ''' typed getter turns into StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_inicioColumn() As System.Data.DataColumn
            Get
                Return Me.columnfecha_inicio
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column fecha_fin, which may be DBNull independently of fecha_inicio.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_finColumn() As System.Data.DataColumn
            Get
                Return Me.columnfecha_fin
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column aud_fec_modif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aud_fec_modifColumn() As System.Data.DataColumn
            Get
                Return Me.columnaud_fec_modif
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column observaciones.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property observacionesColumn() As System.Data.DataColumn
            Get
                Return Me.columnobservaciones
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column seccion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property seccionColumn() As System.Data.DataColumn
            Get
                Return Me.columnseccion
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column numero; although named like a number, it is typed String in
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numeroColumn() As System.Data.DataColumn
            Get
                Return Me.columnnumero
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column fichero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ficheroColumn() As System.Data.DataColumn
            Get
                Return Me.columnfichero
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column carpeta.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property carpetaColumn() As System.Data.DataColumn
            Get
                Return Me.columncarpeta
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column obsubicacion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property obsubicacionColumn() As System.Data.DataColumn
            Get
                Return Me.columnobsubicacion
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column estado.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property estadoColumn() As System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column tipoproceso.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipoprocesoColumn() As System.Data.DataColumn
            Get
                Return Me.columntipoproceso
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column tipoexpediente.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipoexpedienteColumn() As System.Data.DataColumn
            Get
                Return Me.columntipoexpediente
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column nombre_apellido, a name also used for a column of
        ''' expedientestareas; the two are separate columns in separate tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombre_apellidoColumn() As System.Data.DataColumn
            Get
                Return Me.columnnombre_apellido
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column acceso.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property accesoColumn() As System.Data.DataColumn
            Get
                Return Me.columnacceso
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column saldodeudor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property saldodeudorColumn() As System.Data.DataColumn
            Get
                Return Me.columnsaldodeudor
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column actuacionesavencer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property actuacionesavencerColumn() As System.Data.DataColumn
            Get
                Return Me.columnactuacionesavencer
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column notasnoprivadas.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notasnoprivadasColumn() As System.Data.DataColumn
            Get
                Return Me.columnnotasnoprivadas
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column notasprivadas, the last column, at index 23 of ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notasprivadasColumn() As System.Data.DataColumn
            Get
                Return Me.columnnotasprivadas
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that are still pending
        ''' acceptance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access to a typed row. The cast holds because NewRowFromBuilder creates only
        ''' expedientesRow instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As expedientesRow
            Get
                Return CType(Me.Rows(index),expedientesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed form of RowChanging, raised after the untyped event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesRowChanging As expedientesRowChangeEventHandler
        
        ''' <summary>
        ''' Typed form of RowChanged, raised after the untyped event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesRowChanged As expedientesRowChangeEventHandler
        
        ''' <summary>
        ''' Typed form of RowDeleting, raised while the row is still readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesRowDeleting As expedientesRowChangeEventHandler
        
        ''' <summary>
        ''' Typed form of RowDeleted, raised once the row is in the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesRowDeleted As expedientesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewexpedientesRow. There is no unique constraint here, so this
        ''' fails only for rows already attached elsewhere or for values that do not fit the column
        ''' types.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddexpedientesRow(ByVal row As expedientesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a fully populated row in one call. Every value-type argument is always
        ''' stored as a real value, so a row that needs DBNull in an Integer, Date or Decimal column
        ''' must be built with NewexpedientesRow and the SetXNull helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddexpedientesRow( _
                    ByVal id_expediente As Integer,  _
                    ByVal id_estado As Integer,  _
                    ByVal id_tipoproceso As Integer,  _
                    ByVal id_tipoexpediente As Integer,  _
                    ByVal id_usuario As Integer,  _
                    ByVal autos As String,  _
                    ByVal fecha_inicio As Date,  _
                    ByVal fecha_fin As Date,  _
                    ByVal aud_fec_modif As Date,  _
                    ByVal observaciones As String,  _
                    ByVal seccion As String,  _
                    ByVal numero As String,  _
                    ByVal fichero As String,  _
                    ByVal carpeta As String,  _
                    ByVal obsubicacion As String,  _
                    ByVal estado As String,  _
                    ByVal tipoproceso As String,  _
                    ByVal tipoexpediente As String,  _
                    ByVal nombre_apellido As String,  _
                    ByVal acceso As String,  _
                    ByVal saldodeudor As Decimal,  _
                    ByVal actuacionesavencer As String,  _
                    ByVal notasnoprivadas As String,  _
                    ByVal notasprivadas As String) As expedientesRow
            Dim rowexpedientesRow As expedientesRow = CType(Me.NewRow,expedientesRow)
            ' The order of the twenty-four values must match InitClass. Passing Nothing for an
            ' Integer argument arrives as 0 and for a Date as its minimum value, never as DBNull.
            Dim columnValuesArray() As Object = New Object() {id_expediente, id_estado, id_tipoproceso, id_tipoexpediente, id_usuario, autos, fecha_inicio, fecha_fin, aud_fec_modif, observaciones, seccion, numero, fichero, carpeta, obsubicacion, estado, tipoproceso, tipoexpediente, nombre_apellido, acceso, saldodeudor, actuacionesavencer, notasnoprivadas, notasprivadas}
            ' String elements passed as Nothing take the column default, which is DBNull because
            ' no DefaultValue is set.
            rowexpedientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowexpedientesRow)
            Return rowexpedientesRow
        End Function
        
        ''' <summary>
        ''' Returns a schema-only copy typed as expedientesDataTable, with column fields rebound to
        ''' the copy's columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As expedientesDataTable = CType(MyBase.Clone,expedientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base class uses to create an empty instance of this same table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New expedientesDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads all twenty-four column fields by name. A name missing from Columns leaves its
        ''' field Nothing, and the matching expedientesRow accessor then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_expediente = MyBase.Columns("id_expediente")
            Me.columnid_estado = MyBase.Columns("id_estado")
            Me.columnid_tipoproceso = MyBase.Columns("id_tipoproceso")
            Me.columnid_tipoexpediente = MyBase.Columns("id_tipoexpediente")
            Me.columnid_usuario = MyBase.Columns("id_usuario")
            Me.columnautos = MyBase.Columns("autos")
            Me.columnfecha_inicio = MyBase.Columns("fecha_inicio")
            Me.columnfecha_fin = MyBase.Columns("fecha_fin")
            Me.columnaud_fec_modif = MyBase.Columns("aud_fec_modif")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnseccion = MyBase.Columns("seccion")
            Me.columnnumero = MyBase.Columns("numero")
            Me.columnfichero = MyBase.Columns("fichero")
            Me.columncarpeta = MyBase.Columns("carpeta")
            Me.columnobsubicacion = MyBase.Columns("obsubicacion")
            Me.columnestado = MyBase.Columns("estado")
            Me.columntipoproceso = MyBase.Columns("tipoproceso")
            Me.columntipoexpediente = MyBase.Columns("tipoexpediente")
            Me.columnnombre_apellido = MyBase.Columns("nombre_apellido")
            Me.columnacceso = MyBase.Columns("acceso")
            Me.columnsaldodeudor = MyBase.Columns("saldodeudor")
            Me.columnactuacionesavencer = MyBase.Columns("actuacionesavencer")
            Me.columnnotasnoprivadas = MyBase.Columns("notasnoprivadas")
            Me.columnnotasprivadas = MyBase.Columns("notasprivadas")
        End Sub
        
        ''' <summary>
        ''' Creates the twenty-four columns in the order used by ItemArray and AddexpedientesRow. It
        ''' adds no constraints and sets no defaults, so every column accepts DBNull and duplicates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The five leading Integer id columns take ItemArray indexes 0 to 4.
            Me.columnid_expediente = New System.Data.DataColumn("id_expediente", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expediente)
            Me.columnid_estado = New System.Data.DataColumn("id_estado", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_estado)
            Me.columnid_tipoproceso = New System.Data.DataColumn("id_tipoproceso", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipoproceso)
            Me.columnid_tipoexpediente = New System.Data.DataColumn("id_tipoexpediente", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipoexpediente)
            Me.columnid_usuario = New System.Data.DataColumn("id_usuario", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_usuario)
            ' autos starts the String columns at index 5.
            Me.columnautos = New System.Data.DataColumn("autos", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnautos)
            ' The three Date columns take indexes 6, 7 and 8.
            Me.columnfecha_inicio = New System.Data.DataColumn("fecha_inicio", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_inicio)
            Me.columnfecha_fin = New System.Data.DataColumn("fecha_fin", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_fin)
            Me.columnaud_fec_modif = New System.Data.DataColumn("aud_fec_modif", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaud_fec_modif)
            Me.columnobservaciones = New System.Data.DataColumn("observaciones", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnseccion = New System.Data.DataColumn("seccion", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseccion)
            Me.columnnumero = New System.Data.DataColumn("numero", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columnfichero = New System.Data.DataColumn("fichero", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfichero)
            Me.columncarpeta = New System.Data.DataColumn("carpeta", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarpeta)
            Me.columnobsubicacion = New System.Data.DataColumn("obsubicacion", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobsubicacion)
            Me.columnestado = New System.Data.DataColumn("estado", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columntipoproceso = New System.Data.DataColumn("tipoproceso", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoproceso)
            Me.columntipoexpediente = New System.Data.DataColumn("tipoexpediente", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoexpediente)
            Me.columnnombre_apellido = New System.Data.DataColumn("nombre_apellido", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_apellido)
            Me.columnacceso = New System.Data.DataColumn("acceso", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacceso)
            ' saldodeudor is index 20 and the only Decimal column; it is followed by three String
            ' columns.
            Me.columnsaldodeudor = New System.Data.DataColumn("saldodeudor", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldodeudor)
            Me.columnactuacionesavencer = New System.Data.DataColumn("actuacionesavencer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactuacionesavencer)
            Me.columnnotasnoprivadas = New System.Data.DataColumn("notasnoprivadas", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotasnoprivadas)
            Me.columnnotasprivadas = New System.Data.DataColumn("notasprivadas", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotasprivadas)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull. It must be added with AddexpedientesRow
        ''' before it counts in Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewexpedientesRow() As expedientesRow
            Return CType(Me.NewRow,expedientesRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow produce expedientesRow, so the casts in Item and in the event overrides
        ''' hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New expedientesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports expedientesRow as the row type, consistent with NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(expedientesRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so untyped RowChanged handlers run before
        ''' expedientesRowChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent expedientesRowChanged(Me, New expedientesRowChangeEvent(CType(e.Row,expedientesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base call comes first, so untyped RowChanging handlers run before the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent expedientesRowChanging(Me, New expedientesRowChangeEvent(CType(e.Row,expedientesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted here, so handlers cannot read its values through the typed
        ''' properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent expedientesRowDeleted(Me, New expedientesRowChangeEvent(CType(e.Row,expedientesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is still readable here, before it is marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent expedientesRowDeleting(Me, New expedientesRowChangeEvent(CType(e.Row,expedientesRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, with its deletion accepted immediately, rather than leaving a
        ''' Deleted row behind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveexpedientesRow(ByVal row As expedientesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for an expedientes table serialized on its own. It builds the same
        ''' two-wildcard content model as filtro, with tableTypeName fixed to
        ''' "expedientesDataTable", and registers the DataSet schema unless an identical copy is
        ''' present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTareas = New dsTareas()
            ' Optional, repeatable lax wildcard for the inline XSD part.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Required lax wildcard for the diffgram part that holds the rows.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute mirrors the DataSet namespace set in InitClass.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName attribute identifies this class by its exact name.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "expedientesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The deduplication below compares the serialized DataSet schema against every schema
            ' already registered under its target namespace.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Empties the candidate buffer before each comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is required before the byte-by-byte comparison runs.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The comparison ends at the first byte mismatch; reaching the end of
                            ' s1 counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Registers the DataSet schema when no identical copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class expedientestareasDataTable
        Inherits System.Data.TypedTableBase(Of expedientestareasRow)
        
        ''' <summary>
        ''' Cached handles for the seventeen columns. id_expedientetarea is the column covered by
        ''' the table's unique constraint.
        ''' </summary>
        Private columnid_expedientetarea As System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for this table's own id_expediente column. No relation links it to
        ''' expedientes.id_expediente, so matching values are not checked.
        ''' </summary>
        Private columnid_expediente As System.Data.DataColumn
        
        Private columnid_usuario As System.Data.DataColumn
        
        Private columnid_estadotarea As System.Data.DataColumn
        
        Private columnasunto As System.Data.DataColumn
        
        Private columnfecha_inicio As System.Data.DataColumn
        
        Private columnfecha_fin As System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for the Integer column prioridad.
        ''' </summary>
        Private columnprioridad As System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for the Integer column por_realizado.
        ''' </summary>
        Private columnpor_realizado As System.Data.DataColumn
        
        Private columndescripcion As System.Data.DataColumn
        
        ''' <summary>
        ''' Handles for the two Integer hour columns, horasasignadas and horasrealizadas.
        ''' </summary>
        Private columnhorasasignadas As System.Data.DataColumn
        
        Private columnhorasrealizadas As System.Data.DataColumn
        
        Private columnfacturacion As System.Data.DataColumn
        
        Private columnprivada As System.Data.DataColumn
        
        Private columnestadotarea As System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for the String column abm.
        ''' </summary>
        Private columnabm As System.Data.DataColumn
        
        Private columnnombre_apellido As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Creates a standalone expedientestareas table. InitClass adds its seventeen columns
            ' and the unique constraint on id_expedientetarea.
            MyBase.New
            Me.TableName = "expedientestareas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrode its DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale names are compared case-insensitively under Option Compare Text.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the DataSet's namespace, ignoring
            ' letter case.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Binary deserialization constructor. InitVars binds the column fields after the base
            ' has restored them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the Integer key column id_expedientetarea. Each row must hold a distinct value
        ''' while constraints are enforced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_expedientetareaColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_expedientetarea
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_expediente; duplicates are allowed, so many task rows can
        ''' share one value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_expedienteColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_expediente
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_usuario.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_usuarioColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_usuario
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column id_estadotarea, which sits alongside the String column
        ''' estadotarea.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_estadotareaColumn() As System.Data.DataColumn
            Get
                Return Me.columnid_estadotarea
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column asunto.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property asuntoColumn() As System.Data.DataColumn
            Get
                Return Me.columnasunto
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column fecha_inicio of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_inicioColumn() As System.Data.DataColumn
            Get
                Return Me.columnfecha_inicio
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column fecha_fin of this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_finColumn() As System.Data.DataColumn
            Get
                Return Me.columnfecha_fin
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column prioridad.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prioridadColumn() As System.Data.DataColumn
            Get
                Return Me.columnprioridad
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column por_realizado.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property por_realizadoColumn() As System.Data.DataColumn
            Get
                Return Me.columnpor_realizado
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column descripcion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcionColumn() As System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column horasasignadas.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property horasasignadasColumn() As System.Data.DataColumn
            Get
                Return Me.columnhorasasignadas
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Integer column horasrealizadas.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property horasrealizadasColumn() As System.Data.DataColumn
            Get
                Return Me.columnhorasrealizadas
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column facturacion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property facturacionColumn() As System.Data.DataColumn
            Get
                Return Me.columnfacturacion
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column privada, which is typed String rather than Boolean.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property privadaColumn() As System.Data.DataColumn
            Get
                Return Me.columnprivada
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column estadotarea.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property estadotareaColumn() As System.Data.DataColumn
            Get
                Return Me.columnestadotarea
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column abm.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property abmColumn() As System.Data.DataColumn
            Get
                Return Me.columnabm
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column nombre_apellido of this table, the last column, at ItemArray
        ''' index 16.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombre_apellidoColumn() As System.Data.DataColumn
            Get
                Return Me.columnnombre_apellido
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted and not yet accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access; the cast holds because only expedientestareasRow objects are
        ''' created for this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As expedientestareasRow
            Get
                Return CType(Me.Rows(index),expedientestareasRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed RowChanging event, raised after the untyped one.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientestareasRowChanging As expedientestareasRowChangeEventHandler
        
        ''' <summary>
        ''' Typed RowChanged event, raised after the untyped one.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientestareasRowChanged As expedientestareasRowChangeEventHandler
        
        ''' <summary>
        ''' Typed RowDeleting event, raised while the row is still readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientestareasRowDeleting As expedientestareasRowChangeEventHandler
        
        ''' <summary>
        ''' Typed RowDeleted event, raised once the row is in the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientestareasRowDeleted As expedientestareasRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. A row whose id_expedientetarea equals one already present fails the
        ''' unique constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddexpedientestareasRow(ByVal row As expedientestareasRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a fully populated task row. Every Integer argument, including the key,
        ''' is stored as given, so passing Nothing for id_expedientetarea stores 0 and a second such
        ''' row breaks the unique constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddexpedientestareasRow( _
                    ByVal id_expedientetarea As Integer,  _
                    ByVal id_expediente As Integer,  _
                    ByVal id_usuario As Integer,  _
                    ByVal id_estadotarea As Integer,  _
                    ByVal asunto As String,  _
                    ByVal fecha_inicio As Date,  _
                    ByVal fecha_fin As Date,  _
                    ByVal prioridad As Integer,  _
                    ByVal por_realizado As Integer,  _
                    ByVal descripcion As String,  _
                    ByVal horasasignadas As Integer,  _
                    ByVal horasrealizadas As Integer,  _
                    ByVal facturacion As String,  _
                    ByVal privada As String,  _
                    ByVal estadotarea As String,  _
                    ByVal abm As String,  _
                    ByVal nombre_apellido As String) As expedientestareasRow
            Dim rowexpedientestareasRow As expedientestareasRow = CType(Me.NewRow,expedientestareasRow)
            ' The seventeen values must follow InitClass order. For example, id_expedientetarea 7
            ' lands at index 0, prioridad at index 7 and nombre_apellido at index 16.
            Dim columnValuesArray() As Object = New Object() {id_expedientetarea, id_expediente, id_usuario, id_estadotarea, asunto, fecha_inicio, fecha_fin, prioridad, por_realizado, descripcion, horasasignadas, horasrealizadas, facturacion, privada, estadotarea, abm, nombre_apellido}
            rowexpedientestareasRow.ItemArray = columnValuesArray
            ' The unique check on id_expedientetarea runs here. Adding 7 twice throws on the
            ' second call while constraints are enforced.
            Me.Rows.Add(rowexpedientestareasRow)
            Return rowexpedientestareasRow
        End Function
        
        ''' <summary>
        ''' Returns a schema-only copy typed as expedientestareasDataTable, with its column fields
        ''' rebound by InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As expedientestareasDataTable = CType(MyBase.Clone,expedientestareasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base class uses to create an empty table of this type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New expedientestareasDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads the seventeen column fields by name. A missing column leaves its field Nothing,
        ''' and the matching row accessor then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_expedientetarea = MyBase.Columns("id_expedientetarea")
            Me.columnid_expediente = MyBase.Columns("id_expediente")
            Me.columnid_usuario = MyBase.Columns("id_usuario")
            Me.columnid_estadotarea = MyBase.Columns("id_estadotarea")
            Me.columnasunto = MyBase.Columns("asunto")
            Me.columnfecha_inicio = MyBase.Columns("fecha_inicio")
            Me.columnfecha_fin = MyBase.Columns("fecha_fin")
            Me.columnprioridad = MyBase.Columns("prioridad")
            Me.columnpor_realizado = MyBase.Columns("por_realizado")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnhorasasignadas = MyBase.Columns("horasasignadas")
            Me.columnhorasrealizadas = MyBase.Columns("horasrealizadas")
            Me.columnfacturacion = MyBase.Columns("facturacion")
            Me.columnprivada = MyBase.Columns("privada")
            Me.columnestadotarea = MyBase.Columns("estadotarea")
            Me.columnabm = MyBase.Columns("abm")
            Me.columnnombre_apellido = MyBase.Columns("nombre_apellido")
        End Sub
        
        ''' <summary>
        ''' Creates the seventeen columns in ItemArray order and then the unique constraint. No
        ''' defaults are set, so every column, the key included, accepts DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id_expedientetarea is created first, at index 0, so AddexpedientestareasRow's first
            ' argument is the key.
            Me.columnid_expedientetarea = New System.Data.DataColumn("id_expedientetarea", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expedientetarea)
            Me.columnid_expediente = New System.Data.DataColumn("id_expediente", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expediente)
            Me.columnid_usuario = New System.Data.DataColumn("id_usuario", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_usuario)
            Me.columnid_estadotarea = New System.Data.DataColumn("id_estadotarea", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_estadotarea)
            Me.columnasunto = New System.Data.DataColumn("asunto", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnasunto)
            Me.columnfecha_inicio = New System.Data.DataColumn("fecha_inicio", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_inicio)
            Me.columnfecha_fin = New System.Data.DataColumn("fecha_fin", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_fin)
            Me.columnprioridad = New System.Data.DataColumn("prioridad", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprioridad)
            Me.columnpor_realizado = New System.Data.DataColumn("por_realizado", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor_realizado)
            Me.columndescripcion = New System.Data.DataColumn("descripcion", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnhorasasignadas = New System.Data.DataColumn("horasasignadas", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhorasasignadas)
            Me.columnhorasrealizadas = New System.Data.DataColumn("horasrealizadas", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhorasrealizadas)
            Me.columnfacturacion = New System.Data.DataColumn("facturacion", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfacturacion)
            Me.columnprivada = New System.Data.DataColumn("privada", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprivada)
            Me.columnestadotarea = New System.Data.DataColumn("estadotarea", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestadotarea)
            Me.columnabm = New System.Data.DataColumn("abm", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabm)
            Me.columnnombre_apellido = New System.Data.DataColumn("nombre_apellido", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_apellido)
            ' The constraint is named "Constraint1". The False argument keeps it from being the
            ' primary key, so lookups by id go through Select or a loop rather than Rows.Find.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnid_expedientetarea}, false))
            ' Sets the column's Unique flag to match the constraint just added.
            Me.columnid_expedientetarea.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull, including the key; it must be given a
        ''' distinct id before or when it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewexpedientestareasRow() As expedientestareasRow
            Return CType(Me.NewRow,expedientestareasRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow create expedientestareasRow instances for this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New expedientestareasRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type, consistent with NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(expedientestareasRow)
        End Function
        
        ''' <summary>
        ''' Untyped RowChanged handlers run first because the base call precedes the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent expedientestareasRowChanged(Me, New expedientestareasRowChangeEvent(CType(e.Row,expedientestareasRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Untyped RowChanging handlers run first because the base call precedes the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent expedientestareasRowChanging(Me, New expedientestareasRowChangeEvent(CType(e.Row,expedientestareasRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted here, and its values are no longer readable through the typed
        ''' properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent expedientestareasRowDeleted(Me, New expedientestareasRowChangeEvent(CType(e.Row,expedientestareasRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is still readable here, before the delete takes effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent expedientestareasRowDeleting(Me, New expedientestareasRowChangeEvent(CType(e.Row,expedientestareasRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, with the deletion accepted at once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveexpedientestareasRow(ByVal row As expedientestareasRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for an expedientestareas table serialized on its own. It uses the same
        ''' two-wildcard model as the other tables, with tableTypeName fixed to
        ''' "expedientestareasDataTable", and registers the DataSet schema unless an identical one
        ''' is present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTareas = New dsTareas()
            ' Optional, repeatable lax wildcard for the inline XSD.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Required single lax wildcard for the diffgram row data.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The tableTypeName value has to name this class exactly.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "expedientestareasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The deduplication compares the serialized DataSet schema with each schema registered
            ' under the same namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the byte comparison for that candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The comparison ends at the first differing byte; only a run to the
                            ' end of s1 counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Registers the DataSet schema when no identical copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class filtroRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once at construction, so every property reads its column
        ''' handles without casting Me.Table again.
        ''' </summary>
        Private tablefiltro As filtroDataTable
        
        ''' <summary>
        ''' Friend constructor reached only through filtroDataTable.NewRowFromBuilder, so every
        ''' filtroRow belongs to a filtroDataTable and the cast always succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefiltro = CType(Me.Table,filtroDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre_campo() As String
            Get
                ' A DBNull value cannot be cast to String. The resulting InvalidCastException is
                ' rethrown as StrongTypingException naming the column and table, so callers should
                ' check Isnombre_campoNull first.
                Try 
                    Return CType(Me(Me.tablefiltro.nombre_campoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'nombre_campo' de la tabla 'filtro' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the cached column. In an attached row, a value already used by
                ' another row fails the unique constraint on nombre_campo.
                Me(Me.tablefiltro.nombre_campoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_campo() As String
            Get
                ' A DBNull value makes this getter throw StrongTypingException; Isvalor_campoNull
                ' tells callers in advance.
                Try 
                    Return CType(Me(Me.tablefiltro.valor_campoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'valor_campo' de la tabla 'filtro' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes valor_campo; no constraint applies to this column.
                Me(Me.tablefiltro.valor_campoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_campo() As String
            Get
                ' A DBNull value makes this getter throw StrongTypingException; Istipo_campoNull
                ' tells callers in advance.
                Try 
                    Return CType(Me(Me.tablefiltro.tipo_campoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'tipo_campo' de la tabla 'filtro' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes tipo_campo; no constraint applies to this column.
                Me(Me.tablefiltro.tipo_campoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only way to test nombre_campo for DBNull without risking the StrongTypingException
        ''' from its getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnombre_campoNull() As Boolean
            Return Me.IsNull(Me.tablefiltro.nombre_campoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which the column accepts because InitClass leaves AllowDBNull at its
        ''' default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnombre_campoNull()
            Me(Me.tablefiltro.nombre_campoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests valor_campo for DBNull before it is read through the typed property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_campoNull() As Boolean
            Return Me.IsNull(Me.tablefiltro.valor_campoColumn)
        End Function
        
        ''' <summary>
        ''' Clears valor_campo to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_campoNull()
            Me(Me.tablefiltro.valor_campoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests tipo_campo for DBNull before it is read through the typed property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_campoNull() As Boolean
            Return Me.IsNull(Me.tablefiltro.tipo_campoColumn)
        End Function
        
        ''' <summary>
        ''' Clears tipo_campo to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_campoNull()
            Me(Me.tablefiltro.tipo_campoColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class expedientesRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning expedientes table, cached at construction so each accessor can use its column
        ''' handles directly.
        ''' </summary>
        Private tableexpedientes As expedientesDataTable
        
        ''' <summary>
        ''' Reached only through expedientesDataTable.NewRowFromBuilder, so the cast to the owning
        ''' table always succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableexpedientes = CType(Me.Table,expedientesDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_expediente() As Integer
            Get
                Try 
                    ' Unboxes the stored Integer. DBNull throws InvalidCastException, which is
                    ' rewrapped as StrongTypingException, so Isid_expedienteNull should be checked
                    ' for rows that may lack an id.
                    Return CType(Me(Me.tableexpedientes.id_expedienteColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_expediente' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer value can never be Nothing, so this setter always stores a number;
                ' Setid_expedienteNull is the only way to clear the column.
                Me(Me.tableexpedientes.id_expedienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_estado() As Integer
            Get
                Try 
                    ' DBNull in id_estado surfaces as StrongTypingException instead of a default
                    ' of 0.
                    Return CType(Me(Me.tableexpedientes.id_estadoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_estado' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.id_estadoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tipoproceso() As Integer
            Get
                Try 
                    ' DBNull in id_tipoproceso surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.id_tipoprocesoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_tipoproceso' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.id_tipoprocesoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tipoexpediente() As Integer
            Get
                Try 
                    ' DBNull in id_tipoexpediente surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.id_tipoexpedienteColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_tipoexpediente' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.id_tipoexpedienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_usuario() As Integer
            Get
                Try 
                    ' DBNull in id_usuario surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.id_usuarioColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_usuario' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.id_usuarioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property autos() As String
            Get
                Try 
                    ' DBNull in autos surfaces as StrongTypingException, not as Nothing or an
                    ' empty string.
                    Return CType(Me(Me.tableexpedientes.autosColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'autos' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.autosColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Try 
                    ' A DBNull date cannot be cast to Date, so an unset fecha_inicio throws
                    ' StrongTypingException; Isfecha_inicioNull tells callers in advance.
                    Return CType(Me(Me.tableexpedientes.fecha_inicioColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'fecha_inicio' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' A Date is always stored as a real value; Setfecha_inicioNull is the way to mark
                ' it absent.
                Me(Me.tableexpedientes.fecha_inicioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_fin() As Date
            Get
                Try 
                    ' An unset fecha_fin throws StrongTypingException, so rows with no end date
                    ' need Isfecha_finNull checked first.
                    Return CType(Me(Me.tableexpedientes.fecha_finColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'fecha_fin' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.fecha_finColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aud_fec_modif() As Date
            Get
                Try 
                    ' An unset aud_fec_modif throws StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.aud_fec_modifColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'aud_fec_modif' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.aud_fec_modifColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    ' DBNull in observaciones surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.observacionesColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.observacionesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    ' DBNull in seccion surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.seccionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'seccion' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.seccionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numero() As String
            Get
                Try 
                    ' numero is returned as stored text, with no numeric conversion; DBNull
                    ' surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.numeroColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'numero' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.numeroColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fichero() As String
            Get
                Try 
                    ' DBNull in fichero surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.ficheroColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'fichero' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.ficheroColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property carpeta() As String
            Get
                Try 
                    ' DBNull in carpeta surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.carpetaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'carpeta' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.carpetaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property obsubicacion() As String
            Get
                Try 
                    ' DBNull in obsubicacion surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.obsubicacionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'obsubicacion' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.obsubicacionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estado() As String
            Get
                Try 
                    ' DBNull in estado surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.estadoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.estadoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoproceso() As String
            Get
                Try 
                    ' DBNull in tipoproceso surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.tipoprocesoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'tipoproceso' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.tipoprocesoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoexpediente() As String
            Get
                Try 
                    ' DBNull in tipoexpediente surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.tipoexpedienteColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'tipoexpediente' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.tipoexpedienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre_apellido() As String
            Get
                Try 
                    ' DBNull in nombre_apellido surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.nombre_apellidoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'nombre_apellido' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.nombre_apellidoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acceso() As String
            Get
                Try 
                    ' DBNull in acceso surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.accesoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'acceso' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.accesoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saldodeudor() As Decimal
            Get
                Try 
                    ' Unboxes the Decimal. An unset balance throws StrongTypingException rather
                    ' than reading as 0, so IssaldodeudorNull separates "no value" from a real
                    ' zero.
                    Return CType(Me(Me.tableexpedientes.saldodeudorColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'saldodeudor' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' A Decimal is always stored as a number; SetsaldodeudorNull is the only way to
                ' clear it.
                Me(Me.tableexpedientes.saldodeudorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property actuacionesavencer() As String
            Get
                Try 
                    ' DBNull in actuacionesavencer surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.actuacionesavencerColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'actuacionesavencer' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.actuacionesavencerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notasnoprivadas() As String
            Get
                Try 
                    ' DBNull in notasnoprivadas surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.notasnoprivadasColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'notasnoprivadas' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.notasnoprivadasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notasprivadas() As String
            Get
                Try 
                    ' DBNull in notasprivadas surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientes.notasprivadasColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'notasprivadas' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.notasprivadasColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks id_expediente for DBNull without triggering the getter's exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_expedienteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.id_expedienteColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_expediente to DBNull, a state the Integer setter cannot produce.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_expedienteNull()
            Me(Me.tableexpedientes.id_expedienteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_estado for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_estadoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.id_estadoColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_estado to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_estadoNull()
            Me(Me.tableexpedientes.id_estadoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_tipoproceso for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipoprocesoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.id_tipoprocesoColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_tipoproceso to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipoprocesoNull()
            Me(Me.tableexpedientes.id_tipoprocesoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_tipoexpediente for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipoexpedienteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.id_tipoexpedienteColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_tipoexpediente to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipoexpedienteNull()
            Me(Me.tableexpedientes.id_tipoexpedienteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_usuario for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_usuarioNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.id_usuarioColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_usuario to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_usuarioNull()
            Me(Me.tableexpedientes.id_usuarioColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks autos for DBNull before reading it as a String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsautosNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.autosColumn)
        End Function
        
        ''' <summary>
        ''' Clears autos to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetautosNull()
            Me(Me.tableexpedientes.autosColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks fecha_inicio for DBNull, the one way to detect a missing start date safely.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_inicioNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.fecha_inicioColumn)
        End Function
        
        ''' <summary>
        ''' Clears fecha_inicio to DBNull, which the Date setter cannot express.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_inicioNull()
            Me(Me.tableexpedientes.fecha_inicioColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks fecha_fin for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_finNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.fecha_finColumn)
        End Function
        
        ''' <summary>
        ''' Clears fecha_fin to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_finNull()
            Me(Me.tableexpedientes.fecha_finColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks aud_fec_modif for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isaud_fec_modifNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.aud_fec_modifColumn)
        End Function
        
        ''' <summary>
        ''' Clears aud_fec_modif to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setaud_fec_modifNull()
            Me(Me.tableexpedientes.aud_fec_modifColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks observaciones for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.observacionesColumn)
        End Function
        
        ''' <summary>
        ''' Clears observaciones to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableexpedientes.observacionesColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks seccion for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.seccionColumn)
        End Function
        
        ''' <summary>
        ''' Clears seccion to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableexpedientes.seccionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks numero for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumeroNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.numeroColumn)
        End Function
        
        ''' <summary>
        ''' Clears numero to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumeroNull()
            Me(Me.tableexpedientes.numeroColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks fichero for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsficheroNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.ficheroColumn)
        End Function
        
        ''' <summary>
        ''' Clears fichero to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetficheroNull()
            Me(Me.tableexpedientes.ficheroColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks carpeta for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscarpetaNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.carpetaColumn)
        End Function
        
        ''' <summary>
        ''' Clears carpeta to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcarpetaNull()
            Me(Me.tableexpedientes.carpetaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks obsubicacion for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobsubicacionNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.obsubicacionColumn)
        End Function
        
        ''' <summary>
        ''' Clears obsubicacion to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobsubicacionNull()
            Me(Me.tableexpedientes.obsubicacionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks estado for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.estadoColumn)
        End Function
        
        ''' <summary>
        ''' Clears estado to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetestadoNull()
            Me(Me.tableexpedientes.estadoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks tipoproceso for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoprocesoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.tipoprocesoColumn)
        End Function
        
        ''' <summary>
        ''' Clears tipoproceso to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoprocesoNull()
            Me(Me.tableexpedientes.tipoprocesoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks tipoexpediente for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoexpedienteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.tipoexpedienteColumn)
        End Function
        
        ''' <summary>
        ''' Clears tipoexpediente to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoexpedienteNull()
            Me(Me.tableexpedientes.tipoexpedienteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks nombre_apellido for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnombre_apellidoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.nombre_apellidoColumn)
        End Function
        
        ''' <summary>
        ''' Clears nombre_apellido to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnombre_apellidoNull()
            Me(Me.tableexpedientes.nombre_apellidoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks acceso for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaccesoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.accesoColumn)
        End Function
        
        ''' <summary>
        ''' Clears acceso to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaccesoNull()
            Me(Me.tableexpedientes.accesoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks saldodeudor for DBNull, separating a missing balance from a stored zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssaldodeudorNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.saldodeudorColumn)
        End Function
        
        ''' <summary>
        ''' Clears saldodeudor to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsaldodeudorNull()
            Me(Me.tableexpedientes.saldodeudorColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks actuacionesavencer for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactuacionesavencerNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.actuacionesavencerColumn)
        End Function
        
        ''' <summary>
        ''' Clears actuacionesavencer to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactuacionesavencerNull()
            Me(Me.tableexpedientes.actuacionesavencerColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks notasnoprivadas for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnotasnoprivadasNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.notasnoprivadasColumn)
        End Function
        
        ''' <summary>
        ''' Clears notasnoprivadas to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnotasnoprivadasNull()
            Me(Me.tableexpedientes.notasnoprivadasColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks notasprivadas for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnotasprivadasNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.notasprivadasColumn)
        End Function
        
        ''' <summary>
        ''' Clears notasprivadas to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnotasprivadasNull()
            Me(Me.tableexpedientes.notasprivadasColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class expedientestareasRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning expedientestareas table, cached at construction for direct column access.
        ''' </summary>
        Private tableexpedientestareas As expedientestareasDataTable
        
        ''' <summary>
        ''' Reached only through expedientestareasDataTable.NewRowFromBuilder, so the cast always
        ''' succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableexpedientestareas = CType(Me.Table,expedientestareasDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_expedientetarea() As Integer
            Get
                Try 
                    ' Unboxes the key. A row created by NewexpedientestareasRow and not yet given
                    ' an id holds DBNull, so this getter throws StrongTypingException for it.
                    Return CType(Me(Me.tableexpedientestareas.id_expedientetareaColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_expedientetarea' de la tabla 'expedientestareas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' In an attached row, assigning an id already held by another row fails the unique
                ' constraint on this column.
                Me(Me.tableexpedientestareas.id_expedientetareaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_expediente() As Integer
            Get
                Try 
                    ' DBNull in id_expediente surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.id_expedienteColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_expediente' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.id_expedienteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_usuario() As Integer
            Get
                Try 
                    ' DBNull in id_usuario surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.id_usuarioColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_usuario' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.id_usuarioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_estadotarea() As Integer
            Get
                Try 
                    ' DBNull in id_estadotarea surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.id_estadotareaColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'id_estadotarea' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.id_estadotareaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asunto() As String
            Get
                Try 
                    ' DBNull in asunto surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.asuntoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'asunto' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.asuntoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Try 
                    ' An unset fecha_inicio throws StrongTypingException; check Isfecha_inicioNull
                    ' first.
                    Return CType(Me(Me.tableexpedientestareas.fecha_inicioColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'fecha_inicio' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.fecha_inicioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_fin() As Date
            Get
                Try 
                    ' An unset fecha_fin throws StrongTypingException; check Isfecha_finNull
                    ' first.
                    Return CType(Me(Me.tableexpedientestareas.fecha_finColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'fecha_fin' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.fecha_finColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prioridad() As Integer
            Get
                Try 
                    ' DBNull in prioridad surfaces as StrongTypingException instead of a default
                    ' number.
                    Return CType(Me(Me.tableexpedientestareas.prioridadColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'prioridad' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.prioridadColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property por_realizado() As Integer
            Get
                Try 
                    ' por_realizado is returned as the stored Integer, with no range checking;
                    ' DBNull surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.por_realizadoColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'por_realizado' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.por_realizadoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    ' DBNull in descripcion surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.descripcionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.descripcionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property horasasignadas() As Integer
            Get
                Try 
                    ' DBNull in horasasignadas surfaces as StrongTypingException, so an unset
                    ' count is not read as 0.
                    Return CType(Me(Me.tableexpedientestareas.horasasignadasColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'horasasignadas' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.horasasignadasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property horasrealizadas() As Integer
            Get
                Try 
                    ' DBNull in horasrealizadas surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.horasrealizadasColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'horasrealizadas' de la tabla 'expedientestareas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.horasrealizadasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property facturacion() As String
            Get
                Try 
                    ' DBNull in facturacion surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.facturacionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'facturacion' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.facturacionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property privada() As String
            Get
                Try 
                    ' privada is returned as stored text, with no conversion to Boolean; DBNull
                    ' surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.privadaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'privada' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.privadaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estadotarea() As String
            Get
                Try 
                    ' DBNull in estadotarea surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.estadotareaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'estadotarea' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.estadotareaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abm() As String
            Get
                Try 
                    ' DBNull in abm surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.abmColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'abm' de la tabla 'expedientestareas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.abmColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre_apellido() As String
            Get
                Try 
                    ' DBNull in nombre_apellido surfaces as StrongTypingException.
                    Return CType(Me(Me.tableexpedientestareas.nombre_apellidoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'nombre_apellido' de la tabla 'expedientestareas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientestareas.nombre_apellidoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the key for DBNull, for example on a freshly created row before an id is
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_expedientetareaNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.id_expedientetareaColumn)
        End Function
        
        ''' <summary>
        ''' Clears the key to DBNull, which the column accepts because AllowDBNull was left at its
        ''' default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_expedientetareaNull()
            Me(Me.tableexpedientestareas.id_expedientetareaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_expediente for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_expedienteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.id_expedienteColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_expediente to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_expedienteNull()
            Me(Me.tableexpedientestareas.id_expedienteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_usuario for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_usuarioNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.id_usuarioColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_usuario to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_usuarioNull()
            Me(Me.tableexpedientestareas.id_usuarioColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks id_estadotarea for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_estadotareaNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.id_estadotareaColumn)
        End Function
        
        ''' <summary>
        ''' Clears id_estadotarea to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_estadotareaNull()
            Me(Me.tableexpedientestareas.id_estadotareaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks asunto for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsasuntoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.asuntoColumn)
        End Function
        
        ''' <summary>
        ''' Clears asunto to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetasuntoNull()
            Me(Me.tableexpedientestareas.asuntoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks fecha_inicio for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_inicioNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.fecha_inicioColumn)
        End Function
        
        ''' <summary>
        ''' Clears fecha_inicio to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_inicioNull()
            Me(Me.tableexpedientestareas.fecha_inicioColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks fecha_fin for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_finNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.fecha_finColumn)
        End Function
        
        ''' <summary>
        ''' Clears fecha_fin to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_finNull()
            Me(Me.tableexpedientestareas.fecha_finColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks prioridad for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprioridadNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.prioridadColumn)
        End Function
        
        ''' <summary>
        ''' Clears prioridad to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprioridadNull()
            Me(Me.tableexpedientestareas.prioridadColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks por_realizado for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispor_realizadoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.por_realizadoColumn)
        End Function
        
        ''' <summary>
        ''' Clears por_realizado to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpor_realizadoNull()
            Me(Me.tableexpedientestareas.por_realizadoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks descripcion for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.descripcionColumn)
        End Function
        
        ''' <summary>
        ''' Clears descripcion to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableexpedientestareas.descripcionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks horasasignadas for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IshorasasignadasNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.horasasignadasColumn)
        End Function
        
        ''' <summary>
        ''' Clears horasasignadas to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SethorasasignadasNull()
            Me(Me.tableexpedientestareas.horasasignadasColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks horasrealizadas for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IshorasrealizadasNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.horasrealizadasColumn)
        End Function
        
        ''' <summary>
        ''' Clears horasrealizadas to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SethorasrealizadasNull()
            Me(Me.tableexpedientestareas.horasrealizadasColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks facturacion for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfacturacionNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.facturacionColumn)
        End Function
        
        ''' <summary>
        ''' Clears facturacion to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfacturacionNull()
            Me(Me.tableexpedientestareas.facturacionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks privada for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprivadaNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.privadaColumn)
        End Function
        
        ''' <summary>
        ''' Clears privada to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprivadaNull()
            Me(Me.tableexpedientestareas.privadaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks estadotarea for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsestadotareaNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.estadotareaColumn)
        End Function
        
        ''' <summary>
        ''' Clears estadotarea to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetestadotareaNull()
            Me(Me.tableexpedientestareas.estadotareaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks abm for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsabmNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.abmColumn)
        End Function
        
        ''' <summary>
        ''' Clears abm to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetabmNull()
            Me(Me.tableexpedientestareas.abmColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks nombre_apellido for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnombre_apellidoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientestareas.nombre_apellidoColumn)
        End Function
        
        ''' <summary>
        ''' Clears nombre_apellido to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnombre_apellidoNull()
            Me(Me.tableexpedientestareas.nombre_apellidoColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class filtroRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, as passed from the table's OnRow overrides. For delete
        ''' events it may already be in the Deleted state.
        ''' </summary>
        Private eventRow As filtroRow
        
        ''' <summary>
        ''' The DataRowAction copied from the underlying event, such as Add, Change or Delete, which
        ''' tells handlers what happened to the row.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action once; both are exposed read-only, so handlers cannot swap
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As filtroRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As filtroRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class expedientesRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The expedientes row the event concerns; after a delete it can no longer be read through
        ''' its typed properties.
        ''' </summary>
        Private eventRow As expedientesRow
        
        ''' <summary>
        ''' The DataRowAction of the underlying row event.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action given by expedientesDataTable's OnRow overrides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As expedientesRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As expedientesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class expedientestareasRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The expedientestareas row the event concerns; after a delete it can no longer be read
        ''' through its typed properties.
        ''' </summary>
        Private eventRow As expedientestareasRow
        
        ''' <summary>
        ''' The DataRowAction of the underlying row event.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action given by expedientestareasDataTable's OnRow overrides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As expedientestareasRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As expedientestareasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
