Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsParametros
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledeftablascampos = CType(MyBase.Tables("deftablascampos"),deftablascamposDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledeftablascampos) Is Nothing) Then
                Me.tabledeftablascampos.InitVars
            End If
        End If
        Me.tabletiposdocumentos = CType(MyBase.Tables("tiposdocumentos"),tiposdocumentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposdocumentos) Is Nothing) Then
                Me.tabletiposdocumentos.InitVars
            End If
        End If
        Me.tablepaises = CType(MyBase.Tables("paises"),paisesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaises) Is Nothing) Then
                Me.tablepaises.InitVars
            End If
        End If
        Me.tablecategorias = CType(MyBase.Tables("categorias"),categoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecategorias) Is Nothing) Then
                Me.tablecategorias.InitVars
            End If
        End If
        Me.tableestadosciviles = CType(MyBase.Tables("estadosciviles"),estadoscivilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestadosciviles) Is Nothing) Then
                Me.tableestadosciviles.InitVars
            End If
        End If
        Me.tabletiposcategoriaspruebas = CType(MyBase.Tables("tiposcategoriaspruebas"),tiposcategoriaspruebasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposcategoriaspruebas) Is Nothing) Then
                Me.tabletiposcategoriaspruebas.InitVars
            End If
        End If
        Me.tabletiposexpedientes = CType(MyBase.Tables("tiposexpedientes"),tiposexpedientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposexpedientes) Is Nothing) Then
                Me.tabletiposexpedientes.InitVars
            End If
        End If
        Me.tabletiposdomicilios = CType(MyBase.Tables("tiposdomicilios"),tiposdomiciliosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposdomicilios) Is Nothing) Then
                Me.tabletiposdomicilios.InitVars
            End If
        End If
        Me.tableinstancias = CType(MyBase.Tables("instancias"),instanciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinstancias) Is Nothing) Then
                Me.tableinstancias.InitVars
            End If
        End If
        Me.tableestadospruebas = CType(MyBase.Tables("estadospruebas"),estadospruebasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableestadospruebas) Is Nothing) Then
                Me.tableestadospruebas.InitVars
            End If
        End If
        Me.tabletipospersonas = CType(MyBase.Tables("tipospersonas"),tipospersonasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletipospersonas) Is Nothing) Then
                Me.tabletipospersonas.InitVars
            End If
        End If
        Me.tablepropietario_bsq = CType(MyBase.Tables("propietario_bsq"),propietario_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepropietario_bsq) Is Nothing) Then
                Me.tablepropietario_bsq.InitVars
            End If
        End If
        Me.tableprovincias = CType(MyBase.Tables("provincias"),provinciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprovincias) Is Nothing) Then
                Me.tableprovincias.InitVars
            End If
        End If
        Me.tableparametrosgenerales_bsq = CType(MyBase.Tables("parametrosgenerales_bsq"),parametrosgenerales_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparametrosgenerales_bsq) Is Nothing) Then
                Me.tableparametrosgenerales_bsq.InitVars
            End If
        End If
        Me.tabletiposresponsables_bsq = CType(MyBase.Tables("tiposresponsables_bsq"),tiposresponsables_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposresponsables_bsq) Is Nothing) Then
                Me.tabletiposresponsables_bsq.InitVars
            End If
        End If
        Me.tabletipos_bsq = CType(MyBase.Tables("tipos_bsq"),tipos_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletipos_bsq) Is Nothing) Then
                Me.tabletipos_bsq.InitVars
            End If
        End If
        Me.tabletipospagos = CType(MyBase.Tables("tipospagos"),tipospagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletipospagos) Is Nothing) Then
                Me.tabletipospagos.InitVars
            End If
        End If
        Me.tabletiposcomprobantesreferencias_bsq = CType(MyBase.Tables("tiposcomprobantesreferencias_bsq"),tiposcomprobantesreferencias_bsqDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletiposcomprobantesreferencias_bsq) Is Nothing) Then
                Me.tabletiposcomprobantesreferencias_bsq.InitVars
            End If
        End If
        Me.tablecomprobantesletras = CType(MyBase.Tables("comprobantesletras"),comprobantesletrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomprobantesletras) Is Nothing) Then
                Me.tablecomprobantesletras.InitVars
            End If
        End If
        Me.tablemodulos = CType(MyBase.Tables("modulos"),modulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemodulos) Is Nothing) Then
                Me.tablemodulos.InitVars
            End If
        End If
        Me.tableprioridades = CType(MyBase.Tables("prioridades"),prioridadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprioridades) Is Nothing) Then
                Me.tableprioridades.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsParametros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsParametros.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledeftablascampos = New deftablascamposDataTable()
        MyBase.Tables.Add(Me.tabledeftablascampos)
        Me.tabletiposdocumentos = New tiposdocumentosDataTable()
        MyBase.Tables.Add(Me.tabletiposdocumentos)
        Me.tablepaises = New paisesDataTable()
        MyBase.Tables.Add(Me.tablepaises)
        Me.tablecategorias = New categoriasDataTable()
        MyBase.Tables.Add(Me.tablecategorias)
        Me.tableestadosciviles = New estadoscivilesDataTable()
        MyBase.Tables.Add(Me.tableestadosciviles)
        Me.tabletiposcategoriaspruebas = New tiposcategoriaspruebasDataTable()
        MyBase.Tables.Add(Me.tabletiposcategoriaspruebas)
        Me.tabletiposexpedientes = New tiposexpedientesDataTable()
        MyBase.Tables.Add(Me.tabletiposexpedientes)
        Me.tabletiposdomicilios = New tiposdomiciliosDataTable()
        MyBase.Tables.Add(Me.tabletiposdomicilios)
        Me.tableinstancias = New instanciasDataTable()
        MyBase.Tables.Add(Me.tableinstancias)
        Me.tableestadospruebas = New estadospruebasDataTable()
        MyBase.Tables.Add(Me.tableestadospruebas)
        Me.tabletipospersonas = New tipospersonasDataTable()
        MyBase.Tables.Add(Me.tabletipospersonas)
        Me.tablepropietario_bsq = New propietario_bsqDataTable()
        MyBase.Tables.Add(Me.tablepropietario_bsq)
        Me.tableprovincias = New provinciasDataTable()
        MyBase.Tables.Add(Me.tableprovincias)
        Me.tableparametrosgenerales_bsq = New parametrosgenerales_bsqDataTable()
        MyBase.Tables.Add(Me.tableparametrosgenerales_bsq)
        Me.tabletiposresponsables_bsq = New tiposresponsables_bsqDataTable()
        MyBase.Tables.Add(Me.tabletiposresponsables_bsq)
        Me.tabletipos_bsq = New tipos_bsqDataTable()
        MyBase.Tables.Add(Me.tabletipos_bsq)
        Me.tabletipospagos = New tipospagosDataTable()
        MyBase.Tables.Add(Me.tabletipospagos)
        Me.tabletiposcomprobantesreferencias_bsq = New tiposcomprobantesreferencias_bsqDataTable()
        MyBase.Tables.Add(Me.tabletiposcomprobantesreferencias_bsq)
        Me.tablecomprobantesletras = New comprobantesletrasDataTable()
        MyBase.Tables.Add(Me.tablecomprobantesletras)
        Me.tablemodulos = New modulosDataTable()
        MyBase.Tables.Add(Me.tablemodulos)
        Me.tableprioridades = New prioridadesDataTable()
        MyBase.Tables.Add(Me.tableprioridades)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedeftablascampos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetiposdocumentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaises() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecategorias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeestadosciviles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetiposcategoriaspruebas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetiposexpedientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetiposdomicilios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinstancias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeestadospruebas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetipospersonas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepropietario_bsq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeprovincias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeparametrosgenerales_bsq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetiposresponsables_bsq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetipos_bsq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetipospagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetiposcomprobantesreferencias_bsq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecomprobantesletras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemodulos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeprioridades() As Boolean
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
        Dim ds As dsParametros = New dsParametros()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class deftablascamposDataTable
        Inherits Global.System.Data.TypedTableBase(Of deftablascamposRow)
        
        Private columnid_tablacampo As Global.System.Data.DataColumn
        
        Private columnid_tabla As Global.System.Data.DataColumn
        
        Private columnnombre_campo As Global.System.Data.DataColumn
        
        Private columntitulo As Global.System.Data.DataColumn
        
        Private columnorden As Global.System.Data.DataColumn
        
        Private columnactivo As Global.System.Data.DataColumn
        
        Private columnlargo_minimo As Global.System.Data.DataColumn
        
        Private columnfilas_maximo As Global.System.Data.DataColumn
        
        Private columnnombre_tabla As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "deftablascampos"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tablacampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tablacampo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tabla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombre_campoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_campo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitulo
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
        Public ReadOnly Property activoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property largo_minimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlargo_minimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property filas_maximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilas_maximo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombre_tablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_tabla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As deftablascamposRow
            Get
                Return CType(Me.Rows(index),deftablascamposRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event deftablascamposRowChanging As deftablascamposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event deftablascamposRowChanged As deftablascamposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event deftablascamposRowDeleting As deftablascamposRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event deftablascamposRowDeleted As deftablascamposRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddeftablascamposRow(ByVal row As deftablascamposRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddeftablascamposRow(ByVal id_tablacampo As Integer, ByVal id_tabla As Integer, ByVal nombre_campo As String, ByVal titulo As String, ByVal orden As String, ByVal activo As String, ByVal largo_minimo As String, ByVal filas_maximo As String, ByVal nombre_tabla As String) As deftablascamposRow
            Dim rowdeftablascamposRow As deftablascamposRow = CType(Me.NewRow,deftablascamposRow)
            Dim columnValuesArray() As Object = New Object() {id_tablacampo, id_tabla, nombre_campo, titulo, orden, activo, largo_minimo, filas_maximo, nombre_tabla}
            rowdeftablascamposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdeftablascamposRow)
            Return rowdeftablascamposRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As deftablascamposDataTable = CType(MyBase.Clone,deftablascamposDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New deftablascamposDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_tablacampo = MyBase.Columns("id_tablacampo")
            Me.columnid_tabla = MyBase.Columns("id_tabla")
            Me.columnnombre_campo = MyBase.Columns("nombre_campo")
            Me.columntitulo = MyBase.Columns("titulo")
            Me.columnorden = MyBase.Columns("orden")
            Me.columnactivo = MyBase.Columns("activo")
            Me.columnlargo_minimo = MyBase.Columns("largo_minimo")
            Me.columnfilas_maximo = MyBase.Columns("filas_maximo")
            Me.columnnombre_tabla = MyBase.Columns("nombre_tabla")
        End Sub
        
    End Class
    
End Class
