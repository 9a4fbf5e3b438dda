' Defines a typed DataSet with three tables. The first, plantillasformularios, has a String id and
' a Date audit column. The other two, plantillasformularios_bsq and esquemasplantillas_bsq, have
' Integer ids and are joined by the DataRelation relacion_plantillasformularios_bsq on
' id_plantillaformulario, with no constraints created. Each typed table caches its DataColumn
' objects in fields, builds typed rows through NewRowFromBuilder, and re-raises the base row
' events as typed events. Each typed row reads and writes its cells through those cached columns.
' The set keeps its own table and relation fields in step with the base collections through
' InitVars, which deserialization, XML reading, cloning and the removal handler call. Option
' Compare Text makes the string = and <> tests in this file case-insensitive, including the
' namespace and locale checks in the table copy constructors.
Option Compare Text

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPlantillasFormularios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPlantillasFormularios
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the plantillasformularios table in MyBase.Tables. InitClass sets it, and
    ''' InitVars reads it again by name. It is Nothing whenever no table with that name is present.
    ''' </summary>
    Private tableplantillasformularios As plantillasformulariosDataTable
    
    ''' <summary>
    ''' Cached reference to plantillasformularios_bsq, the parent table of the relation. It is
    ''' refreshed by name in InitVars, so after a removal it becomes Nothing instead of pointing at
    ''' a detached table.
    ''' </summary>
    Private tableplantillasformularios_bsq As plantillasformularios_bsqDataTable
    
    ''' <summary>
    ''' Cached reference to esquemasplantillas_bsq, the child table of the relation. It follows the
    ''' same refresh rules as the other two table fields.
    ''' </summary>
    Private tableesquemasplantillas_bsq As esquemasplantillas_bsqDataTable
    
    ''' <summary>
    ''' Cached relation from plantillasformularios_bsq to esquemasplantillas_bsq. InitClass creates
    ''' it, and InitVars looks it up by name again after deserialization, XML reads, cloning or
    ''' removals.
    ''' </summary>
    Private relationrelacion_plantillasformularios_bsq As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass sets it again, and Clone copies it by hand because it lives only in
    ''' this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor runs first. InitClass then runs between BeginInit and EndInit, so
        ' the tables, columns, constraints and relation are added inside one initialization
        ' bracket.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections and is attached only after InitClass has filled
        ' them. It acts only when a table or relation is later removed, re-caching the typed
        ' fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization constructor. The False argument tells the base not to construct the
        ' schema itself, so the steps below decide how schema and data are restored.
        MyBase.New(info, context, false)
        ' Binary payloads already contain the typed table instances. Each of those ran InitVars in
        ' its own serialization constructor, so InitVars(False) only re-caches the set-level table
        ' and relation fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early Return skips the XML schema handling and GetSerializationData, because the
            ' binary base constructor has already restored the data.
            Return
        End If
        ' Non-binary payloads carry the schema as XML text under the key XmlSchema, and the rest
        ' of the method depends on it. SerializationInfo.GetValue throws if the entry is absent.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the schema is first read into a plain DataSet so that each
        ' known table can be wrapped in its typed class before any data or columns are merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is wrapped only if the schema defines it, and a missing table leaves its
            ' typed field Nothing after InitVars. The wrapper constructor copies name, case,
            ' locale, namespace, prefix and capacity, but no columns.
            If (Not (ds.Tables("plantillasformularios")) Is Nothing) Then
                MyBase.Tables.Add(New plantillasformulariosDataTable(ds.Tables("plantillasformularios")))
            End If
            ' Same wrapping for the parent table of the relation. Its columns also arrive only
            ' through the Merge below.
            If (Not (ds.Tables("plantillasformularios_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New plantillasformularios_bsqDataTable(ds.Tables("plantillasformularios_bsq")))
            End If
            ' Same wrapping for the child table. The relation between the two cannot exist in this
            ' set until the Merge adds the columns it refers to.
            If (Not (ds.Tables("esquemasplantillas_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New esquemasplantillas_bsqDataTable(ds.Tables("esquemasplantillas_bsq")))
            End If
            ' The set-level settings come from the schema that was read, not from the defaults
            ' InitClass would have applied, because InitClass does not run on this path.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge with MissingSchemaAction.Add brings the columns and the rest of the
            ' missing schema from the plain DataSet into the typed tables, matching tables by
            ' name. False means preserveChanges is off.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars with initTable True runs here because the tables' column fields can be
            ' cached only now, once the Merge has created those columns. The relation field is
            ' looked up last.
            Me.InitVars
        Else
            ' When the schema is not included, it is read straight into this instance with no
            ' typed wrapping. No InitVars call follows on this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data held in the serialization info. It must come after the schema is in
        ' place, since the rows are read into the tables and columns created above.
        Me.GetSerializationData(info, context)
        ' The removal handler is attached last, so the tables and relations built during
        ' deserialization never pass through it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plantillasformularios() As plantillasformulariosDataTable
        Get
            ' Returns the cached table. The value is Nothing if the schema lacked this table or it
            ' was removed from Tables, so callers should test for Nothing after such changes.
            Return Me.tableplantillasformularios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plantillasformularios_bsq() As plantillasformularios_bsqDataTable
        Get
            ' Returns the cached parent table of the relation. After a removal from Tables,
            ' SchemaChanged resets this to Nothing.
            Return Me.tableplantillasformularios_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property esquemasplantillas_bsq() As esquemasplantillas_bsqDataTable
        Get
            ' Returns the cached child table. It is Nothing under the same conditions as the other
            ' two table properties.
            Return Me.tableesquemasplantillas_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The override keeps the value in the private field, so Clone copies it explicitly and
            ' InitClass sets it to IncludeSchema at construction.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any mode may be stored here. The deserialization constructor checks the mode
            ' recorded in the payload rather than this field.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to attach Hidden designer visibility. It returns the
            ' same collection object as MyBase.Tables.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadows the base Relations for the same designer reason. It returns the same
            ' collection, so InitVars and the deserialization code see one set of relations.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Overrides the base hook by running InitClass between BeginInit and EndInit. This repeats
        ' the public constructor's steps without attaching the schema-change handler.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure without rows. The cast holds because the clone is
        ' created as this same type.
        Dim cln As dsPlantillasFormularios = CType(MyBase.Clone,dsPlantillasFormularios)
        ' InitVars points the clone's table, column and relation fields at the clone's own schema
        ' objects. Without it, those fields would not refer to the clone's tables.
        cln.InitVars
        ' The mode is copied by hand because it sits in the private field, which the base Clone
        ' does not copy.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops designer serialization from writing the Tables collection. The
        ' typed table properties, marked with Content visibility, describe the tables instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False likewise keeps the Relations collection out of designer serialization.
        ' InitClass recreates the one relation on construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reads the XML serialization form. With an embedded schema, the set is cleared and
        ' rebuilt through a plain DataSet, following the deserialization constructor's steps.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing tables and relations. The typed wrappers below can then
            ' be added under the same names, which Tables would otherwise reject as duplicates.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain DataSet takes in both the inline schema and the rows from the
            ' reader.
            ds.ReadXml(reader)
            ' Tables the XML does not define are skipped, and their typed fields stay Nothing
            ' after InitVars runs below.
            If (Not (ds.Tables("plantillasformularios")) Is Nothing) Then
                MyBase.Tables.Add(New plantillasformulariosDataTable(ds.Tables("plantillasformularios")))
            End If
            If (Not (ds.Tables("plantillasformularios_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New plantillasformularios_bsqDataTable(ds.Tables("plantillasformularios_bsq")))
            End If
            If (Not (ds.Tables("esquemasplantillas_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New esquemasplantillas_bsqDataTable(ds.Tables("esquemasplantillas_bsq")))
            End If
            ' Set-level names and settings are taken from the XML that was read, replacing
            ' whatever this instance held before Reset.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge copies the rows, plus any schema the typed wrappers lack, into the tables
            ' just added.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-caches tables, columns and the relation now that the merged columns exist.
            Me.InitVars
        Else
            ' Without an embedded schema, the XML is read directly into this instance's existing
            ' typed tables.
            Me.ReadXml(reader)
            ' Re-caches the fields after the read, matching the other branch so the typed
            ' accessors stay bound.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the set's current schema into memory and parses it back as an XmlSchema object
        ' for the serializer and the schema providers.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream. Without this, the reader would start at the end of what was just
        ' written and find nothing to parse.
        stream.Position = 0
        ' Passing Nothing as the validation handler means schema errors surface as exceptions
        ' instead of being reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand that re-caches both the set-level fields and every table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The result is Nothing when no such table exists, and CType
        ' throws InvalidCastException if the table exists but is not the typed class.
        Me.tableplantillasformularios = CType(MyBase.Tables("plantillasformularios"),plantillasformulariosDataTable)
        ' The per-table column refresh is skipped when initTable is False, as on the binary path,
        ' and also when the table is missing.
        If (initTable = true) Then
            If (Not (Me.tableplantillasformularios) Is Nothing) Then
                Me.tableplantillasformularios.InitVars
            End If
        End If
        ' The same lookup and optional column refresh for the parent table of the relation.
        Me.tableplantillasformularios_bsq = CType(MyBase.Tables("plantillasformularios_bsq"),plantillasformularios_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplantillasformularios_bsq) Is Nothing) Then
                Me.tableplantillasformularios_bsq.InitVars
            End If
        End If
        ' The same lookup and optional column refresh for the child table.
        Me.tableesquemasplantillas_bsq = CType(MyBase.Tables("esquemasplantillas_bsq"),esquemasplantillas_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableesquemasplantillas_bsq) Is Nothing) Then
                Me.tableesquemasplantillas_bsq.InitVars
            End If
        End If
        ' The relation is fetched by name on every call, so the field reflects what Relations
        ' holds now. Getesquemasplantillas_bsqRows checks for Nothing when such a relation is
        ' absent.
        Me.relationrelacion_plantillasformularios_bsq = Me.Relations("relacion_plantillasformularios_bsq")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the set-level identity used in XML: the DataSet name, an empty prefix, and the
        ' namespace that both schema providers publish through ds.Namespace.
        Me.DataSetName = "dsPlantillasFormularios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPlantillasFormularios.xsd"
        ' With EnforceConstraints True, the unique constraints on the three id columns are checked
        ' as rows are added or changed.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized output carry the schema, which the deserialization
        ' constructor reads back from the XmlSchema entry.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table builds its columns in its own constructor before being added. Both _bsq
        ' tables must exist before the relation below can name their columns.
        Me.tableplantillasformularios = New plantillasformulariosDataTable()
        MyBase.Tables.Add(Me.tableplantillasformularios)
        Me.tableplantillasformularios_bsq = New plantillasformularios_bsqDataTable()
        MyBase.Tables.Add(Me.tableplantillasformularios_bsq)
        Me.tableesquemasplantillas_bsq = New esquemasplantillas_bsqDataTable()
        MyBase.Tables.Add(Me.tableesquemasplantillas_bsq)
        ' Links plantillasformularios_bsq.id_plantillaformulario as parent to
        ' esquemasplantillas_bsq.id_plantillaformulario as child, both Integer. The final False
        ' creates no unique or foreign-key constraint, so a child may hold an id with no matching
        ' parent. The String-keyed plantillasformularios table takes no part.
        Me.relationrelacion_plantillasformularios_bsq = New Global.System.Data.DataRelation("relacion_plantillasformularios_bsq", New Global.System.Data.DataColumn() {Me.tableplantillasformularios_bsq.id_plantillaformularioColumn}, New Global.System.Data.DataColumn() {Me.tableesquemasplantillas_bsq.id_plantillaformularioColumn}, false)
        ' Adding the relation makes it visible to the rows' GetChildRows and GetParentRow lookups
        ' by name.
        Me.Relations.Add(Me.relationrelacion_plantillasformularios_bsq)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeplantillasformularios() As Boolean
        ' These private ShouldSerialize methods, named after each table property, return False so
        ' designer serialization writes none of the three tables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeplantillasformularios_bsq() As Boolean
        ' Returns False so the plantillasformularios_bsq table is left out of designer
        ' serialization, like the other two.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeesquemasplantillas_bsq() As Boolean
        ' Returns False so the esquemasplantillas_bsq table is left out of designer serialization,
        ' like the other two.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. An added table or relation is not picked up here, but a
        ' removed one must not stay referenced by the cached fields.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Re-reads every field by name. For a removed table the lookup now yields Nothing, so
            ' its typed property returns Nothing.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance is built only to supply its namespace and its schema text. Nothing is
        ' read from any other set.
        Dim ds As dsPlantillasFormularios = New dsPlantillasFormularios()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding one wildcard element restricted to the set's
        ' namespace. The full structure travels in the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The set's complete schema comes from GetSchemaSerializable and is the candidate for
        ' adding to xs.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is compared byte by byte
        ' with the candidate before deciding whether to add it.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate is serialized once into s1, and each existing schema is written
                ' into s2 in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2, so bytes left from a longer previous schema cannot
                    ' mix into this comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths are passed over without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each test reads one byte from each stream. For example, two 1200-byte
                        ' streams that first differ at index 37 fail on that read and leave
                        ' s1.Position at 38.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A position equal to s1.Length is treated as a match: the type is
                        ' returned and the candidate is not added to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block also runs on the early Return, so both memory streams are
                ' closed on every exit from the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or the loop found no match. Add then
        ' places the candidate in xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class plantillasformulariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of plantillasformulariosRow)
        
        ''' <summary>
        ''' Each column field is created in InitClass and re-read by name in InitVars. The Column
        ''' properties expose them to the typed rows, which use them as cell keys.
        ''' </summary>
        Private columnid_plantillaformulario As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columncodigoplantilla As Global.System.Data.DataColumn
        
        Private columnarchivo_imagen As Global.System.Data.DataColumn
        
        Private columnarchivo_reporte As Global.System.Data.DataColumn
        
        Private columnactivo As Global.System.Data.DataColumn
        
        Private columnactualizar As Global.System.Data.DataColumn
        
        Private columntipoplantilla As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' aud_fec_modif is this table's only Date column. Every other column here, including the
        ''' id, holds a String.
        ''' </summary>
        Private columnaud_fec_modif As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The name is set before InitClass and must match the string the set's InitVars,
            ' ReadXmlSerializable and deserialization lookups use.
            MyBase.New
            Me.TableName = "plantillasformularios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copy constructor used when a table read into a plain DataSet is wrapped. It copies
            ' identity settings only, and the columns arrive later through Merge. The source table
            ' must belong to a DataSet, because that set's settings are read.
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its set's value.
            ' Otherwise the new table keeps inheriting from whichever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names as text, so the locale is copied only when the
            ' table's culture differs from its set's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the set's. Under Option Compare
            ' Text, two namespaces that differ only in letter case count as equal.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Binary deserialization of a single table. The base restores the columns, and
            ' InitVars caches them because InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_plantillaformularioColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached id column. It is Nothing if InitVars found no column of that
                ' name.
                Return Me.columnid_plantillaformulario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigoplantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoplantilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property archivo_imagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_imagen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property archivo_reporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_reporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property activoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property actualizarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactualizar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipoplantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoplantilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aud_fec_modifColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached Date column used by the row's aud_fec_modif accessor.
                Return Me.columnaud_fec_modif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted, because the
                ' collection keeps them until AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As plantillasformulariosRow
            Get
                ' The index is a position in Rows, from 0 to Count - 1. The cast holds because
                ' NewRowFromBuilder creates every row as this type.
                Return CType(Me.Rows(index),plantillasformulariosRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events. The On... overrides below raise them after the
        ''' base handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformulariosRowChanging As plantillasformulariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformulariosRowChanged As plantillasformulariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformulariosRowDeleting As plantillasformulariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformulariosRowDeleted As plantillasformulariosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddplantillasformulariosRow(ByVal row As plantillasformulariosRow)
            ' Adds an existing typed row. It must come from this table's
            ' NewplantillasformulariosRow and must not already belong to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddplantillasformulariosRow(ByVal id_plantillaformulario As String, ByVal nombre As String, ByVal descripcion As String, ByVal codigoplantilla As String, ByVal archivo_imagen As String, ByVal archivo_reporte As String, ByVal activo As String, ByVal actualizar As String, ByVal tipoplantilla As String, ByVal aud_fec_modif As Date) As plantillasformulariosRow
            ' Creates a detached typed row, fills all ten columns at once, then appends it.
            Dim rowplantillasformulariosRow As plantillasformulariosRow = CType(Me.NewRow,plantillasformulariosRow)
            ' The array order must match the InitClass column order: id, nombre, descripcion,
            ' codigoplantilla, archivo_imagen, archivo_reporte, activo, actualizar, tipoplantilla,
            ' aud_fec_modif.
            Dim columnValuesArray() As Object = New Object() {id_plantillaformulario, nombre, descripcion, codigoplantilla, archivo_imagen, archivo_reporte, activo, actualizar, tipoplantilla, aud_fec_modif}
            ' Assigning ItemArray on a detached row only stores the values. A duplicate
            ' id_plantillaformulario is caught at the Rows.Add below while constraints are
            ' enforced.
            rowplantillasformulariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowplantillasformulariosRow)
            ' Returns the row that is now part of the table, so the caller can edit it further or
            ' read its values.
            Return rowplantillasformulariosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Schema-only copy through CreateInstance. InitVars then binds the clone's column
            ' fields to the clone's own columns.
            Dim cln As plantillasformulariosDataTable = CType(MyBase.Clone,plantillasformulariosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy create new instances through this override, so the copies
            ' keep the typed class.
            Return New plantillasformulariosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Re-reads every column by name. A name missing from Columns leaves its field Nothing,
            ' and any accessor that uses that field will then throw.
            Me.columnid_plantillaformulario = MyBase.Columns("id_plantillaformulario")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columncodigoplantilla = MyBase.Columns("codigoplantilla")
            Me.columnarchivo_imagen = MyBase.Columns("archivo_imagen")
            Me.columnarchivo_reporte = MyBase.Columns("archivo_reporte")
            Me.columnactivo = MyBase.Columns("activo")
            Me.columnactualizar = MyBase.Columns("actualizar")
            Me.columntipoplantilla = MyBase.Columns("tipoplantilla")
            Me.columnaud_fec_modif = MyBase.Columns("aud_fec_modif")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so XML output writes each value as a child
            ' element of the row, not as an attribute.
            Me.columnid_plantillaformulario = New Global.System.Data.DataColumn("id_plantillaformulario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_plantillaformulario)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columncodigoplantilla = New Global.System.Data.DataColumn("codigoplantilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoplantilla)
            Me.columnarchivo_imagen = New Global.System.Data.DataColumn("archivo_imagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_imagen)
            Me.columnarchivo_reporte = New Global.System.Data.DataColumn("archivo_reporte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_reporte)
            Me.columnactivo = New Global.System.Data.DataColumn("activo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactivo)
            Me.columnactualizar = New Global.System.Data.DataColumn("actualizar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactualizar)
            Me.columntipoplantilla = New Global.System.Data.DataColumn("tipoplantilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoplantilla)
            ' Date type for aud_fec_modif. AddplantillasformulariosRow takes a Date for it, and
            ' the row getter casts to Date.
            Me.columnaud_fec_modif = New Global.System.Data.DataColumn("aud_fec_modif", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaud_fec_modif)
            ' Unique constraint on the String id column. The False argument means it is not made
            ' the table's primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("plantillasformulariosKey1", New Global.System.Data.DataColumn() {Me.columnid_plantillaformulario}, false))
            Me.columnid_plantillaformulario.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewplantillasformulariosRow() As plantillasformulariosRow
            ' Returns a detached row with the table's columns. The row joins the table only when
            ' passed to AddplantillasformulariosRow or Rows.Add.
            Return CType(Me.NewRow,plantillasformulariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which makes every row in the table a
            ' plantillasformulariosRow.
            Return New plantillasformulariosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base uses this type when it allocates row arrays. This lets the typed array
            ' casts made by callers succeed.
            Return GetType(plantillasformulariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event. The cast holds because only typed
            ' rows exist in this table.
            MyBase.OnRowChanged(e)
            RaiseEvent plantillasformulariosRowChanged(Me, New plantillasformulariosRowChangeEvent(CType(e.Row,plantillasformulariosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed, so a handler of the base or typed
            ' event can still throw to stop it.
            MyBase.OnRowChanging(e)
            RaiseEvent plantillasformulariosRowChanging(Me, New plantillasformulariosRowChangeEvent(CType(e.Row,plantillasformulariosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion. The row is then marked Deleted, so its current values can no
            ' longer be read.
            MyBase.OnRowDeleted(e)
            RaiseEvent plantillasformulariosRowDeleted(Me, New plantillasformulariosRowChangeEvent(CType(e.Row,plantillasformulariosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, with the row still readable.
            MyBase.OnRowDeleting(e)
            RaiseEvent plantillasformulariosRowDeleting(Me, New plantillasformulariosRowChangeEvent(CType(e.Row,plantillasformulariosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveplantillasformulariosRow(ByVal row As plantillasformulariosRow)
            ' Rows.Remove deletes and accepts in one step, so the row leaves the table with no
            ' pending deletion to save.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes this table to the XML serializer as a sequence of schema elements followed
            ' by a DiffGram element, with fixed attributes naming the namespace and the table
            ' class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPlantillasFormularios = New dsPlantillasFormularios()
            ' First wildcard: zero or more elements from the XML Schema namespace, validated
            ' laxly. Decimal.MaxValue is how the schema object model expresses unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: a required element from the DiffGram namespace. MinOccurs is 1, and
            ' MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes record the set's namespace and the class name
            ' plantillasformulariosDataTable, read from a new dsPlantillasFormularios.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "plantillasformulariosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here the method follows GetTypedDataSetSchema's compare-then-add steps, using
            ' the schema of the whole set, not just this table.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate bytes are written once and compared against each existing
                    ' schema for the same namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each write so that only the current schema's bytes
                        ' are compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Lockstep byte reads stop at the first unequal pair or when s1 is
                            ' exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A position equal to Length ends the search and skips the Add,
                            ' leaving xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing the streams in Finally also covers the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the set's schema, which includes this table, when no existing schema was judged
            ' equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class plantillasformularios_bsqDataTable
        Inherits Global.System.Data.TypedTableBase(Of plantillasformularios_bsqRow)
        
        ''' <summary>
        ''' Unlike plantillasformulariosDataTable, this table's id_plantillaformulario is Integer,
        ''' and it has no actualizar or aud_fec_modif column.
        ''' </summary>
        Private columnid_plantillaformulario As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columncodigoplantilla As Global.System.Data.DataColumn
        
        Private columnarchivo_imagen As Global.System.Data.DataColumn
        
        Private columnarchivo_reporte As Global.System.Data.DataColumn
        
        Private columnactivo As Global.System.Data.DataColumn
        
        Private columntipoplantilla As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The set's InitVars, ReadXmlSerializable and relation setup all look this table up by
            ' exactly this name.
            Me.TableName = "plantillasformularios_bsq"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copy constructor used when wrapping a table from a plain DataSet. It copies identity
            ' settings only, and the columns come later through Merge.
            Me.TableName = table.TableName
            ' A setting is copied only when the source overrides its set's value. With Option
            ' Compare Text, the locale and namespace tests ignore letter case.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Binary table deserialization restores the columns in the base. InitVars then caches
            ' them, since InitClass is not run.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_plantillaformularioColumn() As Global.System.Data.DataColumn
            Get
                ' This Integer column is the parent side of relacion_plantillasformularios_bsq, so
                ' child rows match on its values.
                Return Me.columnid_plantillaformulario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigoplantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoplantilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property archivo_imagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_imagen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property archivo_reporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo_reporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property activoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipoplantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoplantilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in Rows, including any marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As plantillasformularios_bsqRow
            Get
                ' The positional typed indexer. An index outside 0 to Count - 1 is rejected by
                ' Rows.
                Return CType(Me.Rows(index),plantillasformularios_bsqRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, each raised by the matching On... override after the base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformularios_bsqRowChanging As plantillasformularios_bsqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformularios_bsqRowChanged As plantillasformularios_bsqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformularios_bsqRowDeleting As plantillasformularios_bsqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event plantillasformularios_bsqRowDeleted As plantillasformularios_bsqRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addplantillasformularios_bsqRow(ByVal row As plantillasformularios_bsqRow)
            ' Appends a row made by Newplantillasformularios_bsqRow that is not yet in any table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addplantillasformularios_bsqRow(ByVal id_plantillaformulario As Integer, ByVal nombre As String, ByVal descripcion As String, ByVal codigoplantilla As String, ByVal archivo_imagen As String, ByVal archivo_reporte As String, ByVal activo As String, ByVal tipoplantilla As String) As plantillasformularios_bsqRow
            ' Creates, fills and appends a row in one call, then returns it.
            Dim rowplantillasformularios_bsqRow As plantillasformularios_bsqRow = CType(Me.NewRow,plantillasformularios_bsqRow)
            ' Eight values in InitClass order, starting with the Integer id. For example,
            ' Addplantillasformularios_bsqRow(4, ...) creates a parent whose children are the
            ' esquemasplantillas_bsq rows holding id_plantillaformulario 4.
            Dim columnValuesArray() As Object = New Object() {id_plantillaformulario, nombre, descripcion, codigoplantilla, archivo_imagen, archivo_reporte, activo, tipoplantilla}
            rowplantillasformularios_bsqRow.ItemArray = columnValuesArray
            ' The unique constraint on the id makes this Add fail for an id already in the table
            ' while constraints are enforced.
            Me.Rows.Add(rowplantillasformularios_bsqRow)
            Return rowplantillasformularios_bsqRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Schema-only copy. InitVars binds the clone's fields to its own columns.
            Dim cln As plantillasformularios_bsqDataTable = CType(MyBase.Clone,plantillasformularios_bsqDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Keeps clones and copies of this table typed.
            Return New plantillasformularios_bsqDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Re-caches each column field by name. The relation in InitClass depends on
            ' id_plantillaformularioColumn being set.
            Me.columnid_plantillaformulario = MyBase.Columns("id_plantillaformulario")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columncodigoplantilla = MyBase.Columns("codigoplantilla")
            Me.columnarchivo_imagen = MyBase.Columns("archivo_imagen")
            Me.columnarchivo_reporte = MyBase.Columns("archivo_reporte")
            Me.columnactivo = MyBase.Columns("activo")
            Me.columntipoplantilla = MyBase.Columns("tipoplantilla")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The Integer type here matches the child column's type, which the relation requires
            ' of its parent and child columns.
            Me.columnid_plantillaformulario = New Global.System.Data.DataColumn("id_plantillaformulario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_plantillaformulario)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columncodigoplantilla = New Global.System.Data.DataColumn("codigoplantilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoplantilla)
            Me.columnarchivo_imagen = New Global.System.Data.DataColumn("archivo_imagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_imagen)
            Me.columnarchivo_reporte = New Global.System.Data.DataColumn("archivo_reporte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo_reporte)
            Me.columnactivo = New Global.System.Data.DataColumn("activo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactivo)
            Me.columntipoplantilla = New Global.System.Data.DataColumn("tipoplantilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoplantilla)
            ' Only the id is unique here, and it is not made the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("plantillasformularios_bsqKey1", New Global.System.Data.DataColumn() {Me.columnid_plantillaformulario}, false))
            Me.columnid_plantillaformulario.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newplantillasformularios_bsqRow() As plantillasformularios_bsqRow
            ' Returns a detached typed row, with every column at its default, that is not yet in
            ' the table.
            Return CType(Me.NewRow,plantillasformularios_bsqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row here is a plantillasformularios_bsqRow.
            Return New plantillasformularios_bsqRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base uses this type to allocate row arrays, including the child-row arrays
            ' returned by Getesquemasplantillas_bsqRows.
            Return GetType(plantillasformularios_bsqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event fires first, then the typed one, with the row cast to the typed
            ' class.
            MyBase.OnRowChanged(e)
            RaiseEvent plantillasformularios_bsqRowChanged(Me, New plantillasformularios_bsqRowChangeEvent(CType(e.Row,plantillasformularios_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler can still throw here to block the change before it is committed.
            MyBase.OnRowChanging(e)
            RaiseEvent plantillasformularios_bsqRowChanging(Me, New plantillasformularios_bsqRowChangeEvent(CType(e.Row,plantillasformularios_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed here is already marked Deleted.
            MyBase.OnRowDeleted(e)
            RaiseEvent plantillasformularios_bsqRowDeleted(Me, New plantillasformularios_bsqRowChangeEvent(CType(e.Row,plantillasformularios_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row is still readable, before the deletion takes effect.
            MyBase.OnRowDeleting(e)
            RaiseEvent plantillasformularios_bsqRowDeleting(Me, New plantillasformularios_bsqRowChangeEvent(CType(e.Row,plantillasformularios_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeplantillasformularios_bsqRow(ByVal row As plantillasformularios_bsqRow)
            ' Deletes and accepts in one step. Child rows that reference this id stay in the child
            ' table, because the relation has no constraint to cascade.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider for this table. It has the same shape as the other table providers,
            ' with tableTypeName fixed to plantillasformularios_bsqDataTable.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPlantillasFormularios = New dsPlantillasFormularios()
            ' Zero or more elements from the XML Schema namespace, processed laxly, where
            ' Decimal.MaxValue means unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' One required DiffGram element follows the schema elements.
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
            attribute2.FixedValue = "plantillasformularios_bsqDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The set's full schema is the candidate checked against xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the candidate once, then compares it with each schema xs already
                    ' holds for the namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only equal-length streams go on to the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Example: if the streams first differ at index 500, this loop stops
                            ' with s1.Position at 501.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length returns without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on both the normal and the early-return exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the candidate when xs lacked the namespace or no comparison ended at Length.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class esquemasplantillas_bsqDataTable
        Inherits Global.System.Data.TypedTableBase(Of esquemasplantillas_bsqRow)
        
        ''' <summary>
        ''' id_esquemaplantilla is this table's own unique key, and id_plantillaformulario is the
        ''' child side of the relation.
        ''' </summary>
        Private columnid_esquemaplantilla As Global.System.Data.DataColumn
        
        Private columnid_plantillaformulario As Global.System.Data.DataColumn
        
        Private columnhoja As Global.System.Data.DataColumn
        
        Private columntipo_campo As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' orden, posicion, tamano and maxlength are String columns, so sorting by them compares
        ''' text: '10' comes before '9'.
        ''' </summary>
        Private columnorden As Global.System.Data.DataColumn
        
        Private columnposicion As Global.System.Data.DataColumn
        
        Private columntamano As Global.System.Data.DataColumn
        
        Private columnmaxlength As Global.System.Data.DataColumn
        
        Private columnes_requerido As Global.System.Data.DataColumn
        
        Private columnactivo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name must stay esquemasplantillas_bsq, because the set's lookups and the
            ' relation both use it.
            Me.TableName = "esquemasplantillas_bsq"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies the source table's name and identity settings. The columns are added later by
            ' Merge.
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source table differs from its own set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locale comparison uses culture names as text, case-insensitive under Option
            ' Compare Text.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Binary deserialization followed by InitVars to cache the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_esquemaplantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_esquemaplantilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_plantillaformularioColumn() As Global.System.Data.DataColumn
            Get
                ' Child key column. GetChildRows on a parent and GetParentRow on this row compare
                ' its value with the parent's id_plantillaformulario.
                Return Me.columnid_plantillaformulario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhoja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipo_campoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_campo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ordenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorden
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property posicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tamanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maxlengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property es_requeridoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnes_requerido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property activoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted until AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As esquemasplantillas_bsqRow
            Get
                ' The typed positional indexer, valid from 0 to Count - 1.
                Return CType(Me.Rows(index),esquemasplantillas_bsqRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised after the base events by the overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event esquemasplantillas_bsqRowChanging As esquemasplantillas_bsqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event esquemasplantillas_bsqRowChanged As esquemasplantillas_bsqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event esquemasplantillas_bsqRowDeleting As esquemasplantillas_bsqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event esquemasplantillas_bsqRowDeleted As esquemasplantillas_bsqRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addesquemasplantillas_bsqRow(ByVal row As esquemasplantillas_bsqRow)
            ' Adds a detached typed row from Newesquemasplantillas_bsqRow. The relation does not
            ' check that its parent id exists.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addesquemasplantillas_bsqRow(ByVal id_esquemaplantilla As Integer, ByVal parentplantillasformularios_bsqRowByrelacion_plantillasformularios_bsq As plantillasformularios_bsqRow, ByVal hoja As String, ByVal tipo_campo As String, ByVal nombre As String, ByVal orden As String, ByVal posicion As String, ByVal tamano As String, ByVal maxlength As String, ByVal es_requerido As String, ByVal activo As String) As esquemasplantillas_bsqRow
            ' Builds the row from its scalar values plus an optional parent row, which supplies
            ' the foreign id.
            Dim rowesquemasplantillas_bsqRow As esquemasplantillas_bsqRow = CType(Me.NewRow,esquemasplantillas_bsqRow)
            ' Position 1, the id_plantillaformulario slot, starts as Nothing, and that value is
            ' what goes into ItemArray if no parent is given.
            Dim columnValuesArray() As Object = New Object() {id_esquemaplantilla, Nothing, hoja, tipo_campo, nombre, orden, posicion, tamano, maxlength, es_requerido, activo}
            ' With a parent, slot 1 takes the parent's first column, id_plantillaformulario. For
            ' example, a parent with id 7 yields a child whose id_plantillaformulario is 7.
            If (Not (parentplantillasformularios_bsqRowByrelacion_plantillasformularios_bsq) Is Nothing) Then
                ' Index 0 relies on id_plantillaformulario being the first column added in the
                ' parent table's InitClass.
                columnValuesArray(1) = parentplantillasformularios_bsqRowByrelacion_plantillasformularios_bsq(0)
            End If
            rowesquemasplantillas_bsqRow.ItemArray = columnValuesArray
            ' A repeated id_esquemaplantilla fails here under the unique constraint, while a
            ' repeated parent id is allowed.
            Me.Rows.Add(rowesquemasplantillas_bsqRow)
            Return rowesquemasplantillas_bsqRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Schema-only clone whose fields InitVars rebinds to the clone's own columns.
            Dim cln As esquemasplantillas_bsqDataTable = CType(MyBase.Clone,esquemasplantillas_bsqDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Keeps Clone and Copy results typed as esquemasplantillas_bsqDataTable.
            Return New esquemasplantillas_bsqDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Re-reads all eleven columns by name. A missing name leaves its field Nothing.
            Me.columnid_esquemaplantilla = MyBase.Columns("id_esquemaplantilla")
            Me.columnid_plantillaformulario = MyBase.Columns("id_plantillaformulario")
            Me.columnhoja = MyBase.Columns("hoja")
            Me.columntipo_campo = MyBase.Columns("tipo_campo")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnorden = MyBase.Columns("orden")
            Me.columnposicion = MyBase.Columns("posicion")
            Me.columntamano = MyBase.Columns("tamano")
            Me.columnmaxlength = MyBase.Columns("maxlength")
            Me.columnes_requerido = MyBase.Columns("es_requerido")
            Me.columnactivo = MyBase.Columns("activo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Both id columns are Integer. The second must match the parent column's type for the
            ' relation to be created.
            Me.columnid_esquemaplantilla = New Global.System.Data.DataColumn("id_esquemaplantilla", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_esquemaplantilla)
            Me.columnid_plantillaformulario = New Global.System.Data.DataColumn("id_plantillaformulario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_plantillaformulario)
            Me.columnhoja = New Global.System.Data.DataColumn("hoja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhoja)
            Me.columntipo_campo = New Global.System.Data.DataColumn("tipo_campo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_campo)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnorden = New Global.System.Data.DataColumn("orden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorden)
            Me.columnposicion = New Global.System.Data.DataColumn("posicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposicion)
            Me.columntamano = New Global.System.Data.DataColumn("tamano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamano)
            Me.columnmaxlength = New Global.System.Data.DataColumn("maxlength", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxlength)
            Me.columnes_requerido = New Global.System.Data.DataColumn("es_requerido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnes_requerido)
            Me.columnactivo = New Global.System.Data.DataColumn("activo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactivo)
            ' Only id_esquemaplantilla is unique. Many rows may share one id_plantillaformulario,
            ' which is what lets one parent have several children.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("esquemasplantillas_bsqKey1", New Global.System.Data.DataColumn() {Me.columnid_esquemaplantilla}, false))
            Me.columnid_esquemaplantilla.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newesquemasplantillas_bsqRow() As esquemasplantillas_bsqRow
            ' Returns a detached typed row that must be added before it appears in the table.
            Return CType(Me.NewRow,esquemasplantillas_bsqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, so every row here is an esquemasplantillas_bsqRow.
            Return New esquemasplantillas_bsqRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Lets the base allocate typed row arrays, which the parent row's GetChildRows cast
            ' depends on.
            Return GetType(esquemasplantillas_bsqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event with the cast row.
            MyBase.OnRowChanged(e)
            RaiseEvent esquemasplantillas_bsqRowChanged(Me, New esquemasplantillas_bsqRowChangeEvent(CType(e.Row,esquemasplantillas_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event. Either can throw to reject the
            ' pending change.
            MyBase.OnRowChanging(e)
            RaiseEvent esquemasplantillas_bsqRowChanging(Me, New esquemasplantillas_bsqRowChangeEvent(CType(e.Row,esquemasplantillas_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is Deleted by this point, and its current values are unavailable.
            MyBase.OnRowDeleted(e)
            RaiseEvent esquemasplantillas_bsqRowDeleted(Me, New esquemasplantillas_bsqRowChangeEvent(CType(e.Row,esquemasplantillas_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent esquemasplantillas_bsqRowDeleting(Me, New esquemasplantillas_bsqRowChangeEvent(CType(e.Row,esquemasplantillas_bsqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeesquemasplantillas_bsqRow(ByVal row As esquemasplantillas_bsqRow)
            ' Removes the row at once with no pending deletion. The parent row is unaffected.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Provider that describes this table to the XML serializer, with tableTypeName fixed
            ' to esquemasplantillas_bsqDataTable.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPlantillasFormularios = New dsPlantillasFormularios()
            ' Zero or more laxly processed XML Schema elements, unbounded via Decimal.MaxValue.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' A single required DiffGram element.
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
            attribute2.FixedValue = "esquemasplantillas_bsqDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The set's schema, produced by a new instance, is the candidate for xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Candidate bytes are written once and compared with each schema already held
                    ' for the namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, and the loop stops at the first
                            ' differing byte pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching Length returns early and skips the Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally closes both streams on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the candidate schema to xs when no earlier return occurred.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class plantillasformulariosRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table this row belongs to, cached at construction so the accessors reach its
        ''' column fields directly.
        ''' </summary>
        Private tableplantillasformularios As plantillasformulariosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Only the table's NewRowFromBuilder supplies the builder, so Me.Table is already a
            ' plantillasformulariosDataTable and the cast holds.
            MyBase.New(rb)
            Me.tableplantillasformularios = CType(Me.Table,plantillasformulariosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_plantillaformulario() As String
            Get
                ' A DBNull cell cannot be converted to String, and the resulting
                ' InvalidCastException is rethrown as StrongTypingException with the original as
                ' the inner exception. Call Isid_plantillaformularioNull first to avoid it.
                Try 
                    Return CType(Me(Me.tableplantillasformularios.id_plantillaformularioColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table and says the value is DBNull.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_plantillaformulario' de la tabla 'plantillasformularios' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Writes through the base indexer, so the unique constraint on the id and the
                ' row-change events both apply.
                Me(Me.tableplantillasformularios.id_plantillaformularioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    ' Reading a DBNull nombre throws StrongTypingException, so check IsnombreNull
                    ' first.
                    Return CType(Me(Me.tableplantillasformularios.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'plantillasformularios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    ' descripcion follows the same rule: a DBNull cell makes this getter throw.
                    Return CType(Me(Me.tableplantillasformularios.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'plantillasformularios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigoplantilla() As String
            Get
                Try 
                    ' Like the other String accessors, this converts with CType and wraps a failed
                    ' conversion.
                    Return CType(Me(Me.tableplantillasformularios.codigoplantillaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigoplantilla' de la tabla 'plantillasformularios' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.codigoplantillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property archivo_imagen() As String
            Get
                Try 
                    ' The column stores whatever string the setter receives, with no format check.
                    Return CType(Me(Me.tableplantillasformularios.archivo_imagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_imagen' de la tabla 'plantillasformularios' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.archivo_imagenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property archivo_reporte() As String
            Get
                Try 
                    ' A DBNull value surfaces as StrongTypingException, never as Nothing.
                    Return CType(Me(Me.tableplantillasformularios.archivo_reporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_reporte' de la tabla 'plantillasformularios' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.archivo_reporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property activo() As String
            Get
                Try 
                    ' activo is a String column here, so the value is returned exactly as stored.
                    Return CType(Me(Me.tableplantillasformularios.activoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'activo' de la tabla 'plantillasformularios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.activoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property actualizar() As String
            Get
                Try 
                    ' actualizar exists only in this table, not in the _bsq tables.
                    Return CType(Me(Me.tableplantillasformularios.actualizarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'actualizar' de la tabla 'plantillasformularios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.actualizarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoplantilla() As String
            Get
                Try 
                    ' A DBNull tipoplantilla makes this getter throw. IstipoplantillaNull tests
                    ' for that case.
                    Return CType(Me(Me.tableplantillasformularios.tipoplantillaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipoplantilla' de la tabla 'plantillasformularios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios.tipoplantillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aud_fec_modif() As Date
            Get
                Try 
                    ' CType to Date also fails on DBNull, so check Isaud_fec_modifNull before
                    ' reading.
                    Return CType(Me(Me.tableplantillasformularios.aud_fec_modifColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aud_fec_modif' de la tabla 'plantillasformularios' es DBNull.", e)
                End Try
            End Get
            Set
                ' The column's Date type means the stored value is always a Date or DBNull.
                Me(Me.tableplantillasformularios.aud_fec_modifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_plantillaformularioNull() As Boolean
            ' IsNull is True for a DBNull cell. A new row holds DBNull here until a value is
            ' assigned, since InitClass sets no default.
            Return Me.IsNull(Me.tableplantillasformularios.id_plantillaformularioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_plantillaformularioNull()
            ' Convert.DBNull is DBNull.Value. Writing it makes Isid_plantillaformularioNull return
            ' True and the getter throw.
            Me(Me.tableplantillasformularios.id_plantillaformularioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreNull() As Boolean
            ' Tests nombre for DBNull without the exception the getter would raise.
            Return Me.IsNull(Me.tableplantillasformularios.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreNull()
            ' After this call, the nombre getter throws until a new value is assigned.
            Me(Me.tableplantillasformularios.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableplantillasformularios.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodigoplantillaNull() As Boolean
            ' Use this before reading codigoplantilla on rows that may lack a value.
            Return Me.IsNull(Me.tableplantillasformularios.codigoplantillaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodigoplantillaNull()
            Me(Me.tableplantillasformularios.codigoplantillaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarchivo_imagenNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios.archivo_imagenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarchivo_imagenNull()
            Me(Me.tableplantillasformularios.archivo_imagenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarchivo_reporteNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios.archivo_reporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarchivo_reporteNull()
            Me(Me.tableplantillasformularios.archivo_reporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactivoNull() As Boolean
            ' True when activo holds DBNull, as it does on a fresh row.
            Return Me.IsNull(Me.tableplantillasformularios.activoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactivoNull()
            Me(Me.tableplantillasformularios.activoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactualizarNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios.actualizarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactualizarNull()
            Me(Me.tableplantillasformularios.actualizarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoplantillaNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios.tipoplantillaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoplantillaNull()
            Me(Me.tableplantillasformularios.tipoplantillaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isaud_fec_modifNull() As Boolean
            ' Tests the Date column, whose getter cannot return a value for DBNull.
            Return Me.IsNull(Me.tableplantillasformularios.aud_fec_modifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setaud_fec_modifNull()
            ' Clears the audit date to DBNull, so Isaud_fec_modifNull turns True.
            Me(Me.tableplantillasformularios.aud_fec_modifColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class plantillasformularios_bsqRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed parent table, cached for the column lookups and the relation navigation below.
        ''' </summary>
        Private tableplantillasformularios_bsq As plantillasformularios_bsqDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows here are created only through the table's
            ' NewRowFromBuilder.
            Me.tableplantillasformularios_bsq = CType(Me.Table,plantillasformularios_bsqDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_plantillaformulario() As Integer
            Get
                Try 
                    ' CType to Integer throws on DBNull, and that failure is reported as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableplantillasformularios_bsq.id_plantillaformularioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_plantillaformulario' de la tabla 'plantillasformularios_bsq"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                ' Changing this id changes which child rows GetChildRows finds, because the
                ' relation matches on this value.
                Me(Me.tableplantillasformularios_bsq.id_plantillaformularioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    ' nombre is a String, and a DBNull cell makes this getter throw.
                    Return CType(Me(Me.tableplantillasformularios_bsq.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'plantillasformularios_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableplantillasformularios_bsq.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'plantillasformularios_bsq' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigoplantilla() As String
            Get
                Try 
                    Return CType(Me(Me.tableplantillasformularios_bsq.codigoplantillaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigoplantilla' de la tabla 'plantillasformularios_bsq' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.codigoplantillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property archivo_imagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableplantillasformularios_bsq.archivo_imagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_imagen' de la tabla 'plantillasformularios_bsq' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.archivo_imagenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property archivo_reporte() As String
            Get
                Try 
                    Return CType(Me(Me.tableplantillasformularios_bsq.archivo_reporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo_reporte' de la tabla 'plantillasformularios_bsq' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.archivo_reporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property activo() As String
            Get
                Try 
                    Return CType(Me(Me.tableplantillasformularios_bsq.activoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'activo' de la tabla 'plantillasformularios_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.activoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoplantilla() As String
            Get
                Try 
                    Return CType(Me(Me.tableplantillasformularios_bsq.tipoplantillaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipoplantilla' de la tabla 'plantillasformularios_bsq' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplantillasformularios_bsq.tipoplantillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_plantillaformularioNull() As Boolean
            ' Tests the parent key for DBNull. Such a row has no matching children, since child
            ' ids are Integer values.
            Return Me.IsNull(Me.tableplantillasformularios_bsq.id_plantillaformularioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_plantillaformularioNull()
            ' Leaves the parent key empty, and reading id_plantillaformulario then throws.
            Me(Me.tableplantillasformularios_bsq.id_plantillaformularioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreNull()
            Me(Me.tableplantillasformularios_bsq.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableplantillasformularios_bsq.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodigoplantillaNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.codigoplantillaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodigoplantillaNull()
            Me(Me.tableplantillasformularios_bsq.codigoplantillaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarchivo_imagenNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.archivo_imagenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarchivo_imagenNull()
            Me(Me.tableplantillasformularios_bsq.archivo_imagenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarchivo_reporteNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.archivo_reporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarchivo_reporteNull()
            Me(Me.tableplantillasformularios_bsq.archivo_reporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactivoNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.activoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactivoNull()
            Me(Me.tableplantillasformularios_bsq.activoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoplantillaNull() As Boolean
            Return Me.IsNull(Me.tableplantillasformularios_bsq.tipoplantillaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoplantillaNull()
            Me(Me.tableplantillasformularios_bsq.tipoplantillaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Getesquemasplantillas_bsqRows() As esquemasplantillas_bsqRow()
            ' If the table's child relations hold no relation of this name, an empty array is
            ' returned. An upper bound of -1 means zero elements, and GetChildRows is never
            ' called.
            If (Me.Table.ChildRelations("relacion_plantillasformularios_bsq") Is Nothing) Then
                Return New esquemasplantillas_bsqRow(-1) {}
            Else
                ' Returns the esquemasplantillas_bsq rows whose id_plantillaformulario equals this
                ' row's. For example, a parent with id 5 and child rows holding 5, 5 and 8 gets
                ' two rows back. The array cast relies on the child table's GetRowType.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("relacion_plantillasformularios_bsq")),esquemasplantillas_bsqRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class esquemasplantillas_bsqRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed child table, cached for the column fields the accessors use.
        ''' </summary>
        Private tableesquemasplantillas_bsq As esquemasplantillas_bsqDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder comes from the table's NewRowFromBuilder, so this cast succeeds.
            Me.tableesquemasplantillas_bsq = CType(Me.Table,esquemasplantillas_bsqDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_esquemaplantilla() As Integer
            Get
                Try 
                    ' Integer key of this row. DBNull surfaces as StrongTypingException.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.id_esquemaplantillaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_esquemaplantilla' de la tabla 'esquemasplantillas_bsq' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.id_esquemaplantillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_plantillaformulario() As Integer
            Get
                Try 
                    ' The foreign id read as Integer. Setting it directly re-links the row to
                    ' whichever parent holds that id.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.id_plantillaformularioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_plantillaformulario' de la tabla 'esquemasplantillas_bsq'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.id_plantillaformularioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hoja() As String
            Get
                Try 
                    ' hoja is a String column, and a DBNull value throws StrongTypingException.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.hojaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'hoja' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.hojaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_campo() As String
            Get
                Try 
                    Return CType(Me(Me.tableesquemasplantillas_bsq.tipo_campoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_campo' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.tipo_campoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableesquemasplantillas_bsq.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property orden() As String
            Get
                Try 
                    ' orden is returned as text, so any ordering by it compares strings.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.ordenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'orden' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.ordenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property posicion() As String
            Get
                Try 
                    ' posicion holds a String and follows the same DBNull rule as the other
                    ' accessors.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.posicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'posicion' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.posicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tamano() As String
            Get
                Try 
                    ' tamano holds a String, not a number. Parsing is left to the caller.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.tamanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tamano' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.tamanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maxlength() As String
            Get
                Try 
                    ' maxlength is also stored as text, in the same way as tamano.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.maxlengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'maxlength' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.maxlengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property es_requerido() As String
            Get
                Try 
                    ' es_requerido is a String column. The getter performs no conversion to
                    ' Boolean.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.es_requeridoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'es_requerido' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.es_requeridoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property activo() As String
            Get
                Try 
                    ' activo here is this child table's own column, separate from the parent
                    ' table's activo.
                    Return CType(Me(Me.tableesquemasplantillas_bsq.activoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'activo' de la tabla 'esquemasplantillas_bsq' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableesquemasplantillas_bsq.activoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property plantillasformularios_bsqRow() As plantillasformularios_bsqRow
            Get
                ' Finds the parent through the relation. The result is Nothing when no
                ' plantillasformularios_bsq row has a matching id, which the missing foreign-key
                ' constraint allows.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("relacion_plantillasformularios_bsq")),plantillasformularios_bsqRow)
            End Get
            Set
                ' SetParentRow copies the parent's id_plantillaformulario into this row's child
                ' column. For example, assigning a parent with id 12 sets this row's
                ' id_plantillaformulario to 12.
                Me.SetParentRow(value, Me.Table.ParentRelations("relacion_plantillasformularios_bsq"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_esquemaplantillaNull() As Boolean
            ' True when the row's own key is DBNull. The unique constraint still governs the
            ' non-null ids.
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.id_esquemaplantillaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_esquemaplantillaNull()
            Me(Me.tableesquemasplantillas_bsq.id_esquemaplantillaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_plantillaformularioNull() As Boolean
            ' A DBNull foreign id means the plantillasformularios_bsqRow getter finds no parent.
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.id_plantillaformularioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_plantillaformularioNull()
            ' Clearing the foreign id detaches the row from its parent as seen through the
            ' relation.
            Me(Me.tableesquemasplantillas_bsq.id_plantillaformularioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IshojaNull() As Boolean
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.hojaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SethojaNull()
            Me(Me.tableesquemasplantillas_bsq.hojaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_campoNull() As Boolean
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.tipo_campoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_campoNull()
            Me(Me.tableesquemasplantillas_bsq.tipo_campoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreNull()
            Me(Me.tableesquemasplantillas_bsq.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsordenNull() As Boolean
            ' Tests orden for DBNull before the getter is used.
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.ordenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetordenNull()
            Me(Me.tableesquemasplantillas_bsq.ordenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsposicionNull() As Boolean
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.posicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetposicionNull()
            Me(Me.tableesquemasplantillas_bsq.posicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstamanoNull() As Boolean
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.tamanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettamanoNull()
            Me(Me.tableesquemasplantillas_bsq.tamanoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmaxlengthNull() As Boolean
            ' Tests maxlength, which new rows hold as DBNull until set.
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.maxlengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmaxlengthNull()
            Me(Me.tableesquemasplantillas_bsq.maxlengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ises_requeridoNull() As Boolean
            ' Tests es_requerido for DBNull, as the getter would throw on it.
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.es_requeridoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setes_requeridoNull()
            Me(Me.tableesquemasplantillas_bsq.es_requeridoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactivoNull() As Boolean
            Return Me.IsNull(Me.tableesquemasplantillas_bsq.activoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactivoNull()
            ' Clears activo to DBNull, after which IsactivoNull returns True.
            Me(Me.tableesquemasplantillas_bsq.activoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class plantillasformulariosRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, as handed in by the table's On... overrides.
        ''' </summary>
        Private eventRow As plantillasformulariosRow
        
        ''' <summary>
        ''' The DataRowAction from the base event, such as Add, Change or Delete, passed through
        ''' unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As plantillasformulariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the row reference as received. Nothing here copies the row's values.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As plantillasformulariosRow
            Get
                ' Returns the stored row. In a Deleted event its current values cannot be read.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action that the base event reported.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class plantillasformularios_bsqRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row from the plantillasformularios_bsq events.
        ''' </summary>
        Private eventRow As plantillasformularios_bsqRow
        
        ''' <summary>
        ''' The action copied from the base DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As plantillasformularios_bsqRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Keeps the same row object the table cast from e.Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As plantillasformularios_bsqRow
            Get
                ' The row is already typed, so handlers need no cast.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells handlers which kind of change raised the event.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class esquemasplantillas_bsqRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row from the esquemasplantillas_bsq events.
        ''' </summary>
        Private eventRow As esquemasplantillas_bsqRow
        
        ''' <summary>
        ''' The action from the base event, unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As esquemasplantillas_bsqRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the row and the action exactly as the table passed them.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As esquemasplantillas_bsqRow
            Get
                ' Handlers can follow plantillasformularios_bsqRow from this row to reach its
                ' parent.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action returned here matches the one in the base event that triggered this
                ' typed event.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
