Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsComprobantesEmitidos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class liquidaciones_bsqRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_liquidacionNull() As Boolean
            Return Me.IsNull(Me.tableliquidaciones_bsq.id_liquidacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_liquidacionNull()
            Me(Me.tableliquidaciones_bsq.id_liquidacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableliquidaciones_bsq.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetimporteNull()
            Me(Me.tableliquidaciones_bsq.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isimp_saldoNull() As Boolean
            Return Me.IsNull(Me.tableliquidaciones_bsq.imp_saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setimp_saldoNull()
            Me(Me.tableliquidaciones_bsq.imp_saldoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class comprobantesrecibosdetallesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecomprobantesrecibosdetalles As comprobantesrecibosdetallesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecomprobantesrecibosdetalles = CType(Me.Table,comprobantesrecibosdetallesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_comprobanterecibodetalle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.id_comprobanterecibodetalleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_comprobanterecibodetalle' de la tabla 'comprobantesrecibo"& _ 
                            "sdetalles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.id_comprobanterecibodetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_comprobanteemitido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.id_comprobanteemitidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_comprobanteemitido' de la tabla 'comprobantesrecibosdetall"& _ 
                            "es' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.id_comprobanteemitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_item() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.nro_itemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_item' de la tabla 'comprobantesrecibosdetalles' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.nro_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_comprobantecancelado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.id_comprobantecanceladoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_comprobantecancelado' de la tabla 'comprobantesrecibosdeta"& _ 
                            "lles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.id_comprobantecanceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipocomprobantecancelado() As String
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.tipocomprobantecanceladoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipocomprobantecancelado' de la tabla 'comprobantesrecibosdet"& _ 
                            "alles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.tipocomprobantecanceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_comprobantecancelado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.nro_comprobantecanceladoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_comprobantecancelado' de la tabla 'comprobantesrecibosdet"& _ 
                            "alles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.nro_comprobantecanceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'comprobantesrecibosdetalles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imp_cancelado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecomprobantesrecibosdetalles.imp_canceladoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_cancelado' de la tabla 'comprobantesrecibosdetalles' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecomprobantesrecibosdetalles.imp_canceladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_comprobanterecibodetalleNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.id_comprobanterecibodetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_comprobanterecibodetalleNull()
            Me(Me.tablecomprobantesrecibosdetalles.id_comprobanterecibodetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_comprobanteemitidoNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.id_comprobanteemitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_comprobanteemitidoNull()
            Me(Me.tablecomprobantesrecibosdetalles.id_comprobanteemitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnro_itemNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.nro_itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnro_itemNull()
            Me(Me.tablecomprobantesrecibosdetalles.nro_itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_comprobantecanceladoNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.id_comprobantecanceladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_comprobantecanceladoNull()
            Me(Me.tablecomprobantesrecibosdetalles.id_comprobantecanceladoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipocomprobantecanceladoNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.tipocomprobantecanceladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipocomprobantecanceladoNull()
            Me(Me.tablecomprobantesrecibosdetalles.tipocomprobantecanceladoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnro_comprobantecanceladoNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.nro_comprobantecanceladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnro_comprobantecanceladoNull()
            Me(Me.tablecomprobantesrecibosdetalles.nro_comprobantecanceladoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetimporteNull()
            Me(Me.tablecomprobantesrecibosdetalles.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isimp_canceladoNull() As Boolean
            Return Me.IsNull(Me.tablecomprobantesrecibosdetalles.imp_canceladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setimp_canceladoNull()
            Me(Me.tablecomprobantesrecibosdetalles.imp_canceladoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class subdiarioivadetalladoRow
        Inherits Global.System.Data.DataRow
        
        Private tablesubdiarioivadetallado As subdiarioivadetalladoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesubdiarioivadetallado = CType(Me.Table,subdiarioivadetalladoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_comprobantealicuota() As Integer
            Get
                Return CType(Me(Me.tablesubdiarioivadetallado.id_comprobantealicuotaColumn),Integer)
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.id_comprobantealicuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_comprobanteemitido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.id_comprobanteemitidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_comprobanteemitido' de la tabla 'subdiarioivadetallado' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.id_comprobanteemitidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_emision() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.fecha_emisionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_emision' de la tabla 'subdiarioivadetallado' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.fecha_emisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipocomprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.tipocomprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipocomprobante' de la tabla 'subdiarioivadetallado' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.tipocomprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property titulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.tituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'titulo' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.tituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_comprobante() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.nro_comprobanteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_comprobante' de la tabla 'subdiarioivadetallado' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.nro_comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nrodocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.nrodocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nrodocumento' de la tabla 'subdiarioivadetallado' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.nrodocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property por_alicuota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.por_alicuotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'por_alicuota' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.por_alicuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imp_alicuota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.imp_alicuotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_alicuota' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.imp_alicuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imp_neto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.imp_netoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_neto' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.imp_netoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imp_netonogravado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.imp_netonogravadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_netonogravado' de la tabla 'subdiarioivadetallado' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.imp_netonogravadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imp_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.imp_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_total' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.imp_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubdiarioivadetallado.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'subdiarioivadetallado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubdiarioivadetallado.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_comprobanteemitidoNull() As Boolean
            Return Me.IsNull(Me.tablesubdiarioivadetallado.id_comprobanteemitidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_comprobanteemitidoNull()
            Me(Me.tablesubdiarioivadetallado.id_comprobanteemitidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_emisionNull() As Boolean
            Return Me.IsNull(Me.tablesubdiarioivadetallado.fecha_emisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_emisionNull()
            Me(Me.tablesubdiarioivadetallado.fecha_emisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipocomprobanteNull() As Boolean
            Return Me.IsNull(Me.tablesubdiarioivadetallado.tipocomprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipocomprobanteNull()
            Me(Me.tablesubdiarioivadetallado.tipocomprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstituloNull() As Boolean
            Return Me.IsNull(Me.tablesubdiarioivadetallado.tituloColumn)
        End Function
        
    End Class
    
End Class
