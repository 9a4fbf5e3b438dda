Option Compare Text
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsParametros"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsParametros
    Inherits Global.System.Data.DataSet
    
    Private tabledeftablascampos As deftablascamposDataTable
    
    Private tabletiposdocumentos As tiposdocumentosDataTable
    
    Private tablepaises As paisesDataTable
    
    Private tablecategorias As categoriasDataTable
    
    Private tableestadosciviles As estadoscivilesDataTable
    
    Private tabletiposcategoriaspruebas As tiposcategoriaspruebasDataTable
    
    Private tabletiposexpedientes As tiposexpedientesDataTable
    
    Private tabletiposdomicilios As tiposdomiciliosDataTable
    
    Private tableinstancias As instanciasDataTable
    
    Private tableestadospruebas As estadospruebasDataTable
    
    Private tabletipospersonas As tipospersonasDataTable
    
    Private tablepropietario_bsq As propietario_bsqDataTable
    
    Private tableprovincias As provinciasDataTable
    
    Private tableparametrosgenerales_bsq As parametrosgenerales_bsqDataTable
    
    Private tabletiposresponsables_bsq As tiposresponsables_bsqDataTable
    
    Private tabletipos_bsq As tipos_bsqDataTable
    
    Private tabletipospagos As tipospagosDataTable
    
    Private tabletiposcomprobantesreferencias_bsq As tiposcomprobantesreferencias_bsqDataTable
    
    Private tablecomprobantesletras As comprobantesletrasDataTable
    
    Private tablemodulos As modulosDataTable
    
    Private tableprioridades As prioridadesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("deftablascampos")) Is Nothing) Then
                MyBase.Tables.Add(New deftablascamposDataTable(ds.Tables("deftablascampos")))
            End If
            If (Not (ds.Tables("tiposdocumentos")) Is Nothing) Then
                MyBase.Tables.Add(New tiposdocumentosDataTable(ds.Tables("tiposdocumentos")))
            End If
            If (Not (ds.Tables("paises")) Is Nothing) Then
                MyBase.Tables.Add(New paisesDataTable(ds.Tables("paises")))
            End If
            If (Not (ds.Tables("categorias")) Is Nothing) Then
                MyBase.Tables.Add(New categoriasDataTable(ds.Tables("categorias")))
            End If
            If (Not (ds.Tables("estadosciviles")) Is Nothing) Then
                MyBase.Tables.Add(New estadoscivilesDataTable(ds.Tables("estadosciviles")))
            End If
            If (Not (ds.Tables("tiposcategoriaspruebas")) Is Nothing) Then
                MyBase.Tables.Add(New tiposcategoriaspruebasDataTable(ds.Tables("tiposcategoriaspruebas")))
            End If
            If (Not (ds.Tables("tiposexpedientes")) Is Nothing) Then
                MyBase.Tables.Add(New tiposexpedientesDataTable(ds.Tables("tiposexpedientes")))
            End If
            If (Not (ds.Tables("tiposdomicilios")) Is Nothing) Then
                MyBase.Tables.Add(New tiposdomiciliosDataTable(ds.Tables("tiposdomicilios")))
            End If
            If (Not (ds.Tables("instancias")) Is Nothing) Then
                MyBase.Tables.Add(New instanciasDataTable(ds.Tables("instancias")))
            End If
            If (Not (ds.Tables("estadospruebas")) Is Nothing) Then
                MyBase.Tables.Add(New estadospruebasDataTable(ds.Tables("estadospruebas")))
            End If
            If (Not (ds.Tables("tipospersonas")) Is Nothing) Then
                MyBase.Tables.Add(New tipospersonasDataTable(ds.Tables("tipospersonas")))
            End If
            If (Not (ds.Tables("propietario_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New propietario_bsqDataTable(ds.Tables("propietario_bsq")))
            End If
            If (Not (ds.Tables("provincias")) Is Nothing) Then
                MyBase.Tables.Add(New provinciasDataTable(ds.Tables("provincias")))
            End If
            If (Not (ds.Tables("parametrosgenerales_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosgenerales_bsqDataTable(ds.Tables("parametrosgenerales_bsq")))
            End If
            If (Not (ds.Tables("tiposresponsables_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New tiposresponsables_bsqDataTable(ds.Tables("tiposresponsables_bsq")))
            End If
            If (Not (ds.Tables("tipos_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New tipos_bsqDataTable(ds.Tables("tipos_bsq")))
            End If
            If (Not (ds.Tables("tipospagos")) Is Nothing) Then
                MyBase.Tables.Add(New tipospagosDataTable(ds.Tables("tipospagos")))
            End If
            If (Not (ds.Tables("tiposcomprobantesreferencias_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New tiposcomprobantesreferencias_bsqDataTable(ds.Tables("tiposcomprobantesreferencias_bsq")))
            End If
            If (Not (ds.Tables("comprobantesletras")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesletrasDataTable(ds.Tables("comprobantesletras")))
            End If
            If (Not (ds.Tables("modulos")) Is Nothing) Then
                MyBase.Tables.Add(New modulosDataTable(ds.Tables("modulos")))
            End If
            If (Not (ds.Tables("prioridades")) Is Nothing) Then
                MyBase.Tables.Add(New prioridadesDataTable(ds.Tables("prioridades")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property deftablascampos() As deftablascamposDataTable
        Get
            Return Me.tabledeftablascampos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposdocumentos() As tiposdocumentosDataTable
        Get
            Return Me.tabletiposdocumentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paises() As paisesDataTable
        Get
            Return Me.tablepaises
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property categorias() As categoriasDataTable
        Get
            Return Me.tablecategorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estadosciviles() As estadoscivilesDataTable
        Get
            Return Me.tableestadosciviles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposcategoriaspruebas() As tiposcategoriaspruebasDataTable
        Get
            Return Me.tabletiposcategoriaspruebas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposexpedientes() As tiposexpedientesDataTable
        Get
            Return Me.tabletiposexpedientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposdomicilios() As tiposdomiciliosDataTable
        Get
            Return Me.tabletiposdomicilios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property instancias() As instanciasDataTable
        Get
            Return Me.tableinstancias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property estadospruebas() As estadospruebasDataTable
        Get
            Return Me.tableestadospruebas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipospersonas() As tipospersonasDataTable
        Get
            Return Me.tabletipospersonas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property propietario_bsq() As propietario_bsqDataTable
        Get
            Return Me.tablepropietario_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property provincias() As provinciasDataTable
        Get
            Return Me.tableprovincias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametrosgenerales_bsq() As parametrosgenerales_bsqDataTable
        Get
            Return Me.tableparametrosgenerales_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposresponsables_bsq() As tiposresponsables_bsqDataTable
        Get
            Return Me.tabletiposresponsables_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipos_bsq() As tipos_bsqDataTable
        Get
            Return Me.tabletipos_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipospagos() As tipospagosDataTable
        Get
            Return Me.tabletipospagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposcomprobantesreferencias_bsq() As tiposcomprobantesreferencias_bsqDataTable
        Get
            Return Me.tabletiposcomprobantesreferencias_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comprobantesletras() As comprobantesletrasDataTable
        Get
            Return Me.tablecomprobantesletras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property modulos() As modulosDataTable
        Get
            Return Me.tablemodulos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property prioridades() As prioridadesDataTable
        Get
            Return Me.tableprioridades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsParametros = CType(MyBase.Clone,dsParametros)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("deftablascampos")) Is Nothing) Then
                MyBase.Tables.Add(New deftablascamposDataTable(ds.Tables("deftablascampos")))
            End If
            If (Not (ds.Tables("tiposdocumentos")) Is Nothing) Then
                MyBase.Tables.Add(New tiposdocumentosDataTable(ds.Tables("tiposdocumentos")))
            End If
            If (Not (ds.Tables("paises")) Is Nothing) Then
                MyBase.Tables.Add(New paisesDataTable(ds.Tables("paises")))
            End If
            If (Not (ds.Tables("categorias")) Is Nothing) Then
                MyBase.Tables.Add(New categoriasDataTable(ds.Tables("categorias")))
            End If
            If (Not (ds.Tables("estadosciviles")) Is Nothing) Then
                MyBase.Tables.Add(New estadoscivilesDataTable(ds.Tables("estadosciviles")))
            End If
            If (Not (ds.Tables("tiposcategoriaspruebas")) Is Nothing) Then
                MyBase.Tables.Add(New tiposcategoriaspruebasDataTable(ds.Tables("tiposcategoriaspruebas")))
            End If
            If (Not (ds.Tables("tiposexpedientes")) Is Nothing) Then
                MyBase.Tables.Add(New tiposexpedientesDataTable(ds.Tables("tiposexpedientes")))
            End If
            If (Not (ds.Tables("tiposdomicilios")) Is Nothing) Then
                MyBase.Tables.Add(New tiposdomiciliosDataTable(ds.Tables("tiposdomicilios")))
            End If
            If (Not (ds.Tables("instancias")) Is Nothing) Then
                MyBase.Tables.Add(New instanciasDataTable(ds.Tables("instancias")))
            End If
            If (Not (ds.Tables("estadospruebas")) Is Nothing) Then
                MyBase.Tables.Add(New estadospruebasDataTable(ds.Tables("estadospruebas")))
            End If
            If (Not (ds.Tables("tipospersonas")) Is Nothing) Then
                MyBase.Tables.Add(New tipospersonasDataTable(ds.Tables("tipospersonas")))
            End If
            If (Not (ds.Tables("propietario_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New propietario_bsqDataTable(ds.Tables("propietario_bsq")))
            End If
            If (Not (ds.Tables("provincias")) Is Nothing) Then
                MyBase.Tables.Add(New provinciasDataTable(ds.Tables("provincias")))
            End If
            If (Not (ds.Tables("parametrosgenerales_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosgenerales_bsqDataTable(ds.Tables("parametrosgenerales_bsq")))
            End If
            If (Not (ds.Tables("tiposresponsables_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New tiposresponsables_bsqDataTable(ds.Tables("tiposresponsables_bsq")))
            End If
            If (Not (ds.Tables("tipos_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New tipos_bsqDataTable(ds.Tables("tipos_bsq")))
            End If
            If (Not (ds.Tables("tipospagos")) Is Nothing) Then
                MyBase.Tables.Add(New tipospagosDataTable(ds.Tables("tipospagos")))
            End If
            If (Not (ds.Tables("tiposcomprobantesreferencias_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New tiposcomprobantesreferencias_bsqDataTable(ds.Tables("tiposcomprobantesreferencias_bsq")))
            End If
            If (Not (ds.Tables("comprobantesletras")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesletrasDataTable(ds.Tables("comprobantesletras")))
            End If
            If (Not (ds.Tables("modulos")) Is Nothing) Then
                MyBase.Tables.Add(New modulosDataTable(ds.Tables("modulos")))
            End If
            If (Not (ds.Tables("prioridades")) Is Nothing) Then
                MyBase.Tables.Add(New prioridadesDataTable(ds.Tables("prioridades")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
