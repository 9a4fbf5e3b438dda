' Holds module-wide connection settings, signed-in user details and option flags, and fills
' reference tables in dsetParametros, dsetCalendario and one table of frmUsuarios.DsFormUsuarios.
' subConectarEnTablasInternas must run before any database loader, because it copies
' oConexionString into the shared adapter and sets the database type to MySQL. Each database
' loader describes its columns, joins and filters on a fresh NetBDStr, turns that into SQL text
' and passes both the text and the builder to fcnBDSelectTable. The other loaders need no
' connection: they rebuild small fixed lists in code and accept the changes so the rows read as
' unchanged. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Imports System.Data

Imports torrotia.Modulo_Funciones

''' <summary>
''' Shared session values and reference-list loaders. The database loaders connect, build a query,
''' clear the target table, fill it and close. They share NetBDAdaptador, NetBDStr and strSQL, so
''' run them one at a time. Each closes in a Finally block, so pdmCerrar is reached even when the
''' select throws.
''' </summary>
Module tblTablasInternas

    ''' <summary>
    ''' Replaced by a new builder in each database loader; it carries the query description from
    ''' building the SQL text to the select call, which receives it as well.
    ''' </summary>
    Private NetBDStr As NetComponentes.NetBDStr
    ''' <summary>
    ''' Created once with the module and reused by every loader, so its connection string and
    ''' database type must be set through subConectarEnTablasInternas before the first loader runs.
    ''' </summary>
    Private NetBDAdaptador As New NetComponentes.NetBDAdaptador

    ''' <summary>
    ''' Read only at the moment subConectarEnTablasInternas runs; assigning a new value later does
    ''' not reach the adapter until that routine is called again.
    ''' </summary>
    Public oConexionString As String
    Public oUsuarioConectado As String
    Public oIdUsuarioConectado As Integer
    Public oPasswordConectado As String
    Public oPasswordConectado_pdf As String
    ''' <summary>
    ''' Stays Nothing until other code assigns a byte array.
    ''' </summary>
    Public oUsuarioFotoConectado() As Byte
    Public oConfiguracionRegional As String = Nothing
    Public oDiasParaElVencimiento As Integer = 0
    Public oDiasAlerta As Integer = 0
    ''' <summary>
    ''' Kept as a one-character string flag starting at "N" rather than as a Boolean.
    ''' </summary>
    Public oEnviarMailExcepcion As String = "N"
    Public oDeshabilitaOpcionesVersionDemo As Boolean = True
    Public oTotalEventos As Integer = 0
    Public oTotalNotas As Integer = 0
    Public oActualizacionesPendientes As Boolean = False
    Public oDiasSinHacerBackup As Integer = 0
    Public oErrorVerificacion As String
    Public oPathArchivoZip As String
    ''' <summary>
    ''' Assigning Nothing to a Color structure gives its default value, Color.Empty, so an unset
    ''' colour can be detected with IsEmpty.
    ''' </summary>
    Public oColorAviso As Color = Nothing

    ''' <summary>
    ''' Not created here; it stays Nothing until other code assigns a list.
    ''' </summary>
    Public lstTagsLicencia As List(Of cseTagsLicencia)

    Public oBaseDatosConectada As String
    ''' <summary>
    ''' Loaders clear and refill the tables of these datasets instead of replacing them, so
    ''' DataTable references held elsewhere stay valid across reloads.
    ''' </summary>
    Public dsetParametros As New dsParametros
    Public dsetCalendario As New dsCalendario
    ''' <summary>
    ''' Each loader resets this to Nothing before building its own query text.
    ''' </summary>
    Private strSQL As String = Nothing

    ''' <summary>
    ''' Nothing until subtblEsquemasTablas runs; each run assigns a brand-new table, so references
    ''' to an earlier table are not updated.
    ''' </summary>
    Public tblEsquemasTablas As DataTable

    ''' <summary>
    ''' Only configures the shared adapter; no connection is opened until a loader calls
    ''' pdmConectar.
    ''' </summary>
    Public Sub subConectarEnTablasInternas()

        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL

    End Sub

    ''' <summary>
    ''' Connecting happens before Try in each database loader, so only failures after a successful
    ''' connect reach the Finally close.
    ''' </summary>
    Public Sub subtblDefTablasCampos()

        strSQL = Nothing

        NetBDAdaptador.pdmConectar()
        Try

        NetBDStr = New NetComponentes.NetBDStr

        dsetParametros.Tables("DEFTABLASCAMPOS").Clear()

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("DEFTABLAS.NOMBRE_TABLA")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.ID_TABLACAMPO")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.ID_TABLA")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.NOMBRE_CAMPO")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.TITULO")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.ORDEN")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.ACTIVO")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.LARGO_MINIMO")
        NetBDStr.pdmBDSetValue("DEFTABLASCAMPOS.FILAS_MAXIMO")
        ' These three calls together describe one join on ID_TABLA between DEFTABLASCAMPOS and
        ' DEFTABLAS.
        NetBDStr.pdmBDSetJoin("ID_TABLA")
        NetBDStr.pdmBDSetTablasJoin("DEFTABLASCAMPOS")
        NetBDStr.pdmBDSetTablasOn("DEFTABLAS")
        ' The two conditions restrict the rows to those with a positive ORDEN and ACTIVO equal to
        ' "S"; the number 0 and the string "S" are passed as typed values.
        NetBDStr.pdmBDSetWhere("ORDEN", ">", 0)
        NetBDStr.pdmBDSetWhere("ACTIVO", "=", "S")
        strSQL = NetBDStr.fcnBDCrearSelectJoinSql("DEFTABLAS")

        dsetParametros.Tables("DEFTABLASCAMPOS").Clear()
        ' The builder is passed along with the SQL text, so the select works from both rather than
        ' from the string alone.
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("DEFTABLASCAMPOS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' No where condition is set, so every row of the table is loaded.
    ''' </summary>
    Public Sub subtblEstadosCiviles()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_ESTADOCIVIL")
        NetBDStr.pdmBDSetValue("DESCRIPCION")

        strSQL = NetBDStr.fcnBDCrearSelectSql("ESTADOSCIVILES")

        dsetParametros.Tables("ESTADOSCIVILES").Clear()

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("ESTADOSCIVILES"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Public Sub subtblTiposDocumentos()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPODOCUMENTO")
        NetBDStr.pdmBDSetValue("DESCRIPCION")

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOSDOCUMENTOS")

        dsetParametros.Tables("TIPOSDOCUMENTOS").Clear()

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOSDOCUMENTOS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' ACTIVO is fetched but not filtered on, so inactive rows are loaded too; the same holds for
    ''' categories, test-category types, file types, address types, event states and test states.
    ''' </summary>
    Public Sub subtblPaises()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_PAIS")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        strSQL = NetBDStr.fcnBDCrearSelectSql("PAISES")

        dsetParametros.Tables("PAISES").Clear()

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("PAISES"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' Reads TIPOSRESPONSABLES but fills the TIPOSRESPONSABLES_BSQ table, so code looking for a
    ''' table named TIPOSRESPONSABLES in dsetParametros will not see these rows.
    ''' </summary>
    Public Sub subtblTiposResponsables()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE")
        NetBDStr.pdmBDSetValue("DESCRIPCION")

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOSRESPONSABLES")

        dsetParametros.Tables("TIPOSRESPONSABLES_BSQ").Clear()

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOSRESPONSABLES_BSQ"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Public Sub subtblProvincias()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("PROVINCIAS.ID_PROVINCIA")
        NetBDStr.pdmBDSetValue("PROVINCIAS.ID_PAIS")
        NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION")
        ' The alias keeps the country description apart from PROVINCIAS.DESCRIPCION, since both
        ' source columns are named DESCRIPCION.
        NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")
        ' One join on ID_PAIS, bringing PAISES onto PROVINCIAS so each province row also carries
        ' its country name.
        NetBDStr.pdmBDSetJoin("ID_PAIS")
        NetBDStr.pdmBDSetTablasJoin("PAISES")
        NetBDStr.pdmBDSetTablasOn("PROVINCIAS")
        strSQL = NetBDStr.fcnBDCrearSelectJoinSql("PROVINCIAS")

        dsetParametros.Tables("PROVINCIAS").Clear()

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("PROVINCIAS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Public Sub subtblCategorias()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_CATEGORIA")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        dsetParametros.Tables("CATEGORIAS").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("CATEGORIAS")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("CATEGORIAS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Public Sub subtblTiposCategoriasPruebas()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPOCATEGORIAPRUEBA")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        dsetParametros.Tables("TIPOSCATEGORIASPRUEBAS").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOSCATEGORIASPRUEBAS")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOSCATEGORIASPRUEBAS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Public Sub subtblTiposExpedientes()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPOEXPEDIENTE")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        dsetParametros.Tables("TIPOSEXPEDIENTES").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOSEXPEDIENTES")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOSEXPEDIENTES"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Public Sub subtblTiposDomicilios()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPODOMICILIO")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        dsetParametros.Tables("TIPOSDOMICILIOS").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOSDOMICILIOS")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOSDOMICILIOS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' Builds the list in code without a connection; after the call the table holds exactly five
    ''' rows.
    ''' </summary>
    Public Sub subtblInstancias()

        dsetParametros.Tables("INSTANCIAS").Clear()

        Dim dsetRow As DataRow

        dsetRow = dsetParametros.Tables("INSTANCIAS").NewRow
        dsetRow.Item("ID_INSTANCIA") = 1
        dsetRow.Item("DESCRIPCION") = "PRIMERA"
        dsetParametros.Tables("INSTANCIAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("INSTANCIAS").NewRow
        dsetRow.Item("ID_INSTANCIA") = 2
        dsetRow.Item("DESCRIPCION") = "SEGUNDA"
        dsetParametros.Tables("INSTANCIAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("INSTANCIAS").NewRow
        dsetRow.Item("ID_INSTANCIA") = 3
        dsetRow.Item("DESCRIPCION") = "TERCERA"
        dsetParametros.Tables("INSTANCIAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("INSTANCIAS").NewRow
        dsetRow.Item("ID_INSTANCIA") = 4
        dsetRow.Item("DESCRIPCION") = "CUARTA"
        dsetParametros.Tables("INSTANCIAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("INSTANCIAS").NewRow
        ' The identifiers jump from 4 to 9, so code matching this entry must use 9, not 5.
        dsetRow.Item("ID_INSTANCIA") = 9
        dsetRow.Item("DESCRIPCION") = "NINGUNA"
        dsetParametros.Tables("INSTANCIAS").Rows.Add(dsetRow)

        ' AcceptChanges marks the added rows Unchanged, so they are not reported by GetChanges or
        ' HasChanges as pending inserts.
        dsetParametros.Tables("INSTANCIAS").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Values ascend with priority here: 1 is BAJA and 3 is ALTA, the opposite of the numbering in
    ''' subtblEventosImportancia.
    ''' </summary>
    Public Sub subtblPrioridades()

        dsetParametros.Tables("PRIORIDADES").Clear()

        Dim dsetRow As DataRow

        dsetRow = dsetParametros.Tables("PRIORIDADES").NewRow
        dsetRow.Item("ID_PRIORIDAD") = 1
        dsetRow.Item("DESCRIPCION") = "BAJA"
        dsetParametros.Tables("PRIORIDADES").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("PRIORIDADES").NewRow
        dsetRow.Item("ID_PRIORIDAD") = 2
        dsetRow.Item("DESCRIPCION") = "MEDIA"
        dsetParametros.Tables("PRIORIDADES").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("PRIORIDADES").NewRow
        dsetRow.Item("ID_PRIORIDAD") = 3
        dsetRow.Item("DESCRIPCION") = "ALTA"
        dsetParametros.Tables("PRIORIDADES").Rows.Add(dsetRow)

        dsetParametros.Tables("PRIORIDADES").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Fills dsetCalendario rather than dsetParametros.
    ''' </summary>
    Public Sub subtblEstadosEventos()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_ESTADO")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        dsetCalendario.Tables("ESTADOSEVENTOS").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("ESTADOSEVENTOS")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetCalendario.Tables("ESTADOSEVENTOS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' Keeps only events that start at or after oFechaInicio and end at or before oFechaFin; for a
    ''' range of 10:00 to 18:00, an event from 09:00 to 11:00 is left out because it starts before
    ''' the range, even though it overlaps it.
    ''' </summary>
    Public Sub subtblEventosdelDia_old(ByVal oFechaInicio As String, ByVal oFechaFin As String)

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("EVENTOS.ID_EVENTO")
        NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_INICIO")
        NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_FIN")
        NetBDStr.pdmBDSetValue("EVENTOS.EVENTO")
        NetBDStr.pdmBDSetValue("EVENTOS.DIACOMPLETO")
        NetBDStr.pdmBDSetValue("EVENTOS.PRIVADO")
        NetBDStr.pdmBDSetValue("EVENTOS.ID_ESTADO")
        NetBDStr.pdmBDSetValue("EVENTOS.ID_DEPENDENCIA")
        NetBDStr.pdmBDSetValue("EVENTOSDEPENDENCIAS.DESCRIPCION")
        NetBDStr.pdmBDSetJoin("ID_DEPENDENCIA")
        NetBDStr.pdmBDSetTablasJoin("EVENTOSDEPENDENCIAS")
        NetBDStr.pdmBDSetTablasOn("EVENTOS")
        ' The bounds arrive as strings and are handed to the builder unchanged, so their text must
        ' already be in a form the database can compare with the date-time columns.
        NetBDStr.pdmBDSetWhere("FECHAHORA_INICIO", ">=", oFechaInicio)
        NetBDStr.pdmBDSetWhere("FECHAHORA_FIN", "<=", oFechaFin)
        strSQL = NetBDStr.fcnBDCrearSelectJoinSql("EVENTOS")

        dsetCalendario.Tables("EVENTOSDELDIA_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetCalendario.Tables("EVENTOSDELDIA_BSQ"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' The key is a one-letter string, "F" or "J", not a number, so lookups against this table must
    ''' compare text.
    ''' </summary>
    Public Sub subtblTiposPersonas()

        dsetParametros.Tables("TIPOSPERSONAS").Clear()

        Dim dsetRow As DataRow

        dsetRow = dsetParametros.Tables("TIPOSPERSONAS").NewRow
        dsetRow.Item("TIPOPERSONA") = "F"
        dsetRow.Item("DESCRIPCION") = "FISICA"
        dsetParametros.Tables("TIPOSPERSONAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("TIPOSPERSONAS").NewRow
        dsetRow.Item("TIPOPERSONA") = "J"
        dsetRow.Item("DESCRIPCION") = "JURIDICA"
        dsetParametros.Tables("TIPOSPERSONAS").Rows.Add(dsetRow)

        dsetParametros.Tables("TIPOSPERSONAS").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Each letter is stored as both key and description, giving four rows: A, B, C and X.
    ''' </summary>
    Public Sub subtblLetas()

        dsetParametros.Tables("COMPROBANTESLETRAS").Clear()

        Dim dsetRow As DataRow

        dsetRow = dsetParametros.Tables("COMPROBANTESLETRAS").NewRow
        dsetRow.Item("LETRA") = "A"
        dsetRow.Item("DESCRIPCION") = "A"
        dsetParametros.Tables("COMPROBANTESLETRAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("COMPROBANTESLETRAS").NewRow
        dsetRow.Item("LETRA") = "B"
        dsetRow.Item("DESCRIPCION") = "B"
        dsetParametros.Tables("COMPROBANTESLETRAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("COMPROBANTESLETRAS").NewRow
        dsetRow.Item("LETRA") = "C"
        dsetRow.Item("DESCRIPCION") = "C"
        dsetParametros.Tables("COMPROBANTESLETRAS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("COMPROBANTESLETRAS").NewRow
        dsetRow.Item("LETRA") = "X"
        dsetRow.Item("DESCRIPCION") = "X"
        dsetParametros.Tables("COMPROBANTESLETRAS").Rows.Add(dsetRow)

        dsetParametros.Tables("COMPROBANTESLETRAS").AcceptChanges()
    End Sub

    Public Sub subtblEstadosPruebas()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_ESTADOPRUEBA")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        dsetParametros.Tables("ESTADOSPRUEBAS").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("ESTADOSPRUEBAS")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("ESTADOSPRUEBAS"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' Three joins, lined up by position across the three lists: ID_TIPORESPONSABLE brings
    ''' TIPOSRESPONSABLES onto PROPIETARIO, ID_PROVINCIA brings PROVINCIAS onto PROPIETARIO, and
    ''' ID_PAIS brings PAISES onto PROVINCIAS, so the country is reached through the province.
    ''' </summary>
    Public Sub subtblPropietario()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("PROPIETARIO.ID_PROPIETARIO")
        NetBDStr.pdmBDSetValue("PROPIETARIO.NOMBRE")
        NetBDStr.pdmBDSetValue("PROPIETARIO.DIRECCION")
        NetBDStr.pdmBDSetValue("PROPIETARIO.CODIGOPOSTAL")
        NetBDStr.pdmBDSetValue("PROPIETARIO.LOCALIDAD")
        NetBDStr.pdmBDSetValue("PROPIETARIO.CIUDAD")
        NetBDStr.pdmBDSetValue("PROPIETARIO.ID_PROVINCIA")
        NetBDStr.pdmBDSetValue("PROPIETARIO.TELEFONO")
        NetBDStr.pdmBDSetValue("PROPIETARIO.MAIL")
        NetBDStr.pdmBDSetValue("PROPIETARIO.CUIT")
        NetBDStr.pdmBDSetValue("PROPIETARIO.TIPOPERSONA")
        NetBDStr.pdmBDSetValue("PROPIETARIO.ID_TIPORESPONSABLE")
        NetBDStr.pdmBDSetValue("PROPIETARIO.INGRESOSBRUTOS")

        NetBDStr.pdmBDSetValue("PROPIETARIO.FECHA_INICIOACTIVIDADES")

        NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
        NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")
        ' Unlike the province and country descriptions, this one keeps its plain DESCRIPCION name
        ' in the result.
        NetBDStr.pdmBDSetValue("TIPOSRESPONSABLES.DESCRIPCION")
        NetBDStr.pdmBDSetJoin("ID_TIPORESPONSABLE")
        NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
        NetBDStr.pdmBDSetJoin("ID_PAIS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSRESPONSABLES")
        NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
        NetBDStr.pdmBDSetTablasJoin("PAISES")
        NetBDStr.pdmBDSetTablasOn("PROPIETARIO")
        NetBDStr.pdmBDSetTablasOn("PROPIETARIO")
        NetBDStr.pdmBDSetTablasOn("PROVINCIAS")

        dsetParametros.Tables("PROPIETARIO_BSQ").Clear()
        ' The SQL text is built inline and never stored in strSQL, which therefore stays Nothing
        ' after this loader.
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PROPIETARIO"), NetBDStr, dsetParametros.Tables("PROPIETARIO_BSQ"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' VALOR and TIPODATO are loaded side by side, so each parameter row carries its value together
    ''' with its data type.
    ''' </summary>
    Public Sub subtblParametrosGenerales()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_PARAMETRO")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("VALOR")
        NetBDStr.pdmBDSetValue("TIPODATO")

        strSQL = NetBDStr.fcnBDCrearSelectSql("PARAMETROSGENERALES")

        dsetParametros.Tables("PARAMETROSGENERALES_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("PARAMETROSGENERALES_BSQ"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the adapter's table-schema list into a table owned by this module instead of querying
    ''' through a builder.
    ''' </summary>
    Public Sub subtblEsquemasTablas()

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr
        NetBDAdaptador.pdmConectar()
        Try
        ' fcnBDEsquemasTablas is called twice: Clone takes only the column structure from the
        ' first result, and Merge then copies in the rows of the second.
        tblEsquemasTablas = NetBDAdaptador.BDAdaptador.fcnBDEsquemasTablas.Clone
        tblEsquemasTablas.Clear()
        tblEsquemasTablas.Merge(NetBDAdaptador.BDAdaptador.fcnBDEsquemasTablas)
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' The target table belongs to frmUsuarios.DsFormUsuarios rather than to dsetParametros, so
    ''' this loader depends on that form's dataset.
    ''' </summary>
    Public Sub subtblPerfiles()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_PERFIL")
        NetBDStr.pdmBDSetValue("DESCRIPCION")

        frmUsuarios.DsFormUsuarios.Tables("ACCPERFILES").Clear()

        strSQL = NetBDStr.fcnBDCrearSelectSql("ACCPERFILES")

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, frmUsuarios.DsFormUsuarios.Tables("ACCPERFILES"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' Here 1 is ALTA and 3 is BAJA, the reverse of subtblPrioridades, so the two lists cannot
    ''' share numeric comparisons.
    ''' </summary>
    Public Sub subtblEventosImportancia()

        dsetCalendario.Tables("EVENTOSIMPORTANCIA").Clear()

        Dim dsetRow As DataRow

        dsetRow = dsetCalendario.Tables("EVENTOSIMPORTANCIA").NewRow
        dsetRow.Item("ID_IMPORTANCIA") = 1
        dsetRow.Item("DESCRIPCION") = "ALTA"
        dsetCalendario.Tables("EVENTOSIMPORTANCIA").Rows.Add(dsetRow)

        dsetRow = dsetCalendario.Tables("EVENTOSIMPORTANCIA").NewRow
        dsetRow.Item("ID_IMPORTANCIA") = 2
        dsetRow.Item("DESCRIPCION") = "MEDIA"
        dsetCalendario.Tables("EVENTOSIMPORTANCIA").Rows.Add(dsetRow)

        dsetRow = dsetCalendario.Tables("EVENTOSIMPORTANCIA").NewRow
        dsetRow.Item("ID_IMPORTANCIA") = 3
        dsetRow.Item("DESCRIPCION") = "BAJA"
        dsetCalendario.Tables("EVENTOSIMPORTANCIA").Rows.Add(dsetRow)

        dsetCalendario.Tables("EVENTOSIMPORTANCIA").AcceptChanges()
    End Sub
    ''' <summary>
    ''' Fills TIPOS_BSQ with every row of TIPOS, unfiltered.
    ''' </summary>
    Public Sub subtblTipos()

        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPO")
        NetBDStr.pdmBDSetValue("DESCRIPCION")

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOS")

        dsetParametros.Tables("TIPOS_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOS_BSQ"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub
    ''' <summary>
    ''' Six fixed rows in which ORDEN always equals ID_TIPOPAGO, from 1 up to 6.
    ''' </summary>
    Public Sub subtblTiposPagos()

        dsetParametros.Tables("TIPOSPAGOS").Clear()

        Dim dsetRow As DataRow

        dsetRow = dsetParametros.Tables("TIPOSPAGOS").NewRow
        dsetRow.Item("ID_TIPOPAGO") = 1
        dsetRow.Item("DESCRIPCION") = "DESCUENTO ITEM"
        dsetRow.Item("ORDEN") = 1
        dsetParametros.Tables("TIPOSPAGOS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("TIPOSPAGOS").NewRow
        dsetRow.Item("ID_TIPOPAGO") = 2
        dsetRow.Item("DESCRIPCION") = "DESCUENTO GENERAL"
        dsetRow.Item("ORDEN") = 2
        dsetParametros.Tables("TIPOSPAGOS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("TIPOSPAGOS").NewRow
        dsetRow.Item("ID_TIPOPAGO") = 3
        dsetRow.Item("DESCRIPCION") = "ADICIONAL CTA. CTE."
        dsetRow.Item("ORDEN") = 3
        dsetParametros.Tables("TIPOSPAGOS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("TIPOSPAGOS").NewRow
        dsetRow.Item("ID_TIPOPAGO") = 4
        dsetRow.Item("DESCRIPCION") = "IMPUESTOS"
        dsetRow.Item("ORDEN") = 4
        dsetParametros.Tables("TIPOSPAGOS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("TIPOSPAGOS").NewRow
        dsetRow.Item("ID_TIPOPAGO") = 5
        dsetRow.Item("DESCRIPCION") = "CUENTA CORRIENTE"
        dsetRow.Item("ORDEN") = 5
        dsetParametros.Tables("TIPOSPAGOS").Rows.Add(dsetRow)

        dsetRow = dsetParametros.Tables("TIPOSPAGOS").NewRow
        dsetRow.Item("ID_TIPOPAGO") = 6
        dsetRow.Item("DESCRIPCION") = "EFECTIVO"
        dsetRow.Item("ORDEN") = 6
        dsetParametros.Tables("TIPOSPAGOS").Rows.Add(dsetRow)

        dsetParametros.Tables("TIPOSPAGOS").AcceptChanges()
    End Sub
    ''' <summary>
    ''' Only identifiers and the letter are loaded, with no joins, so the type and the issuer and
    ''' receiver responsible types arrive as raw IDs without descriptions.
    ''' </summary>
    Public Sub subtblTiposComprobantesReferencias()
        NetBDAdaptador.pdmConectar()
        Try

        strSQL = Nothing

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPOCOMPROBANTEREFERENCIA")
        NetBDStr.pdmBDSetValue("ID_TIPO")
        NetBDStr.pdmBDSetValue("LETRA")
        NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE_EMISOR")
        NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE_RECEPTOR")

        strSQL = NetBDStr.fcnBDCrearSelectSql("TIPOSCOMPROBANTESREFERENCIAS")

        dsetParametros.Tables("TIPOSCOMPROBANTESREFERENCIAS_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetParametros.Tables("TIPOSCOMPROBANTESREFERENCIAS_BSQ"))
        Finally
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Public oVerificarFechadeInternet As Boolean = False
    ''' <summary>
    ''' The publication range runs from 1 to 499999 and the user range starts at 500000, so with
    ''' these defaults the two ranges meet without overlapping.
    ''' </summary>
    Public id_publicacion_desde As Integer = 1
    Public id_publicacion_hasta As Integer = 499999
    Public id_usuario_desde As Integer = 500000
    Public id_usa_numeracion_publicacion As Boolean = False

End Module
