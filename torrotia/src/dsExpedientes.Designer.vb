Option Compare Text
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsExpedientes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsExpedientes
    Inherits Global.System.Data.DataSet
    
    Private tablefiltro As filtroDataTable
    
    Private tabledomicilios As domiciliosDataTable
    
    Private tableetiquetas As etiquetasDataTable
    
    Private tablepartes As partesDataTable
    
    Private tableaccesos As accesosDataTable
    
    Private tableradicaciones As radicacionesDataTable
    
    Private tableexpedientes As expedientesDataTable
    
    Private tableactuaciones As actuacionesDataTable
    
    Private tablepruebas As pruebasDataTable
    
    Private tableexpedientespruebasfechas As expedientespruebasfechasDataTable
    
    Private tabletiposfechas As tiposfechasDataTable
    
    Private tableexpedientesadjuntos As expedientesadjuntosDataTable
    
    Private tableexpedientesconceptostotales As expedientesconceptostotalesDataTable
    
    Private tableexpedientesconceptos As expedientesconceptosDataTable
    
    Private tablesaldos As saldosDataTable
    
    Private tableexpedientestareas As expedientestareasDataTable
    
    Private tableexpedientesadjuntosblob As expedientesadjuntosblobDataTable
    
    Private relationPartes_Domicilios As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("filtro")) Is Nothing) Then
                MyBase.Tables.Add(New filtroDataTable(ds.Tables("filtro")))
            End If
            If (Not (ds.Tables("domicilios")) Is Nothing) Then
                MyBase.Tables.Add(New domiciliosDataTable(ds.Tables("domicilios")))
            End If
            If (Not (ds.Tables("etiquetas")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetasDataTable(ds.Tables("etiquetas")))
            End If
            If (Not (ds.Tables("partes")) Is Nothing) Then
                MyBase.Tables.Add(New partesDataTable(ds.Tables("partes")))
            End If
            If (Not (ds.Tables("accesos")) Is Nothing) Then
                MyBase.Tables.Add(New accesosDataTable(ds.Tables("accesos")))
            End If
            If (Not (ds.Tables("radicaciones")) Is Nothing) Then
                MyBase.Tables.Add(New radicacionesDataTable(ds.Tables("radicaciones")))
            End If
            If (Not (ds.Tables("expedientes")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesDataTable(ds.Tables("expedientes")))
            End If
            If (Not (ds.Tables("actuaciones")) Is Nothing) Then
                MyBase.Tables.Add(New actuacionesDataTable(ds.Tables("actuaciones")))
            End If
            If (Not (ds.Tables("pruebas")) Is Nothing) Then
                MyBase.Tables.Add(New pruebasDataTable(ds.Tables("pruebas")))
            End If
            If (Not (ds.Tables("expedientespruebasfechas")) Is Nothing) Then
                MyBase.Tables.Add(New expedientespruebasfechasDataTable(ds.Tables("expedientespruebasfechas")))
            End If
            If (Not (ds.Tables("tiposfechas")) Is Nothing) Then
                MyBase.Tables.Add(New tiposfechasDataTable(ds.Tables("tiposfechas")))
            End If
            If (Not (ds.Tables("expedientesadjuntos")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesadjuntosDataTable(ds.Tables("expedientesadjuntos")))
            End If
            If (Not (ds.Tables("expedientesconceptostotales")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesconceptostotalesDataTable(ds.Tables("expedientesconceptostotales")))
            End If
            If (Not (ds.Tables("expedientesconceptos")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesconceptosDataTable(ds.Tables("expedientesconceptos")))
            End If
            If (Not (ds.Tables("saldos")) Is Nothing) Then
                MyBase.Tables.Add(New saldosDataTable(ds.Tables("saldos")))
            End If
            If (Not (ds.Tables("expedientestareas")) Is Nothing) Then
                MyBase.Tables.Add(New expedientestareasDataTable(ds.Tables("expedientestareas")))
            End If
            If (Not (ds.Tables("expedientesadjuntosblob")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesadjuntosblobDataTable(ds.Tables("expedientesadjuntosblob")))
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
    Public ReadOnly Property filtro() As filtroDataTable
        Get
            Return Me.tablefiltro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property domicilios() As domiciliosDataTable
        Get
            Return Me.tabledomicilios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property etiquetas() As etiquetasDataTable
        Get
            Return Me.tableetiquetas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property partes() As partesDataTable
        Get
            Return Me.tablepartes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property accesos() As accesosDataTable
        Get
            Return Me.tableaccesos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property radicaciones() As radicacionesDataTable
        Get
            Return Me.tableradicaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientes() As expedientesDataTable
        Get
            Return Me.tableexpedientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property actuaciones() As actuacionesDataTable
        Get
            Return Me.tableactuaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pruebas() As pruebasDataTable
        Get
            Return Me.tablepruebas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientespruebasfechas() As expedientespruebasfechasDataTable
        Get
            Return Me.tableexpedientespruebasfechas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tiposfechas() As tiposfechasDataTable
        Get
            Return Me.tabletiposfechas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientesadjuntos() As expedientesadjuntosDataTable
        Get
            Return Me.tableexpedientesadjuntos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientesconceptostotales() As expedientesconceptostotalesDataTable
        Get
            Return Me.tableexpedientesconceptostotales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientesconceptos() As expedientesconceptosDataTable
        Get
            Return Me.tableexpedientesconceptos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property saldos() As saldosDataTable
        Get
            Return Me.tablesaldos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientestareas() As expedientestareasDataTable
        Get
            Return Me.tableexpedientestareas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expedientesadjuntosblob() As expedientesadjuntosblobDataTable
        Get
            Return Me.tableexpedientesadjuntosblob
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
        Dim cln As dsExpedientes = CType(MyBase.Clone,dsExpedientes)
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
            If (Not (ds.Tables("filtro")) Is Nothing) Then
                MyBase.Tables.Add(New filtroDataTable(ds.Tables("filtro")))
            End If
            If (Not (ds.Tables("domicilios")) Is Nothing) Then
                MyBase.Tables.Add(New domiciliosDataTable(ds.Tables("domicilios")))
            End If
            If (Not (ds.Tables("etiquetas")) Is Nothing) Then
                MyBase.Tables.Add(New etiquetasDataTable(ds.Tables("etiquetas")))
            End If
            If (Not (ds.Tables("partes")) Is Nothing) Then
                MyBase.Tables.Add(New partesDataTable(ds.Tables("partes")))
            End If
            If (Not (ds.Tables("accesos")) Is Nothing) Then
                MyBase.Tables.Add(New accesosDataTable(ds.Tables("accesos")))
            End If
            If (Not (ds.Tables("radicaciones")) Is Nothing) Then
                MyBase.Tables.Add(New radicacionesDataTable(ds.Tables("radicaciones")))
            End If
            If (Not (ds.Tables("expedientes")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesDataTable(ds.Tables("expedientes")))
            End If
            If (Not (ds.Tables("actuaciones")) Is Nothing) Then
                MyBase.Tables.Add(New actuacionesDataTable(ds.Tables("actuaciones")))
            End If
            If (Not (ds.Tables("pruebas")) Is Nothing) Then
                MyBase.Tables.Add(New pruebasDataTable(ds.Tables("pruebas")))
            End If
            If (Not (ds.Tables("expedientespruebasfechas")) Is Nothing) Then
                MyBase.Tables.Add(New expedientespruebasfechasDataTable(ds.Tables("expedientespruebasfechas")))
            End If
            If (Not (ds.Tables("tiposfechas")) Is Nothing) Then
                MyBase.Tables.Add(New tiposfechasDataTable(ds.Tables("tiposfechas")))
            End If
            If (Not (ds.Tables("expedientesadjuntos")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesadjuntosDataTable(ds.Tables("expedientesadjuntos")))
            End If
            If (Not (ds.Tables("expedientesconceptostotales")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesconceptostotalesDataTable(ds.Tables("expedientesconceptostotales")))
            End If
            If (Not (ds.Tables("expedientesconceptos")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesconceptosDataTable(ds.Tables("expedientesconceptos")))
            End If
            If (Not (ds.Tables("saldos")) Is Nothing) Then
                MyBase.Tables.Add(New saldosDataTable(ds.Tables("saldos")))
            End If
            If (Not (ds.Tables("expedientestareas")) Is Nothing) Then
                MyBase.Tables.Add(New expedientestareasDataTable(ds.Tables("expedientestareas")))
            End If
            If (Not (ds.Tables("expedientesadjuntosblob")) Is Nothing) Then
                MyBase.Tables.Add(New expedientesadjuntosblobDataTable(ds.Tables("expedientesadjuntosblob")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablefiltro = CType(MyBase.Tables("filtro"),filtroDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefiltro) Is Nothing) Then
                Me.tablefiltro.InitVars
            End If
        End If
        Me.tabledomicilios = CType(MyBase.Tables("domicilios"),domiciliosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledomicilios) Is Nothing) Then
                Me.tabledomicilios.InitVars
            End If
        End If
        Me.tableetiquetas = CType(MyBase.Tables("etiquetas"),etiquetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableetiquetas) Is Nothing) Then
                Me.tableetiquetas.InitVars
            End If
        End If
        Me.tablepartes = CType(MyBase.Tables("partes"),partesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepartes) Is Nothing) Then
                Me.tablepartes.InitVars
            End If
        End If
        Me.tableaccesos = CType(MyBase.Tables("accesos"),accesosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaccesos) Is Nothing) Then
                Me.tableaccesos.InitVars
            End If
        End If
        Me.tableradicaciones = CType(MyBase.Tables("radicaciones"),radicacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableradicaciones) Is Nothing) Then
                Me.tableradicaciones.InitVars
            End If
        End If
        Me.tableexpedientes = CType(MyBase.Tables("expedientes"),expedientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientes) Is Nothing) Then
                Me.tableexpedientes.InitVars
            End If
        End If
        Me.tableactuaciones = CType(MyBase.Tables("actuaciones"),actuacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableactuaciones) Is Nothing) Then
                Me.tableactuaciones.InitVars
            End If
        End If
        Me.tablepruebas = CType(MyBase.Tables("pruebas"),pruebasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepruebas) Is Nothing) Then
                Me.tablepruebas.InitVars
            End If
        End If
        Me.tableexpedientespruebasfechas = CType(MyBase.Tables("expedientespruebasfechas"),expedientespruebasfechasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientespruebasfechas) Is Nothing) Then
                Me.tableexpedientespruebasfechas.InitVars
            End If
        End If
        Me.tabletiposfechas = CType(MyBase.Tables("tiposfechas"),tiposfechasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposfechas) Is Nothing) Then
                Me.tabletiposfechas.InitVars
            End If
        End If
        Me.tableexpedientesadjuntos = CType(MyBase.Tables("expedientesadjuntos"),expedientesadjuntosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientesadjuntos) Is Nothing) Then
                Me.tableexpedientesadjuntos.InitVars
            End If
        End If
        Me.tableexpedientesconceptostotales = CType(MyBase.Tables("expedientesconceptostotales"),expedientesconceptostotalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientesconceptostotales) Is Nothing) Then
                Me.tableexpedientesconceptostotales.InitVars
            End If
        End If
        Me.tableexpedientesconceptos = CType(MyBase.Tables("expedientesconceptos"),expedientesconceptosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientesconceptos) Is Nothing) Then
                Me.tableexpedientesconceptos.InitVars
            End If
        End If
        Me.tablesaldos = CType(MyBase.Tables("saldos"),saldosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesaldos) Is Nothing) Then
                Me.tablesaldos.InitVars
            End If
        End If
        Me.tableexpedientestareas = CType(MyBase.Tables("expedientestareas"),expedientestareasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientestareas) Is Nothing) Then
                Me.tableexpedientestareas.InitVars
            End If
        End If
        Me.tableexpedientesadjuntosblob = CType(MyBase.Tables("expedientesadjuntosblob"),expedientesadjuntosblobDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpedientesadjuntosblob) Is Nothing) Then
                Me.tableexpedientesadjuntosblob.InitVars
            End If
        End If
        Me.relationPartes_Domicilios = Me.Relations("Partes_Domicilios")
    End Sub
    
End Class
