Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsPersonas
    Inherits Global.System.Data.DataSet
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub datosadjuntosRowChangeEventHandler(ByVal sender As Object, ByVal e As datosadjuntosRowChangeEvent)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub datosadjuntosblobRowChangeEventHandler(ByVal sender As Object, ByVal e As datosadjuntosblobRowChangeEvent)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub expedientespersonasRowChangeEventHandler(ByVal sender As Object, ByVal e As expedientespersonasRowChangeEvent)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub personasRowChangeEventHandler(ByVal sender As Object, ByVal e As personasRowChangeEvent)
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub personascategoriasRowChangeEventHandler(ByVal sender As Object, ByVal e As personascategoriasRowChangeEvent)
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class datosadjuntosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As datosadjuntosRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As datosadjuntosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As datosadjuntosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class datosadjuntosblobRow
        Inherits Global.System.Data.DataRow
        Private tabledatosadjuntosblob As datosadjuntosblobDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledatosadjuntosblob = CType(Me.Table,datosadjuntosblobDataTable)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_datoadjuntoblob() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.id_datoadjuntoblobColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_datoadjuntoblob' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.id_datoadjuntoblobColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_persona() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.id_personaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_persona' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.id_personaColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.nombreColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.descripcionColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property archivoblob() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.archivoblobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivoblob' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.archivoblobColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pagesetting() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.pagesettingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pagesetting' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.pagesettingColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_archivo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.tipo_archivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_archivo' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.tipo_archivoColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mar_seleccionado() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.mar_seleccionadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mar_seleccionado' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.mar_seleccionadoColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tamano() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.tamanoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tamano' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.tamanoColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatosadjuntosblob.abmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'abm' de la tabla 'datosadjuntosblob' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatosadjuntosblob.abmColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_datoadjuntoblobNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.id_datoadjuntoblobColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_datoadjuntoblobNull()
            Me(Me.tabledatosadjuntosblob.id_datoadjuntoblobColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_personaNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.id_personaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_personaNull()
            Me(Me.tabledatosadjuntosblob.id_personaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.nombreColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreNull()
            Me(Me.tabledatosadjuntosblob.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.descripcionColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tabledatosadjuntosblob.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsarchivoblobNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.archivoblobColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetarchivoblobNull()
            Me(Me.tabledatosadjuntosblob.archivoblobColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspagesettingNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.pagesettingColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpagesettingNull()
            Me(Me.tabledatosadjuntosblob.pagesettingColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_archivoNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.tipo_archivoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settipo_archivoNull()
            Me(Me.tabledatosadjuntosblob.tipo_archivoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismar_seleccionadoNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.mar_seleccionadoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmar_seleccionadoNull()
            Me(Me.tabledatosadjuntosblob.mar_seleccionadoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstamanoNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.tamanoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettamanoNull()
            Me(Me.tabledatosadjuntosblob.tamanoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsabmNull() As Boolean
            Return Me.IsNull(Me.tabledatosadjuntosblob.abmColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetabmNull()
            Me(Me.tabledatosadjuntosblob.abmColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class datosadjuntosblobRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As datosadjuntosblobRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As datosadjuntosblobRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As datosadjuntosblobRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class expedientespersonasRow
        Inherits Global.System.Data.DataRow
        Private tableexpedientespersonas As expedientespersonasDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableexpedientespersonas = CType(Me.Table,expedientespersonasDataTable)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_expediente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableexpedientespersonas.id_expedienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_expediente' de la tabla 'expedientespersonas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientespersonas.id_expedienteColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_persona() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableexpedientespersonas.id_personaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_persona' de la tabla 'expedientespersonas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientespersonas.id_personaColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tipoparte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableexpedientespersonas.id_tipoparteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_tipoparte' de la tabla 'expedientespersonas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientespersonas.id_tipoparteColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientespersonas.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'expedientespersonas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientespersonas.descripcionColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property autos() As String
            Get
                Try 
                    Return CType(Me(Me.tableexpedientespersonas.autosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'autos' de la tabla 'expedientespersonas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableexpedientespersonas.autosColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_expedienteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientespersonas.id_expedienteColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_expedienteNull()
            Me(Me.tableexpedientespersonas.id_expedienteColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_personaNull() As Boolean
            Return Me.IsNull(Me.tableexpedientespersonas.id_personaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_personaNull()
            Me(Me.tableexpedientespersonas.id_personaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipoparteNull() As Boolean
            Return Me.IsNull(Me.tableexpedientespersonas.id_tipoparteColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipoparteNull()
            Me(Me.tableexpedientespersonas.id_tipoparteColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableexpedientespersonas.descripcionColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableexpedientespersonas.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsautosNull() As Boolean
            Return Me.IsNull(Me.tableexpedientespersonas.autosColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetautosNull()
            Me(Me.tableexpedientespersonas.autosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class expedientespersonasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As expedientespersonasRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As expedientespersonasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As expedientespersonasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Partial Public Class personasDataTable
        Inherits Global.System.Data.TypedTableBase(Of personasRow)
        Private columnid_persona As Global.System.Data.DataColumn
        Private columnnombre As Global.System.Data.DataColumn
        Private columndireccion As Global.System.Data.DataColumn
        Private columncodigopostal As Global.System.Data.DataColumn
        Private columntelefono As Global.System.Data.DataColumn
        Private columntelefonoadicional As Global.System.Data.DataColumn
        Private columnfax As Global.System.Data.DataColumn
        Private columnmail As Global.System.Data.DataColumn
        Private columnfechanacimiento As Global.System.Data.DataColumn
        Private columnid_pais As Global.System.Data.DataColumn
        Private columnid_tipodocumento As Global.System.Data.DataColumn
        Private columnnrodocumento As Global.System.Data.DataColumn
        Private columntipodocumento As Global.System.Data.DataColumn
        Private columnid_estadocivil As Global.System.Data.DataColumn
        Private columnnombrepadre As Global.System.Data.DataColumn
        Private columnnombremadre As Global.System.Data.DataColumn
        Private columnnombreconyuge As Global.System.Data.DataColumn
        Private columnsexo As Global.System.Data.DataColumn
        Private columnid_profesion As Global.System.Data.DataColumn
        Private columnid_relacionlaboral As Global.System.Data.DataColumn
        Private columnempresa As Global.System.Data.DataColumn
        Private columnlaboralingresosbrutos As Global.System.Data.DataColumn
        Private columntipopersona As Global.System.Data.DataColumn
        Private columnlaboralcuit As Global.System.Data.DataColumn
        Private columnaud_fec_modif As Global.System.Data.DataColumn
        Private columnlocalidad As Global.System.Data.DataColumn
        Private columnciudad As Global.System.Data.DataColumn
        Private columnid_provincia As Global.System.Data.DataColumn
        Private columnmatricula_profesional As Global.System.Data.DataColumn
        Private columnes_cliente As Global.System.Data.DataColumn
        Private columnprovincia As Global.System.Data.DataColumn
        Private columnid_tiporesponsable As Global.System.Data.DataColumn
        Private columntiporesponsable As Global.System.Data.DataColumn
        Private columnregimen As Global.System.Data.DataColumn
        Private columnnro_beneficiario As Global.System.Data.DataColumn
        Private columnobservaciones As Global.System.Data.DataColumn
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "personas"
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
        Public ReadOnly Property id_personaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_persona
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
        Public ReadOnly Property direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndireccion
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigopostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigopostal
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefono
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telefonoadicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefonoadicional
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmail
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fechanacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechanacimiento
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_paisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_pais
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tipodocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tipodocumento
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nrodocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnrodocumento
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipodocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipodocumento
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_estadocivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_estadocivil
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombrepadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombrepadre
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombremadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombremadre
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombreconyugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombreconyuge
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_profesionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_profesion
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_relacionlaboralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_relacionlaboral
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempresa
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property laboralingresosbrutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlaboralingresosbrutos
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipopersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipopersona
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property laboralcuitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlaboralcuit
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aud_fec_modifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaud_fec_modif
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property localidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalidad
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ciudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciudad
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_provincia
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property matricula_profesionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmatricula_profesional
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property es_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnes_cliente
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_tiporesponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tiporesponsable
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tiporesponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntiporesponsable
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property regimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregimen
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nro_beneficiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_beneficiario
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservaciones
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As personasRow
            Get
                Return CType(Me.Rows(index),personasRow)
            End Get
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event personasRowChanging As personasRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event personasRowChanged As personasRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event personasRowDeleting As personasRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event personasRowDeleted As personasRowChangeEventHandler
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddpersonasRow(ByVal row As personasRow)
            Me.Rows.Add(row)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpersonasRow(ByVal id_persona As Integer, ByVal nombre As String, ByVal direccion As String, ByVal codigopostal As String, ByVal telefono As String, ByVal telefonoadicional As String, ByVal fax As String, ByVal mail As String, ByVal fechanacimiento As String, ByVal id_pais As Integer, ByVal id_tipodocumento As Integer, ByVal nrodocumento As String, ByVal tipodocumento As String, ByVal id_estadocivil As Integer, ByVal nombrepadre As String, ByVal nombremadre As String, ByVal nombreconyuge As String, ByVal sexo As String, ByVal id_profesion As Integer, ByVal id_relacionlaboral As Integer, ByVal empresa As String, ByVal laboralingresosbrutos As String, ByVal tipopersona As String, ByVal laboralcuit As String, ByVal aud_fec_modif As Date, ByVal localidad As String, ByVal ciudad As String, ByVal id_provincia As Integer, ByVal matricula_profesional As String, ByVal es_cliente As String, ByVal provincia As String, ByVal id_tiporesponsable As Integer, ByVal tiporesponsable As String, ByVal regimen As String, ByVal nro_beneficiario As String, ByVal observaciones As String) As personasRow
            Dim rowpersonasRow As personasRow = CType(Me.NewRow,personasRow)
            Dim columnValuesArray() As Object = New Object() {id_persona, nombre, direccion, codigopostal, telefono, telefonoadicional, fax, mail, fechanacimiento, id_pais, id_tipodocumento, nrodocumento, tipodocumento, id_estadocivil, nombrepadre, nombremadre, nombreconyuge, sexo, id_profesion, id_relacionlaboral, empresa, laboralingresosbrutos, tipopersona, laboralcuit, aud_fec_modif, localidad, ciudad, id_provincia, matricula_profesional, es_cliente, provincia, id_tiporesponsable, tiporesponsable, regimen, nro_beneficiario, observaciones}
            rowpersonasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpersonasRow)
            Return rowpersonasRow
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As personasDataTable = CType(MyBase.Clone,personasDataTable)
            cln.InitVars
            Return cln
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New personasDataTable()
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid_persona = MyBase.Columns("id_persona")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columncodigopostal = MyBase.Columns("codigopostal")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columntelefonoadicional = MyBase.Columns("telefonoadicional")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnmail = MyBase.Columns("mail")
            Me.columnfechanacimiento = MyBase.Columns("fechanacimiento")
            Me.columnid_pais = MyBase.Columns("id_pais")
            Me.columnid_tipodocumento = MyBase.Columns("id_tipodocumento")
            Me.columnnrodocumento = MyBase.Columns("nrodocumento")
            Me.columntipodocumento = MyBase.Columns("tipodocumento")
            Me.columnid_estadocivil = MyBase.Columns("id_estadocivil")
            Me.columnnombrepadre = MyBase.Columns("nombrepadre")
            Me.columnnombremadre = MyBase.Columns("nombremadre")
            Me.columnnombreconyuge = MyBase.Columns("nombreconyuge")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnid_profesion = MyBase.Columns("id_profesion")
            Me.columnid_relacionlaboral = MyBase.Columns("id_relacionlaboral")
            Me.columnempresa = MyBase.Columns("empresa")
            Me.columnlaboralingresosbrutos = MyBase.Columns("laboralingresosbrutos")
            Me.columntipopersona = MyBase.Columns("tipopersona")
            Me.columnlaboralcuit = MyBase.Columns("laboralcuit")
            Me.columnaud_fec_modif = MyBase.Columns("aud_fec_modif")
            Me.columnlocalidad = MyBase.Columns("localidad")
            Me.columnciudad = MyBase.Columns("ciudad")
            Me.columnid_provincia = MyBase.Columns("id_provincia")
            Me.columnmatricula_profesional = MyBase.Columns("matricula_profesional")
            Me.columnes_cliente = MyBase.Columns("es_cliente")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columnid_tiporesponsable = MyBase.Columns("id_tiporesponsable")
            Me.columntiporesponsable = MyBase.Columns("tiporesponsable")
            Me.columnregimen = MyBase.Columns("regimen")
            Me.columnnro_beneficiario = MyBase.Columns("nro_beneficiario")
            Me.columnobservaciones = MyBase.Columns("observaciones")
        End Sub
    End Class
    Partial Public Class personasRow
        Inherits Global.System.Data.DataRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_profesion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.id_profesionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_profesion' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.id_profesionColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_relacionlaboral() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.id_relacionlaboralColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_relacionlaboral' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.id_relacionlaboralColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'empresa' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.empresaColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property laboralingresosbrutos() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.laboralingresosbrutosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'laboralingresosbrutos' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.laboralingresosbrutosColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipopersona() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.tipopersonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipopersona' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.tipopersonaColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property laboralcuit() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.laboralcuitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'laboralcuit' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.laboralcuitColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aud_fec_modif() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.aud_fec_modifColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aud_fec_modif' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.aud_fec_modifColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.localidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'localidad' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.localidadColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.ciudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ciudad' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.ciudadColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_provincia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.id_provinciaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_provincia' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.id_provinciaColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property matricula_profesional() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.matricula_profesionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'matricula_profesional' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.matricula_profesionalColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property es_cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.es_clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'es_cliente' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.es_clienteColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.provinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'provincia' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.provinciaColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tiporesponsable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.id_tiporesponsableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_tiporesponsable' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.id_tiporesponsableColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tiporesponsable() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.tiporesponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tiporesponsable' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.tiporesponsableColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property regimen() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.regimenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'regimen' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.regimenColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_beneficiario() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.nro_beneficiarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_beneficiario' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.nro_beneficiarioColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tablepersonas.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observaciones' de la tabla 'personas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepersonas.observacionesColumn) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_personaNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_personaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_personaNull()
            Me(Me.tablepersonas.id_personaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.nombreColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreNull()
            Me(Me.tablepersonas.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdireccionNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.direccionColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdireccionNull()
            Me(Me.tablepersonas.direccionColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodigopostalNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.codigopostalColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodigopostalNull()
            Me(Me.tablepersonas.codigopostalColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.telefonoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelefonoNull()
            Me(Me.tablepersonas.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelefonoadicionalNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.telefonoadicionalColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelefonoadicionalNull()
            Me(Me.tablepersonas.telefonoadicionalColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.faxColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfaxNull()
            Me(Me.tablepersonas.faxColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.mailColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmailNull()
            Me(Me.tablepersonas.mailColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfechanacimientoNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.fechanacimientoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfechanacimientoNull()
            Me(Me.tablepersonas.fechanacimientoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_paisNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_paisColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_paisNull()
            Me(Me.tablepersonas.id_paisColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipodocumentoNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_tipodocumentoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipodocumentoNull()
            Me(Me.tablepersonas.id_tipodocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnrodocumentoNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.nrodocumentoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnrodocumentoNull()
            Me(Me.tablepersonas.nrodocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipodocumentoNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.tipodocumentoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipodocumentoNull()
            Me(Me.tablepersonas.tipodocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_estadocivilNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_estadocivilColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_estadocivilNull()
            Me(Me.tablepersonas.id_estadocivilColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombrepadreNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.nombrepadreColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombrepadreNull()
            Me(Me.tablepersonas.nombrepadreColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombremadreNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.nombremadreColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombremadreNull()
            Me(Me.tablepersonas.nombremadreColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreconyugeNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.nombreconyugeColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreconyugeNull()
            Me(Me.tablepersonas.nombreconyugeColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.sexoColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsexoNull()
            Me(Me.tablepersonas.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_profesionNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_profesionColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_profesionNull()
            Me(Me.tablepersonas.id_profesionColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_relacionlaboralNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_relacionlaboralColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_relacionlaboralNull()
            Me(Me.tablepersonas.id_relacionlaboralColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsempresaNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.empresaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetempresaNull()
            Me(Me.tablepersonas.empresaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslaboralingresosbrutosNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.laboralingresosbrutosColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlaboralingresosbrutosNull()
            Me(Me.tablepersonas.laboralingresosbrutosColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipopersonaNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.tipopersonaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipopersonaNull()
            Me(Me.tablepersonas.tipopersonaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslaboralcuitNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.laboralcuitColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlaboralcuitNull()
            Me(Me.tablepersonas.laboralcuitColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isaud_fec_modifNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.aud_fec_modifColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setaud_fec_modifNull()
            Me(Me.tablepersonas.aud_fec_modifColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslocalidadNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.localidadColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlocalidadNull()
            Me(Me.tablepersonas.localidadColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsciudadNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.ciudadColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetciudadNull()
            Me(Me.tablepersonas.ciudadColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_provinciaNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_provinciaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_provinciaNull()
            Me(Me.tablepersonas.id_provinciaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismatricula_profesionalNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.matricula_profesionalColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmatricula_profesionalNull()
            Me(Me.tablepersonas.matricula_profesionalColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ises_clienteNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.es_clienteColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setes_clienteNull()
            Me(Me.tablepersonas.es_clienteColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprovinciaNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.provinciaColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprovinciaNull()
            Me(Me.tablepersonas.provinciaColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tiporesponsableNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.id_tiporesponsableColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tiporesponsableNull()
            Me(Me.tablepersonas.id_tiporesponsableColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstiporesponsableNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.tiporesponsableColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettiporesponsableNull()
            Me(Me.tablepersonas.tiporesponsableColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsregimenNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.regimenColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetregimenNull()
            Me(Me.tablepersonas.regimenColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnro_beneficiarioNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.nro_beneficiarioColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnro_beneficiarioNull()
            Me(Me.tablepersonas.nro_beneficiarioColumn) = Global.System.Convert.DBNull
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tablepersonas.observacionesColumn)
        End Function
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservacionesNull()
            Me(Me.tablepersonas.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class personasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As personasRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As personasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As personasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class personascategoriasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As personascategoriasRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As personascategoriasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As personascategoriasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
