Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsExpedientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class expedientesconceptosDataTable
        Inherits Global.System.Data.TypedTableBase(Of expedientesconceptosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_comprobanteemitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_comprobanteemitido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property abmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabm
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As expedientesconceptosRow
            Get
                Return CType(Me.Rows(index),expedientesconceptosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesconceptosRowChanging As expedientesconceptosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesconceptosRowChanged As expedientesconceptosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesconceptosRowDeleting As expedientesconceptosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientesconceptosRowDeleted As expedientesconceptosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddexpedientesconceptosRow(ByVal row As expedientesconceptosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddexpedientesconceptosRow(ByVal id_expedienteconcepto As Integer, ByVal id_expediente As Integer, ByVal id_concepto As Integer, ByVal id_grupoconcepto As Integer, ByVal id_tipoconcepto As Integer, ByVal id_tipomoneda As Integer, ByVal grupo As String, ByVal tipo As String, ByVal descripcion As String, ByVal imp_unitario As Decimal, ByVal cantidad As Integer, ByVal imp_descuento As Decimal, ByVal por_descuento As Decimal, ByVal imp_neto As Decimal, ByVal imp_descuentoxcantidad As Decimal, ByVal imp_netoxcantidad As Decimal, ByVal imp_alicuotaxcantidad As Decimal, ByVal por_alicuota As Decimal, ByVal imp_netoconivaxcantidad As Decimal, ByVal id_tipoalicuota As Integer, ByVal observaciones As String, ByVal estado As String, ByVal id_comprobanteemitido As Integer, ByVal abm As String) As expedientesconceptosRow
            Dim rowexpedientesconceptosRow As expedientesconceptosRow = CType(Me.NewRow,expedientesconceptosRow)
            Dim columnValuesArray() As Object = New Object() {id_expedienteconcepto, id_expediente, id_concepto, id_grupoconcepto, id_tipoconcepto, id_tipomoneda, grupo, tipo, descripcion, imp_unitario, cantidad, imp_descuento, por_descuento, imp_neto, imp_descuentoxcantidad, imp_netoxcantidad, imp_alicuotaxcantidad, por_alicuota, imp_netoconivaxcantidad, id_tipoalicuota, observaciones, estado, id_comprobanteemitido, abm}
            rowexpedientesconceptosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowexpedientesconceptosRow)
            Return rowexpedientesconceptosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As expedientesconceptosDataTable = CType(MyBase.Clone,expedientesconceptosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New expedientesconceptosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_expedienteconcepto = MyBase.Columns("id_expedienteconcepto")
            Me.columnid_expediente = MyBase.Columns("id_expediente")
            Me.columnid_concepto = MyBase.Columns("id_concepto")
            Me.columnid_grupoconcepto = MyBase.Columns("id_grupoconcepto")
            Me.columnid_tipoconcepto = MyBase.Columns("id_tipoconcepto")
            Me.columnid_tipomoneda = MyBase.Columns("id_tipomoneda")
            Me.columngrupo = MyBase.Columns("grupo")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnimp_unitario = MyBase.Columns("imp_unitario")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnimp_descuento = MyBase.Columns("imp_descuento")
            Me.columnpor_descuento = MyBase.Columns("por_descuento")
            Me.columnimp_neto = MyBase.Columns("imp_neto")
            Me.columnimp_descuentoxcantidad = MyBase.Columns("imp_descuentoxcantidad")
            Me.columnimp_netoxcantidad = MyBase.Columns("imp_netoxcantidad")
            Me.columnimp_alicuotaxcantidad = MyBase.Columns("imp_alicuotaxcantidad")
            Me.columnpor_alicuota = MyBase.Columns("por_alicuota")
            Me.columnimp_netoconivaxcantidad = MyBase.Columns("imp_netoconivaxcantidad")
            Me.columnid_tipoalicuota = MyBase.Columns("id_tipoalicuota")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnid_comprobanteemitido = MyBase.Columns("id_comprobanteemitido")
            Me.columnabm = MyBase.Columns("abm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_expedienteconcepto = New Global.System.Data.DataColumn("id_expedienteconcepto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expedienteconcepto)
            Me.columnid_expediente = New Global.System.Data.DataColumn("id_expediente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expediente)
            Me.columnid_concepto = New Global.System.Data.DataColumn("id_concepto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_concepto)
            Me.columnid_grupoconcepto = New Global.System.Data.DataColumn("id_grupoconcepto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_grupoconcepto)
            Me.columnid_tipoconcepto = New Global.System.Data.DataColumn("id_tipoconcepto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipoconcepto)
            Me.columnid_tipomoneda = New Global.System.Data.DataColumn("id_tipomoneda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipomoneda)
            Me.columngrupo = New Global.System.Data.DataColumn("grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnimp_unitario = New Global.System.Data.DataColumn("imp_unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_unitario)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnimp_descuento = New Global.System.Data.DataColumn("imp_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_descuento)
            Me.columnpor_descuento = New Global.System.Data.DataColumn("por_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor_descuento)
            Me.columnimp_neto = New Global.System.Data.DataColumn("imp_neto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_neto)
            Me.columnimp_descuentoxcantidad = New Global.System.Data.DataColumn("imp_descuentoxcantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_descuentoxcantidad)
            Me.columnimp_netoxcantidad = New Global.System.Data.DataColumn("imp_netoxcantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_netoxcantidad)
            Me.columnimp_alicuotaxcantidad = New Global.System.Data.DataColumn("imp_alicuotaxcantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_alicuotaxcantidad)
            Me.columnpor_alicuota = New Global.System.Data.DataColumn("por_alicuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpor_alicuota)
            Me.columnimp_netoconivaxcantidad = New Global.System.Data.DataColumn("imp_netoconivaxcantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_netoconivaxcantidad)
            Me.columnid_tipoalicuota = New Global.System.Data.DataColumn("id_tipoalicuota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipoalicuota)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnid_comprobanteemitido = New Global.System.Data.DataColumn("id_comprobanteemitido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_comprobanteemitido)
            Me.columnabm = New Global.System.Data.DataColumn("abm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("expedientesconceptosKey1", New Global.System.Data.DataColumn() {Me.columnid_expedienteconcepto}, false))
            Me.columnid_expedienteconcepto.Unique = true
            Me.columnimp_unitario.DefaultValue = CType(0,Decimal)
            Me.columncantidad.DefaultValue = CType(0,Integer)
            Me.columnimp_descuento.DefaultValue = CType(0,Decimal)
            Me.columnpor_descuento.DefaultValue = CType(0,Decimal)
            Me.columnimp_neto.DefaultValue = CType(0,Decimal)
            Me.columnimp_descuentoxcantidad.DefaultValue = CType(0,Decimal)
            Me.columnimp_netoxcantidad.DefaultValue = CType(0,Decimal)
            Me.columnimp_alicuotaxcantidad.DefaultValue = CType(0,Decimal)
            Me.columnpor_alicuota.DefaultValue = CType(0,Decimal)
            Me.columnabm.DefaultValue = CType("M",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewexpedientesconceptosRow() As expedientesconceptosRow
            Return CType(Me.NewRow,expedientesconceptosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New expedientesconceptosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(expedientesconceptosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.expedientesconceptosRowChangedEvent) Is Nothing) Then
                RaiseEvent expedientesconceptosRowChanged(Me, New expedientesconceptosRowChangeEvent(CType(e.Row,expedientesconceptosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.expedientesconceptosRowChangingEvent) Is Nothing) Then
                RaiseEvent expedientesconceptosRowChanging(Me, New expedientesconceptosRowChangeEvent(CType(e.Row,expedientesconceptosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.expedientesconceptosRowDeletedEvent) Is Nothing) Then
                RaiseEvent expedientesconceptosRowDeleted(Me, New expedientesconceptosRowChangeEvent(CType(e.Row,expedientesconceptosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.expedientesconceptosRowDeletingEvent) Is Nothing) Then
                RaiseEvent expedientesconceptosRowDeleting(Me, New expedientesconceptosRowChangeEvent(CType(e.Row,expedientesconceptosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveexpedientesconceptosRow(ByVal row As expedientesconceptosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsExpedientes = New dsExpedientes()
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
            attribute2.FixedValue = "expedientesconceptosDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class saldosDataTable
        Inherits Global.System.Data.TypedTableBase(Of saldosRow)
        
        Private columnid_expediente As Global.System.Data.DataColumn
        
        Private columnautos As Global.System.Data.DataColumn
        
        Private columnsaldo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "saldos"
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
        Public ReadOnly Property id_expedienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_expediente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property autosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnautos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property saldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaldo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As saldosRow
            Get
                Return CType(Me.Rows(index),saldosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event saldosRowChanging As saldosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event saldosRowChanged As saldosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event saldosRowDeleting As saldosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event saldosRowDeleted As saldosRowChangeEventHandler
        
    End Class
    
End Class
