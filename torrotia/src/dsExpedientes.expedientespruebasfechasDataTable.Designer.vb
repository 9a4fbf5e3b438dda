Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsExpedientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pruebasDataTable
        Inherits Global.System.Data.TypedTableBase(Of pruebasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpruebasRow(ByVal id_expedienteprueba As Integer, ByVal id_expediente As Integer, ByVal id_tipoprueba As Integer, ByVal id_tipocategoriaprueba As Integer, ByVal id_estadoprueba As Integer, ByVal path_archivo As String, ByVal abm As String, ByVal tipoprueba As String, ByVal tipocategoriaprueba As String, ByVal estadoprueba As String, ByVal id_persona As Integer, ByVal descripcion As String, ByVal nombre As String, ByVal apellido As String, ByVal notifica As String, ByVal path_archivo_original As String, ByVal path_archivo_modificado As String, ByVal archivoblob As String, ByVal pagesettingblob As String, ByVal tipo_archivoblob As String, ByVal tamanoblob As Double, ByVal nombreblob As String, ByVal descripcionblob As String, ByVal fecha_diligencia As Date, ByVal fecha_notificacion As Date, ByVal fecha_acreditacion As Date, ByVal fojas As String) As pruebasRow
            Dim rowpruebasRow As pruebasRow = CType(Me.NewRow,pruebasRow)
            Dim columnValuesArray() As Object = New Object() {id_expedienteprueba, id_expediente, id_tipoprueba, id_tipocategoriaprueba, id_estadoprueba, path_archivo, abm, tipoprueba, tipocategoriaprueba, estadoprueba, id_persona, descripcion, nombre, apellido, notifica, path_archivo_original, path_archivo_modificado, archivoblob, pagesettingblob, tipo_archivoblob, tamanoblob, nombreblob, descripcionblob, fecha_diligencia, fecha_notificacion, fecha_acreditacion, fojas}
            rowpruebasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpruebasRow)
            Return rowpruebasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pruebasDataTable = CType(MyBase.Clone,pruebasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pruebasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_expedienteprueba = MyBase.Columns("id_expedienteprueba")
            Me.columnid_expediente = MyBase.Columns("id_expediente")
            Me.columnid_tipoprueba = MyBase.Columns("id_tipoprueba")
            Me.columnid_tipocategoriaprueba = MyBase.Columns("id_tipocategoriaprueba")
            Me.columnid_estadoprueba = MyBase.Columns("id_estadoprueba")
            Me.columnpath_archivo = MyBase.Columns("path_archivo")
            Me.columnabm = MyBase.Columns("abm")
            Me.columntipoprueba = MyBase.Columns("tipoprueba")
            Me.columntipocategoriaprueba = MyBase.Columns("tipocategoriaprueba")
            Me.columnestadoprueba = MyBase.Columns("estadoprueba")
            Me.columnid_persona = MyBase.Columns("id_persona")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnapellido = MyBase.Columns("apellido")
            Me.columnnotifica = MyBase.Columns("notifica")
            Me.columnpath_archivo_original = MyBase.Columns("path_archivo_original")
            Me.columnpath_archivo_modificado = MyBase.Columns("path_archivo_modificado")
            Me.columnarchivoblob = MyBase.Columns("archivoblob")
            Me.columnpagesettingblob = MyBase.Columns("pagesettingblob")
            Me.columntipo_archivoblob = MyBase.Columns("tipo_archivoblob")
            Me.columntamanoblob = MyBase.Columns("tamanoblob")
            Me.columnnombreblob = MyBase.Columns("nombreblob")
            Me.columndescripcionblob = MyBase.Columns("descripcionblob")
            Me.columnfecha_diligencia = MyBase.Columns("fecha_diligencia")
            Me.columnfecha_notificacion = MyBase.Columns("fecha_notificacion")
            Me.columnfecha_acreditacion = MyBase.Columns("fecha_acreditacion")
            Me.columnfojas = MyBase.Columns("fojas")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid_expedienteprueba = New Global.System.Data.DataColumn("id_expedienteprueba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expedienteprueba)
            Me.columnid_expediente = New Global.System.Data.DataColumn("id_expediente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_expediente)
            Me.columnid_tipoprueba = New Global.System.Data.DataColumn("id_tipoprueba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipoprueba)
            Me.columnid_tipocategoriaprueba = New Global.System.Data.DataColumn("id_tipocategoriaprueba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tipocategoriaprueba)
            Me.columnid_estadoprueba = New Global.System.Data.DataColumn("id_estadoprueba", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_estadoprueba)
            Me.columnpath_archivo = New Global.System.Data.DataColumn("path_archivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath_archivo)
            Me.columnabm = New Global.System.Data.DataColumn("abm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabm)
            Me.columntipoprueba = New Global.System.Data.DataColumn("tipoprueba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoprueba)
            Me.columntipocategoriaprueba = New Global.System.Data.DataColumn("tipocategoriaprueba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipocategoriaprueba)
            Me.columnestadoprueba = New Global.System.Data.DataColumn("estadoprueba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestadoprueba)
            Me.columnid_persona = New Global.System.Data.DataColumn("id_persona", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_persona)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnapellido = New Global.System.Data.DataColumn("apellido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapellido)
            Me.columnnotifica = New Global.System.Data.DataColumn("notifica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotifica)
            Me.columnpath_archivo_original = New Global.System.Data.DataColumn("path_archivo_original", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath_archivo_original)
            Me.columnpath_archivo_modificado = New Global.System.Data.DataColumn("path_archivo_modificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath_archivo_modificado)
            Me.columnarchivoblob = New Global.System.Data.DataColumn("archivoblob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivoblob)
            Me.columnpagesettingblob = New Global.System.Data.DataColumn("pagesettingblob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagesettingblob)
            Me.columntipo_archivoblob = New Global.System.Data.DataColumn("tipo_archivoblob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_archivoblob)
            Me.columntamanoblob = New Global.System.Data.DataColumn("tamanoblob", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamanoblob)
            Me.columnnombreblob = New Global.System.Data.DataColumn("nombreblob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombreblob)
            Me.columndescripcionblob = New Global.System.Data.DataColumn("descripcionblob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcionblob)
            Me.columnfecha_diligencia = New Global.System.Data.DataColumn("fecha_diligencia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_diligencia)
            Me.columnfecha_notificacion = New Global.System.Data.DataColumn("fecha_notificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_notificacion)
            Me.columnfecha_acreditacion = New Global.System.Data.DataColumn("fecha_acreditacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_acreditacion)
            Me.columnfojas = New Global.System.Data.DataColumn("fojas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfojas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("pruebasKey1", New Global.System.Data.DataColumn() {Me.columnid_expedienteprueba}, false))
            Me.columnid_expedienteprueba.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpruebasRow() As pruebasRow
            Return CType(Me.NewRow,pruebasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pruebasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pruebasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pruebasRowChangedEvent) Is Nothing) Then
                RaiseEvent pruebasRowChanged(Me, New pruebasRowChangeEvent(CType(e.Row,pruebasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pruebasRowChangingEvent) Is Nothing) Then
                RaiseEvent pruebasRowChanging(Me, New pruebasRowChangeEvent(CType(e.Row,pruebasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pruebasRowDeletedEvent) Is Nothing) Then
                RaiseEvent pruebasRowDeleted(Me, New pruebasRowChangeEvent(CType(e.Row,pruebasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pruebasRowDeletingEvent) Is Nothing) Then
                RaiseEvent pruebasRowDeleting(Me, New pruebasRowChangeEvent(CType(e.Row,pruebasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovepruebasRow(ByVal row As pruebasRow)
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
            attribute2.FixedValue = "pruebasDataTable"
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
    Partial Public Class expedientespruebasfechasDataTable
        Inherits Global.System.Data.TypedTableBase(Of expedientespruebasfechasRow)
        
        Private columnid_expedientepruebafecha As Global.System.Data.DataColumn
        
        Private columnid_expedienteprueba As Global.System.Data.DataColumn
        
        Private columnid_tipofecha As Global.System.Data.DataColumn
        
        Private columnid_tipoprueba As Global.System.Data.DataColumn
        
        Private columntipoprueba As Global.System.Data.DataColumn
        
        Private columntipofecha As Global.System.Data.DataColumn
        
        Private columnfechahora As Global.System.Data.DataColumn
        
        Private columnabm As Global.System.Data.DataColumn
        
        Private columnagendar As Global.System.Data.DataColumn
        
        Private columndiacompleto As Global.System.Data.DataColumn
        
        Private columnid_expediente As Global.System.Data.DataColumn
        
        Private columnid_evento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "expedientespruebasfechas"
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
        Public ReadOnly Property id_expedientepruebafechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_expedientepruebafecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_expedientepruebaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_expedienteprueba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipofechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tipofecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipopruebaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tipoprueba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipopruebaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoprueba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipofechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipofecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fechahoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechahora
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property agendarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagendar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property diacompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiacompleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_expedienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_expediente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_eventoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_evento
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As expedientespruebasfechasRow
            Get
                Return CType(Me.Rows(index),expedientespruebasfechasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientespruebasfechasRowChanging As expedientespruebasfechasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientespruebasfechasRowChanged As expedientespruebasfechasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientespruebasfechasRowDeleting As expedientespruebasfechasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event expedientespruebasfechasRowDeleted As expedientespruebasfechasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddexpedientespruebasfechasRow(ByVal row As expedientespruebasfechasRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
