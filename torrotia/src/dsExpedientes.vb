' Gives typed access to one row of the expedientes table inside the dsExpedientes data set. Each
' property reads its cell through the DataRow indexer and casts it to Integer, String, Date or
' Decimal, and each setter writes the value back through the same indexer. When a cell holds
' DBNull, a read raises StrongTypingException, so callers that may meet empty cells must first
' call the matching Is...Null function. The Set...Null subs store DBNull to clear a cell on
' purpose. Option Compare Text makes default string comparisons written in this file compare as
' text, ignoring case.
Option Compare Text

Partial Public Class dsExpedientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class expedientesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns id_estado as an Integer. For example, a row holding 7 returns 7. After
        ''' Setid_estadoNull, the same read throws StrongTypingException rather than yielding 0, so
        ''' an Integer default never hides a cleared value. DebuggerNonUserCode makes the debugger
        ''' step over this member when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_estado() As Integer
            Get
                ' Only InvalidCastException is caught, which is what CType raises when the cell
                ' holds DBNull. Other exceptions from the indexer, such as reading a row that has
                ' been deleted, pass out unchanged.
                Try 
                    ' The indexer is given the DataColumn object held by tableexpedientes rather
                    ' than a column name, so no lookup by name happens on each read.
                    Return CType(Me(Me.tableexpedientes.id_estadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The cast error is kept as the inner exception. The message is fixed text
                    ' saying that this column of table expedientes is DBNull, and it reads the
                    ' same whatever made the cast fail.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_estado' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the Integer to the column's DataType and raises the
                ' table's ColumnChanging and ColumnChanged events. It also moves an Unchanged row
                ' to Modified, so the new value appears in GetChanges afterwards.
                Me(Me.tableexpedientes.id_estadoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to id_tipoproceso, built like id_estado. It reads and writes only
        ''' id_tipoprocesoColumn, while the String property tipoproceso uses its own column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tipoproceso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.id_tipoprocesoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_tipoproceso' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' The setter always writes a real Integer. This property cannot store DBNull;
                ' Setid_tipoprocesoNull does that.
                Me(Me.tableexpedientes.id_tipoprocesoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' id_tipoexpediente follows the same pattern. As with the other Integer properties here, a
        ''' read succeeds only once a value has been written or Isid_tipoexpedienteNull has returned
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tipoexpediente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.id_tipoexpedienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_tipoexpediente' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a value replaces a DBNull in place, after which Isid_tipoexpedienteNull
                ' returns False.
                Me(Me.tableexpedientes.id_tipoexpedienteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column id_usuario. For example, call Setid_usuarioNull, then set id_usuario =
        ''' 12: a read returns 12 and Isid_usuarioNull returns False. The null state lasts only
        ''' until the next write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_usuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.id_usuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_usuario' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.id_usuarioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns are guarded the same way. A DBNull in autos is not turned into Nothing or
        ''' an empty string on read; the Get throws instead, so code that displays the value must
        ''' call IsautosNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property autos() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.autosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'autos' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no checks of its own. Any length limit comes from the column's
                ' MaxLength, which the DataColumn enforces when the value is stored.
                Me(Me.tableexpedientes.autosColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date here is System.DateTime. The read returns the date and time of day exactly as the
        ''' cell holds them; nothing here trims the time part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.fecha_inicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_inicio' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.fecha_inicioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fecha_fin is read and written on its own. Nothing in this code compares it with
        ''' fecha_inicio, so a row can hold either date without the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_fin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.fecha_finColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_fin' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.fecha_finColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' On a row created without a value for this column, the cell holds the column's
        ''' DefaultValue. For a DataColumn that is DBNull unless set otherwise, so this Get can
        ''' throw on freshly added rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.observacionesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' seccion is a plain String cell with the same DBNull guard on read and the same indexer
        ''' write path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'seccion' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.seccionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' numero is kept as a String, so a value such as "007" reads back as "007". Leading zeros
        ''' that an Integer would drop survive the round trip.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.numeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numero' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.numeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fichero, carpeta and obsubicacion below are String cells handled alike. Their setters
        ''' store whatever text the caller passes, subject only to the column's own constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fichero() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.ficheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fichero' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.ficheroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property carpeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.carpetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'carpeta' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.carpetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property obsubicacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.obsubicacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'obsubicacion' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.obsubicacionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' estado is the text column, separate from the Integer id_estado. This property touches
        ''' only estadoColumn, so writing it leaves id_estado as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.estadoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tipoproceso is the String counterpart of id_tipoproceso. Each property goes through its
        ''' own column object, and neither write updates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoproceso() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.tipoprocesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipoproceso' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.tipoprocesoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tipoexpediente pairs with id_tipoexpediente in the same way. Each one has its own
        ''' Is...Null check, and either can be DBNull while the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoexpediente() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.tipoexpedienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipoexpediente' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.tipoexpedienteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' nombre_apellido is read as a single String. A DBNull cell throws on read, like every
        ''' other column in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre_apellido() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.nombre_apellidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre_apellido' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.nombre_apellidoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' acceso is a String cell. Its value is only stored and returned here; nothing in this row
        ''' class acts on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acceso() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.accesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'acceso' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.accesoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' saldodeudor is handled as Decimal, so an amount such as 1500.25 passes through this
        ''' property as an exact base-10 value. A DBNull cell throws on read rather than reading as
        ''' 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saldodeudor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.saldodeudorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldodeudor' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.saldodeudorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' actuacionesavencer is a String cell with the usual guard. Test IsactuacionesavencerNull
        ''' before reading when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property actuacionesavencer() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.actuacionesavencerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'actuacionesavencer' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.actuacionesavencerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores whatever Date the caller passes. This row class does not stamp
        ''' aud_fec_modif by itself when other columns change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aud_fec_modif() As Date
            Get
                Try 
                    Return CType(Me(Me.tableexpedientes.aud_fec_modifColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aud_fec_modif' de la tabla 'expedientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientes.aud_fec_modifColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull, given the column object, returns True only when the cell holds DBNull.
        ''' It does not throw on an empty cell, so it is the check to run before any typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_expedienteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.id_expedienteColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Storing it through the indexer raises
        ''' the column change events like any other write, and a column whose AllowDBNull is False
        ''' rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_expedienteNull()
            Me(Me.tableexpedientes.id_expedienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_estadoNull() As Boolean
            ' Pairs with the id_estado property. When this returns False, the Get returns the
            ' stored Integer; when it returns True, the Get throws.
            Return Me.IsNull(Me.tableexpedientes.id_estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_estadoNull()
            ' After this call, Isid_estadoNull returns True until a new value is written through
            ' id_estado.
            Me(Me.tableexpedientes.id_estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipoprocesoNull() As Boolean
            ' The guard to call before reading id_tipoproceso. It reports the id column only, not
            ' the text column tipoproceso.
            Return Me.IsNull(Me.tableexpedientes.id_tipoprocesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipoprocesoNull()
            Me(Me.tableexpedientes.id_tipoprocesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipoexpedienteNull() As Boolean
            ' The guard for id_tipoexpediente. It returns True for a new row whose column default
            ' is DBNull and no value has been written yet.
            Return Me.IsNull(Me.tableexpedientes.id_tipoexpedienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipoexpedienteNull()
            Me(Me.tableexpedientes.id_tipoexpedienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_usuarioNull() As Boolean
            ' Returns True when id_usuario is empty, in which case reading id_usuario would throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableexpedientes.id_usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_usuarioNull()
            ' Clears id_usuario. The row's RowState changes just as it does for any other write
            ' through the indexer.
            Me(Me.tableexpedientes.id_usuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsautosNull() As Boolean
            ' The guard for the autos String. Call it before reading autos, because a DBNull cell
            ' does not come back as Nothing.
            Return Me.IsNull(Me.tableexpedientes.autosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetautosNull()
            Me(Me.tableexpedientes.autosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_inicioNull() As Boolean
            ' Returns True when fecha_inicio holds no date. This is the only way to tell "no date"
            ' apart, since the Date property never returns a placeholder date.
            Return Me.IsNull(Me.tableexpedientes.fecha_inicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_inicioNull()
            Me(Me.tableexpedientes.fecha_inicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_finNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.fecha_finColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_finNull()
            ' Clears fecha_fin independently of fecha_inicio; the start date is left as it was.
            Me(Me.tableexpedientes.fecha_finColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableexpedientes.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            ' Checks seccion for DBNull before a caller reads it as a String.
            Return Me.IsNull(Me.tableexpedientes.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableexpedientes.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnumeroNull() As Boolean
            ' Checks numero for DBNull. The text column is checked as a whole, without looking at
            ' its contents.
            Return Me.IsNull(Me.tableexpedientes.numeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnumeroNull()
            Me(Me.tableexpedientes.numeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsficheroNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.ficheroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetficheroNull()
            Me(Me.tableexpedientes.ficheroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscarpetaNull() As Boolean
            ' Guard for carpeta, following the same IsNull pattern as the other String columns.
            Return Me.IsNull(Me.tableexpedientes.carpetaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcarpetaNull()
            Me(Me.tableexpedientes.carpetaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobsubicacionNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.obsubicacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobsubicacionNull()
            Me(Me.tableexpedientes.obsubicacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsestadoNull() As Boolean
            ' Checks the text column estado. Isid_estadoNull checks the Integer column separately,
            ' and the two can differ.
            Return Me.IsNull(Me.tableexpedientes.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetestadoNull()
            Me(Me.tableexpedientes.estadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoprocesoNull() As Boolean
            Return Me.IsNull(Me.tableexpedientes.tipoprocesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoprocesoNull()
            Me(Me.tableexpedientes.tipoprocesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoexpedienteNull() As Boolean
            ' Guard for the text column tipoexpediente, separate from Isid_tipoexpedienteNull.
            Return Me.IsNull(Me.tableexpedientes.tipoexpedienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoexpedienteNull()
            Me(Me.tableexpedientes.tipoexpedienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnombre_apellidoNull() As Boolean
            ' Returns True when nombre_apellido holds DBNull, in which case reading it would
            ' throw.
            Return Me.IsNull(Me.tableexpedientes.nombre_apellidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnombre_apellidoNull()
            Me(Me.tableexpedientes.nombre_apellidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaccesoNull() As Boolean
            ' Guard for acceso, following the same IsNull pattern.
            Return Me.IsNull(Me.tableexpedientes.accesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaccesoNull()
            Me(Me.tableexpedientes.accesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssaldodeudorNull() As Boolean
            ' Tells a zero balance apart from an empty one. A stored 0 reads back as 0 and this
            ' returns False, while after SetsaldodeudorNull this returns True and the Get throws.
            Return Me.IsNull(Me.tableexpedientes.saldodeudorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsaldodeudorNull()
            ' Stores DBNull in saldodeudor. A caller that adds up balances must skip such rows by
            ' checking IssaldodeudorNull, since the Decimal property throws on them.
            Me(Me.tableexpedientes.saldodeudorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactuacionesavencerNull() As Boolean
            ' Returns True when actuacionesavencer holds DBNull. Reading the property at that
            ' point raises StrongTypingException, so test here first.
            Return Me.IsNull(Me.tableexpedientes.actuacionesavencerColumn)
        End Function
        
    End Class
    
End Class
