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
 Global.System.Xml.Serialization.XmlRootAttribute("dsComprobantesEmitidos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsComprobantesEmitidos
    Inherits Global.System.Data.DataSet
    
    Private tablecomprobantesemitidos As comprobantesemitidosDataTable
    
    Private tablecomprobantesdetalles As comprobantesdetallesDataTable
    
    Private tablecomprobantesalicuotas As comprobantesalicuotasDataTable
    
    Private tablecomprobantesformaspagos As comprobantesformaspagosDataTable
    
    Private tableliquidaciones_bsq As liquidaciones_bsqDataTable
    
    Private tablecomprobantesrecibosdetalles As comprobantesrecibosdetallesDataTable
    
    Private tablesubdiarioivadetallado As subdiarioivadetalladoDataTable
    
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
            If (Not (ds.Tables("comprobantesemitidos")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesemitidosDataTable(ds.Tables("comprobantesemitidos")))
            End If
            If (Not (ds.Tables("comprobantesdetalles")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesdetallesDataTable(ds.Tables("comprobantesdetalles")))
            End If
            If (Not (ds.Tables("comprobantesalicuotas")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesalicuotasDataTable(ds.Tables("comprobantesalicuotas")))
            End If
            If (Not (ds.Tables("comprobantesformaspagos")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesformaspagosDataTable(ds.Tables("comprobantesformaspagos")))
            End If
            If (Not (ds.Tables("liquidaciones_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New liquidaciones_bsqDataTable(ds.Tables("liquidaciones_bsq")))
            End If
            If (Not (ds.Tables("comprobantesrecibosdetalles")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesrecibosdetallesDataTable(ds.Tables("comprobantesrecibosdetalles")))
            End If
            If (Not (ds.Tables("subdiarioivadetallado")) Is Nothing) Then
                MyBase.Tables.Add(New subdiarioivadetalladoDataTable(ds.Tables("subdiarioivadetallado")))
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
    Public ReadOnly Property comprobantesemitidos() As comprobantesemitidosDataTable
        Get
            Return Me.tablecomprobantesemitidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comprobantesdetalles() As comprobantesdetallesDataTable
        Get
            Return Me.tablecomprobantesdetalles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comprobantesalicuotas() As comprobantesalicuotasDataTable
        Get
            Return Me.tablecomprobantesalicuotas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comprobantesformaspagos() As comprobantesformaspagosDataTable
        Get
            Return Me.tablecomprobantesformaspagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property liquidaciones_bsq() As liquidaciones_bsqDataTable
        Get
            Return Me.tableliquidaciones_bsq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property comprobantesrecibosdetalles() As comprobantesrecibosdetallesDataTable
        Get
            Return Me.tablecomprobantesrecibosdetalles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property subdiarioivadetallado() As subdiarioivadetalladoDataTable
        Get
            Return Me.tablesubdiarioivadetallado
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
        Dim cln As dsComprobantesEmitidos = CType(MyBase.Clone,dsComprobantesEmitidos)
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
            If (Not (ds.Tables("comprobantesemitidos")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesemitidosDataTable(ds.Tables("comprobantesemitidos")))
            End If
            If (Not (ds.Tables("comprobantesdetalles")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesdetallesDataTable(ds.Tables("comprobantesdetalles")))
            End If
            If (Not (ds.Tables("comprobantesalicuotas")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesalicuotasDataTable(ds.Tables("comprobantesalicuotas")))
            End If
            If (Not (ds.Tables("comprobantesformaspagos")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesformaspagosDataTable(ds.Tables("comprobantesformaspagos")))
            End If
            If (Not (ds.Tables("liquidaciones_bsq")) Is Nothing) Then
                MyBase.Tables.Add(New liquidaciones_bsqDataTable(ds.Tables("liquidaciones_bsq")))
            End If
            If (Not (ds.Tables("comprobantesrecibosdetalles")) Is Nothing) Then
                MyBase.Tables.Add(New comprobantesrecibosdetallesDataTable(ds.Tables("comprobantesrecibosdetalles")))
            End If
            If (Not (ds.Tables("subdiarioivadetallado")) Is Nothing) Then
                MyBase.Tables.Add(New subdiarioivadetalladoDataTable(ds.Tables("subdiarioivadetallado")))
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
        Me.tablecomprobantesemitidos = CType(MyBase.Tables("comprobantesemitidos"),comprobantesemitidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprobantesemitidos) Is Nothing) Then
                Me.tablecomprobantesemitidos.InitVars
            End If
        End If
        Me.tablecomprobantesdetalles = CType(MyBase.Tables("comprobantesdetalles"),comprobantesdetallesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprobantesdetalles) Is Nothing) Then
                Me.tablecomprobantesdetalles.InitVars
            End If
        End If
        Me.tablecomprobantesalicuotas = CType(MyBase.Tables("comprobantesalicuotas"),comprobantesalicuotasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprobantesalicuotas) Is Nothing) Then
                Me.tablecomprobantesalicuotas.InitVars
            End If
        End If
        Me.tablecomprobantesformaspagos = CType(MyBase.Tables("comprobantesformaspagos"),comprobantesformaspagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprobantesformaspagos) Is Nothing) Then
                Me.tablecomprobantesformaspagos.InitVars
            End If
        End If
        Me.tableliquidaciones_bsq = CType(MyBase.Tables("liquidaciones_bsq"),liquidaciones_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableliquidaciones_bsq) Is Nothing) Then
                Me.tableliquidaciones_bsq.InitVars
            End If
        End If
        Me.tablecomprobantesrecibosdetalles = CType(MyBase.Tables("comprobantesrecibosdetalles"),comprobantesrecibosdetallesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprobantesrecibosdetalles) Is Nothing) Then
                Me.tablecomprobantesrecibosdetalles.InitVars
            End If
        End If
        Me.tablesubdiarioivadetallado = CType(MyBase.Tables("subdiarioivadetallado"),subdiarioivadetalladoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubdiarioivadetallado) Is Nothing) Then
                Me.tablesubdiarioivadetallado.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsComprobantesEmitidos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsComprobantesEmitidos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecomprobantesemitidos = New comprobantesemitidosDataTable()
        MyBase.Tables.Add(Me.tablecomprobantesemitidos)
        Me.tablecomprobantesdetalles = New comprobantesdetallesDataTable()
        MyBase.Tables.Add(Me.tablecomprobantesdetalles)
        Me.tablecomprobantesalicuotas = New comprobantesalicuotasDataTable()
        MyBase.Tables.Add(Me.tablecomprobantesalicuotas)
        Me.tablecomprobantesformaspagos = New comprobantesformaspagosDataTable()
        MyBase.Tables.Add(Me.tablecomprobantesformaspagos)
        Me.tableliquidaciones_bsq = New liquidaciones_bsqDataTable()
        MyBase.Tables.Add(Me.tableliquidaciones_bsq)
        Me.tablecomprobantesrecibosdetalles = New comprobantesrecibosdetallesDataTable()
        MyBase.Tables.Add(Me.tablecomprobantesrecibosdetalles)
        Me.tablesubdiarioivadetallado = New subdiarioivadetalladoDataTable()
        MyBase.Tables.Add(Me.tablesubdiarioivadetallado)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomprobantesemitidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomprobantesdetalles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomprobantesalicuotas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomprobantesformaspagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeliquidaciones_bsq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomprobantesrecibosdetalles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesubdiarioivadetallado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsComprobantesEmitidos = New dsComprobantesEmitidos()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class comprobantesemitidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of comprobantesemitidosRow)
        
        Private columnid_comprobanteemitido As Global.System.Data.DataColumn
        
        Private columnfecha_emision As Global.System.Data.DataColumn
        
        Private columntipocomprobante As Global.System.Data.DataColumn
        
        Private columnnro_comprobante As Global.System.Data.DataColumn
        
        Private columnid_puesto As Global.System.Data.DataColumn
        
        Private columnid_comprobantecancela As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columndireccion As Global.System.Data.DataColumn
        
        Private columncodigopostal As Global.System.Data.DataColumn
        
        Private columnlocalidad As Global.System.Data.DataColumn
        
        Private columnciudad As Global.System.Data.DataColumn
        
        Private columnid_provincia As Global.System.Data.DataColumn
        
        Private columnid_tiporesponsable As Global.System.Data.DataColumn
        
        Private columnid_tipodocumento As Global.System.Data.DataColumn
        
        Private columnnrodocumento As Global.System.Data.DataColumn
        
        Private columnafip_cae As Global.System.Data.DataColumn
        
        Private columnafip_fechavencimiento As Global.System.Data.DataColumn
        
        Private columnafip_codigobarras As Global.System.Data.DataColumn
        
        Private columnimp_bruto As Global.System.Data.DataColumn
        
        Private columnpor_descuento As Global.System.Data.DataColumn
        
        Private columnimp_descuento As Global.System.Data.DataColumn
        
        Private columnimp_alicuota As Global.System.Data.DataColumn
        
        Private columnimp_neto As Global.System.Data.DataColumn
        
        Private columnaud_fec_modif As Global.System.Data.DataColumn
        
        Private columnactivo As Global.System.Data.DataColumn
        
        Private columnid_tipocomprobante As Global.System.Data.DataColumn
        
        Private columnid_tipocomprobante_anula As Global.System.Data.DataColumn
        
        Private columnplazo_anulacion As Global.System.Data.DataColumn
        
        Private columnid_afiptipocomprobante As Global.System.Data.DataColumn
        
        Private columnid_tipo As Global.System.Data.DataColumn
        
        Private columncoe_caja As Global.System.Data.DataColumn
        
        Private columncoe_ctacte As Global.System.Data.DataColumn
        
        Private columntitulo As Global.System.Data.DataColumn
        
        Private columnletra As Global.System.Data.DataColumn
        
        Private columnleyendaadicional As Global.System.Data.DataColumn
        
        Private columnafip_valida As Global.System.Data.DataColumn
        
        Private columnarchivo_plantilla As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "comprobantesemitidos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event comprobantesemitidosRowChanging As comprobantesemitidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event comprobantesemitidosRowChanged As comprobantesemitidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event comprobantesemitidosRowDeleting As comprobantesemitidosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event comprobantesemitidosRowDeleted As comprobantesemitidosRowChangeEventHandler
        
    End Class
    
End Class
