Option Compare Text

''' <summary>
''' Drives the frmExpedientes screen. pdmListas loads every detail table of the expediente selected
''' in dgBase into frmExpedientes.dsFormExpedientes and binds the grids. pdmColumnasNombres hides
''' and renames grid columns, and pdmColumnasLimpiar empties and rebinds everything. The class also
''' builds the expediente search SQL, counts working days against a holiday table and toggles
''' buttons by access. Because of Option Compare Text above, every string =, &lt;&gt; and Select
''' Case in this class ignores letter case: "s" matches "S" and "integer" matches "INTEGER".
''' </summary>
Public Class cseExpedientes

    Dim objParametros As New cseParametros
    ''' <summary>
    ''' Source of the holiday rows that fcnDevolverFechaCalculada merges into dtDiasFeriados on each
    ''' of its calls.
    ''' </summary>
    Dim objDiasFeriados As New cseDiasFeriados
    ''' <summary>
    ''' Used only by pdmCrearCarpeta, and only for a folder that does not yet exist.
    ''' </summary>
    Dim objManejoArchivos As New NetComponentes.NetManejodeArchivos
    ''' <summary>
    ''' Query builder shared by every block of pdmListas. It is created anew at the start of each
    ''' pdmListas call. Its lists are emptied with fcnLimpiarListas before each block, so the
    ''' fields, joins and filters of one block never carry into the next.
    ''' </summary>
    Dim NetBDStr As NetComponentes.NetBDStr
    ''' <summary>
    ''' Holiday cache that lF_bEsFestivo reads through its FECHA column. It is filled only inside
    ''' fcnDevolverFechaCalculada, so lF_bEsFestivo and lF_dLaborable see holidays only after that
    ''' merge has run in the same object.
    ''' </summary>
    Dim dtDiasFeriados As New DataTable
    ''' <summary>
    ''' Working buffer of fcnStrBuscarExpedientes. Because it is a field, each call overwrites it
    ''' from the start, and it keeps the last built query afterwards.
    ''' </summary>
    Dim strSQL As String

    ''' <summary>
    ''' Walks only two fixed levels of oForm's controls and hands each second-level control to
    ''' pdmColumnasNombres, which checks that control's children and recurses. Traced: form, then
    ''' tab control, then tab page, then grid reaches the grid. A grid placed directly on the form,
    ''' or directly inside a first-level container, is never examined. Run this after the grids are
    ''' bound, since the columns are looked up by name.
    ''' </summary>
    Public Sub pdmDataGridColumnas(oForm As Form)
        For Each oControl As Control In oForm.Controls
            For Each oControlInternoPadre As Control In oControl.Controls
                pdmColumnasNombres(oControlInternoPadre)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reloads every detail table of the expediente in dgBase's current row and rebinds its grid.
    ''' Each block follows the same order: empty the builder lists, add the selected columns, add
    ''' the join keys, the joined tables and the tables they join from, set the filter, clear the
    ''' target DataTable, fill it through frmExpedientes.NetBDAdaptador, then bind. dgBase must have
    ''' a current row with an ID_EXPEDIENTE cell, because every block reads it again from the grid.
    ''' </summary>
    Protected Friend Sub pdmListas()

        NetBDStr = New NetComponentes.NetBDStr

        'PARTES 
        NetBDStr.fcnLimpiarListas()
        ' Column texts are passed as written, including "AS" aliases. The resulting name, such as
        ' TIPOPARTE, is what pdmColumnasNombres looks up later, so renaming a column or alias here
        ' needs the same change there.
        NetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_EXPEDIENTEPARTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_PERSONA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_TIPOPARTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.OBSERVACIONES")

        NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONO")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.MAIL")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.DIRECCION")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.CODIGOPOSTAL")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.LOCALIDAD")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.CIUDAD")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PROVINCIA")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_TIPODOCUMENTO")
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.NRODOCUMENTO")

        NetBDStr.pdmBDSetValue("DATOSLABORALES.MATRICULA_PROFESIONAL")
        NetBDStr.pdmBDSetValue("DATOSLABORALES.EMPRESA")
        NetBDStr.pdmBDSetValue("DATOSLABORALES.CUIT")
        NetBDStr.pdmBDSetValue("DATOSLABORALES.INGRESOSBRUTOS")

        NetBDStr.pdmBDSetValue("TIPOSPARTES.DESCRIPCION AS TIPOPARTE")
        NetBDStr.pdmBDSetValue("PERSONAS.ES_CLIENTE")
        NetBDStr.pdmBDSetValue("TIPOSDOCUMENTOS.ABREVIATURA")

        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_PERSONA")
        ' Together with the ID_PERSONA entry above, pdmBDSetJoin, pdmBDSetTablasJoin and
        ' pdmBDSetTablasOn each receive five entries in this block, and the three lists line up by
        ' position. ID_PERSONA pairs with DATOSPERSONALES from EXPEDIENTESPARTES, ID_TIPOPARTE
        ' with TIPOSPARTES from EXPEDIENTESPARTES, and so on down to ID_TIPODOCUMENTO with
        ' TIPOSDOCUMENTOS from DATOSPERSONALES. Inserting or moving an entry in one list without
        ' the other two shifts every later entry out of step.
        NetBDStr.pdmBDSetJoin("ID_TIPOPARTE")
        NetBDStr.pdmBDSetJoin("ID_PERSONA")
        NetBDStr.pdmBDSetJoin("ID_PERSONA")
        NetBDStr.pdmBDSetJoin("ID_TIPODOCUMENTO")
        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
        NetBDStr.pdmBDSetTablasJoin("TIPOSPARTES")
        NetBDStr.pdmBDSetTablasJoin("PERSONAS")
        NetBDStr.pdmBDSetTablasJoin("DATOSLABORALES")
        NetBDStr.pdmBDSetTablasJoin("TIPOSDOCUMENTOS")
        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPARTES")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPARTES")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPARTES")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPARTES")
        NetBDStr.pdmBDSetTablasOn("DATOSPERSONALES")
        ' Filters on the ID_EXPEDIENTE cell of dgBase's current row. If the grid has no current
        ' row, CurrentRow is Nothing and this line throws before any table is touched.
        NetBDStr.pdmBDSetWhere("EXPEDIENTESPARTES.ID_EXPEDIENTE", " = ", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)

        ' Both tables are emptied before PARTES is refilled, so DOMICILIOS cannot keep addresses
        ' of the previously selected expediente while its parties are replaced. DOMICILIOS is
        ' refilled further down.
        Call frmExpedientes.dsFormExpedientes.Tables("DOMICILIOS").Clear()
        Call frmExpedientes.dsFormExpedientes.Tables("PARTES").Clear()

        '-----------------------------------------------------------------------------------
        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESPARTES"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("PARTES"))

        ' PARTES is bound through the DataSet plus a DataMember rather than through the table
        ' itself, the same way dgDomicilios is bound below. Both grids therefore share the form's
        ' binding position for PARTES, and the relation member used by dgDomicilios follows the
        ' party selected here.
        With frmExpedientes.dgPartes
            .DataSource = frmExpedientes.dsFormExpedientes
            .DataMember = "PARTES"
        End With

        '#001 -----------------------------------------------------------------------------------
        NetBDStr.fcnLimpiarListas()
        '  EXPEDIENTESDOMICILIOS
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.ID_EXPEDIENTEDOMICILIO")
        ' ID_EXPEDIENTEPARTE ties each address to a party. EXPEDIENTESPARTES is joined in this
        ' block only to supply ID_TIPOPARTE.
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.ID_EXPEDIENTEPARTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.DIRECCION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.CODIGOPOSTAL")
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.ID_PROVINCIA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.LOCALIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESDOMICILIOS.CIUDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_TIPOPARTE")
        NetBDStr.pdmBDSetValue("TIPOSDOMICILIOS.ID_TIPODOMICILIO")
        NetBDStr.pdmBDSetValue("TIPOSDOMICILIOS.DESCRIPCION AS TIPODOMICILIO")
        NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
        NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")
        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
        ' Four keys, four joined tables and four source tables again line up by position. PAISES
        ' is joined from PROVINCIAS through ID_PAIS, not from EXPEDIENTESDOMICILIOS, so the
        ' country depends on the address's province.
        NetBDStr.pdmBDSetJoin("ID_TIPODOMICILIO")
        NetBDStr.pdmBDSetJoin("ID_PAIS")
        NetBDStr.pdmBDSetJoin("ID_EXPEDIENTEPARTE")
        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSDOMICILIOS")
        NetBDStr.pdmBDSetTablasJoin("PAISES")
        NetBDStr.pdmBDSetTablasJoin("EXPEDIENTESPARTES")
        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESDOMICILIOS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESDOMICILIOS")
        NetBDStr.pdmBDSetTablasOn("PROVINCIAS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESDOMICILIOS")
        ' The filter uses the expediente column of the address table itself, so the addresses of
        ' every party of the expediente are loaded in one query.
        NetBDStr.pdmBDSetWhere("EXPEDIENTESDOMICILIOS.ID_EXPEDIENTE", " = ", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        'SET (Query)
        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESDOMICILIOS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("DOMICILIOS"))

        ' When PARTES has rows, the member path walks the Partes_Domicilios relation, so the grid
        ' shows only the addresses of the party selected in dgPartes. When PARTES is empty, the
        ' grid shows the whole DOMICILIOS table.
        With frmExpedientes.dgDomicilios
            .DataSource = frmExpedientes.dsFormExpedientes
            .DataMember = If(frmExpedientes.dsFormExpedientes.Tables("PARTES").Rows.Count > 0, "PARTES.Partes_Domicilios", "DOMICILIOS") ' Mono cannot bind to the relation while PARTES is empty
        End With

        'ACCESOS
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESACCESOS.ID_EXPEDIENTE")
        ' Apart from the expediente id, only ACCUSUARIOS fields are selected, so the grid lists
        ' the users linked to this expediente through EXPEDIENTESACCESOS.
        NetBDStr.pdmBDSetValue("ACCUSUARIOS.ID_USUARIO")
        NetBDStr.pdmBDSetValue("ACCUSUARIOS.USUARIO")
        NetBDStr.pdmBDSetValue("ACCUSUARIOS.NOMBRE_APELLIDO")

        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_USUARIO")
        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("ACCUSUARIOS")
        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESACCESOS")
        NetBDStr.pdmBDSetWhere("EXPEDIENTESACCESOS.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        ' The table is cleared right before the fill, so nothing from the previously selected
        ' expediente stays in it when the query returns no rows. The same clear-then-fill order
        ' repeats in every block below.
        frmExpedientes.dsFormExpedientes.Tables("ACCESOS").Clear()
        'SET (Query)
        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESACCESOS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("ACCESOS"))

        ' The table name is written in lower case while the fill above targets ACCESOS. This
        ' binding therefore depends on the DataSet resolving the name regardless of case.
        frmExpedientes.dgAccesos.DataSource = frmExpedientes.dsFormExpedientes.Tables("accesos")

        'RADICACIONES
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESRADICACIONES.ID_EXPEDIENTERADICACION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESRADICACIONES.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESRADICACIONES.ID_OFICINAJUDICIAL")
        NetBDStr.pdmBDSetValue("EXPEDIENTESRADICACIONES.NUMEROINSTANCIA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESRADICACIONES.NUMEROEXPEDIENTE")

        NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.NOMINACION")
        NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.SUBNOMINACION")
        NetBDStr.pdmBDSetValue("FUEROS.DESCRIPCION AS FUERO")
        NetBDStr.pdmBDSetValue("JURISDICCIONES.DESCRIPCION AS JURISDICCION")
        NetBDStr.pdmBDSetValue("JUZGADOS.DESCRIPCION AS JUZGADO")
        NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
        NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")

        ' Six positional triples build a chain. The office comes from the radication row. Court,
        ' forum and jurisdiction all come from the office, the province from the jurisdiction and
        ' the country from the province.
        NetBDStr.pdmBDSetJoin("ID_OFICINAJUDICIAL")
        NetBDStr.pdmBDSetJoin("ID_JUZGADO")
        NetBDStr.pdmBDSetJoin("ID_FUERO")
        NetBDStr.pdmBDSetJoin("ID_JURISDICCION")
        NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
        NetBDStr.pdmBDSetJoin("ID_PAIS")


        NetBDStr.pdmBDSetTablasJoin("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasJoin("JUZGADOS")
        NetBDStr.pdmBDSetTablasJoin("FUEROS")
        NetBDStr.pdmBDSetTablasJoin("JURISDICCIONES")
        NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
        NetBDStr.pdmBDSetTablasJoin("PAISES")

        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESRADICACIONES")
        NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasOn("JURISDICCIONES")
        NetBDStr.pdmBDSetTablasOn("PROVINCIAS")

        NetBDStr.pdmBDSetWhere("EXPEDIENTESRADICACIONES.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        frmExpedientes.dsFormExpedientes.Tables("RADICACIONES").Clear()

        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESRADICACIONES"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("RADICACIONES"))

        ' This grid is bound straight to its table, unlike dgPartes and dgDomicilios, because no
        ' relation member is involved.
        frmExpedientes.dgRadicaciones.DataSource = frmExpedientes.dsFormExpedientes.Tables("RADICACIONES")

        NetBDStr.fcnLimpiarListas()
        '  EXPEDIENTESETIQUETAS 
        'SET campos valor
        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEETIQUETA")
        NetBDStr.pdmBDSetValue("ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        '----------------------------
        'SET Where
        NetBDStr.pdmBDSetWhere("EXPEDIENTESETIQUETAS.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        frmExpedientes.dsFormExpedientes.Tables("ETIQUETAS").Clear()

        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESETIQUETAS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("ETIQUETAS"))
        frmExpedientes.dgEtiquetas.DataSource = frmExpedientes.dsFormExpedientes.Tables("ETIQUETAS")

        'ACTUACIONES
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.ID_EXPEDIENTEACTUACION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.NUMEROINSTANCIA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.ID_TIPOEXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.ID_TIPOACTIVIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.ID_EVENTO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.DESCRIPCION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.RESOLUCION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.FOJAS")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.FECHA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.FECHA_VENCE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.AGENDAR")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.PATH_ARCHIVO")
        ' PATH_ARCHIVO is selected twice, with the second copy renamed PATH_ARCHIVO_MODIFICADO.
        ' Both columns therefore start with the stored path, and pdmColumnasNombres hides both
        ' from dgActuaciones.
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.PATH_ARCHIVO AS PATH_ARCHIVO_MODIFICADO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.OBSERVACIONES")
        ' HEX() is the MySQL function, so ARCHIVOBLOB arrives as hexadecimal text with two
        ' characters per stored byte, not as raw binary. A 3-byte file yields a 6-character
        ' string, and any code reading this column has to decode that text.
        NetBDStr.pdmBDSetValue("HEX(EXPEDIENTESACTUACIONES.ARCHIVOBLOB) AS ARCHIVOBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.PAGESETTINGBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.TIPO_ARCHIVOBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.DESCRIPCIONBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.TAMANOBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.NOMBREBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESACTUACIONES.MAR_SELECCIONADO")

        NetBDStr.pdmBDSetValue("TIPOSEXPEDIENTES.DESCRIPCION AS TIPOEXPEDIENTE")
        NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.DESCRIPCION AS TIPOACTIVIDAD")

        '-----------------------------------------------------------------------------

        NetBDStr.pdmBDSetJoin("ID_TIPOEXPEDIENTE")
        NetBDStr.pdmBDSetJoin("ID_TIPOACTIVIDAD")

        NetBDStr.pdmBDSetTablasJoin("TIPOSEXPEDIENTES")
        NetBDStr.pdmBDSetTablasJoin("TIPOSACTIVIDADES")

        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESACTUACIONES")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESACTUACIONES")

        NetBDStr.pdmBDSetWhere("EXPEDIENTESACTUACIONES.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        ' Both conditions apply to this query: rows must belong to the expediente, and rows whose
        ' FECHA equals this literal are left out. The tasks block below excludes the same literal
        ' on FECHA_INICIO.
        NetBDStr.pdmBDSetWhere("EXPEDIENTESACTUACIONES.FECHA", "<>", "1900/1/1")
        frmExpedientes.dsFormExpedientes.Tables("ACTUACIONES").Clear()

        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESACTUACIONES"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("ACTUACIONES"))

        frmExpedientes.dgActuaciones.DataSource = frmExpedientes.dsFormExpedientes.Tables("ACTUACIONES")

        'PRUEBAS
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.ID_EXPEDIENTEPRUEBA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.ID_PERSONA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.NOTIFICA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.DESCRIPCION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.PATH_ARCHIVO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.PATH_ARCHIVO AS PATH_ARCHIVO_MODIFICADO")
        NetBDStr.pdmBDSetValue("HEX(EXPEDIENTESPRUEBAS.ARCHIVOBLOB) AS ARCHIVOBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.PAGESETTINGBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.TIPO_ARCHIVOBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.DESCRIPCIONBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.NOMBREBLOB")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.TAMANOBLOB")

        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.FECHA_DILIGENCIA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.FECHA_NOTIFICACION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.FECHA_ACREDITACION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.FOJAS")

        'Agregado  2017.11.14
        NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
        NetBDStr.pdmBDSetValue("TIPOSPRUEBAS.ID_TIPOPRUEBA")
        NetBDStr.pdmBDSetValue("ESTADOSPRUEBAS.ID_ESTADOPRUEBA")
        NetBDStr.pdmBDSetValue("TIPOSPRUEBAS.DESCRIPCION AS TIPOPRUEBA")
        NetBDStr.pdmBDSetValue("TIPOSCATEGORIASPRUEBAS.ID_TIPOCATEGORIAPRUEBA")
        NetBDStr.pdmBDSetValue("TIPOSCATEGORIASPRUEBAS.DESCRIPCION AS TIPOCATEGORIAPRUEBA")
        NetBDStr.pdmBDSetValue("ESTADOSPRUEBAS.DESCRIPCION AS ESTADOPRUEBA")

        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_TIPOPRUEBA")
        ' Four entries per list, and every join is taken from EXPEDIENTESPRUEBAS.
        ' DATOSPERSONALES.NOMBRE therefore comes through the proof's own ID_PERSONA, and it is the
        ' NOMBRE that devPruebas displays.
        NetBDStr.pdmBDSetJoin("ID_TIPOCATEGORIAPRUEBA")
        NetBDStr.pdmBDSetJoin("ID_ESTADOPRUEBA")
        NetBDStr.pdmBDSetJoin("ID_PERSONA")

        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("TIPOSPRUEBAS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSCATEGORIASPRUEBAS")
        NetBDStr.pdmBDSetTablasJoin("ESTADOSPRUEBAS")
        NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")

        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPRUEBAS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPRUEBAS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPRUEBAS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPRUEBAS")

        'SET Where
        NetBDStr.pdmBDSetWhere("EXPEDIENTESPRUEBAS.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        ' The dates table is cleared together with PRUEBAS, but it is refilled only after PRUEBAS,
        ' by the next block. No grid is bound to it in this method.
        frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Clear()
        frmExpedientes.dsFormExpedientes.Tables("PRUEBAS").Clear()

        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESPRUEBAS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("PRUEBAS"))
        frmExpedientes.devPruebas.DataSource = frmExpedientes.dsFormExpedientes.Tables("PRUEBAS")
        ' DisplayMembers, ValueMember and GroupingMembers name columns of PRUEBAS. ESTADOPRUEBA,
        ' TIPOCATEGORIAPRUEBA and TIPOPRUEBA are aliases set above. Renaming an alias needs the
        ' same change in these strings and in pdmColumnasLimpiar, which sets them identically.
        frmExpedientes.devPruebas.DisplayMembers = "ID_EXPEDIENTEPRUEBA,ESTADOPRUEBA,NOMBRE"
        frmExpedientes.devPruebas.ValueMember = "ID_EXPEDIENTEPRUEBA"
        frmExpedientes.devPruebas.GroupingMembers = "TIPOCATEGORIAPRUEBA,TIPOPRUEBA"
        'FECHAS DE LAS PRUEBAS 'Agregado 2017.11.17
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBASFECHAS.ID_EXPEDIENTEPRUEBAFECHA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBASFECHAS.ID_EXPEDIENTEPRUEBA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBASFECHAS.FECHAHORA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBASFECHAS.ID_EVENTO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBASFECHAS.AGENDAR")
        '-------------------------
        'Llamar las 2 tablas de la relación N Más Relaciones
        'Campo traido de N Más relaciones
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.DIACOMPLETO")
        '-------------------------
        'Campo necesario de la tabla para realizar la N Más relaciones
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.ID_TIPOFECHA")
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.ID_TIPOPRUEBA")
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.DESCRIPCION AS TIPOFECHA")
        NetBDStr.pdmBDSetValue("TIPOSPRUEBAS.DESCRIPCION AS TIPOPRUEBA")
        ' Date rows carry no expediente column of their own. EXPEDIENTESPRUEBAS.ID_EXPEDIENTE,
        ' reached through ID_EXPEDIENTEPRUEBA, is what the filter below uses.
        NetBDStr.pdmBDSetValue("EXPEDIENTESPRUEBAS.ID_EXPEDIENTE")
        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_TIPOFECHA")
        ' ID_TIPOPRUEBA is joined from TIPOSFECHAS, not from the date row, so the proof type shown
        ' for a date is the one tied to its date type.
        NetBDStr.pdmBDSetJoin("ID_TIPOPRUEBA")
        NetBDStr.pdmBDSetJoin("ID_EXPEDIENTEPRUEBA")
        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("TIPOSFECHAS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSPRUEBAS")
        NetBDStr.pdmBDSetTablasJoin("EXPEDIENTESPRUEBAS")
        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPRUEBASFECHAS")
        NetBDStr.pdmBDSetTablasOn("TIPOSFECHAS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESPRUEBASFECHAS")

        ' Filtering through the joined proof table means this table holds only dates of proofs
        ' belonging to the selected expediente.
        NetBDStr.pdmBDSetWhere("EXPEDIENTESPRUEBAS.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESPRUEBASFECHAS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS"))

        'ADJUNTOS
        NetBDStr.fcnLimpiarListas()
        ' Like tags, attachments use unqualified columns with no join. The path again appears
        ' twice, so PATH_ARCHIVO_MODIFICADO starts equal to PATH_ARCHIVO.
        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEADJUNTO")
        NetBDStr.pdmBDSetValue("ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("PATH_ARCHIVO")
        NetBDStr.pdmBDSetValue("PATH_ARCHIVO AS PATH_ARCHIVO_MODIFICADO")

        NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").Clear()

        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESADJUNTOS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS"))

        frmExpedientes.dgAdjuntos.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS")


        'ADJUNTOSBLOB
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEADJUNTOBLOB")
        NetBDStr.pdmBDSetValue("ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("NOMBRE")
        ' The content arrives in the same hex-text form as the actuación and proof blobs.
        NetBDStr.pdmBDSetValue("HEX(ARCHIVOBLOB) AS ARCHIVOBLOB")
        NetBDStr.pdmBDSetValue("PAGESETTING")
        NetBDStr.pdmBDSetValue("TIPO_ARCHIVO")
        NetBDStr.pdmBDSetValue("MAR_SELECCIONADO")
        NetBDStr.pdmBDSetValue("TAMANO")

        NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").Clear()

        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESADJUNTOSBLOB"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB"))

        frmExpedientes.dgAdjuntosBlob.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB")

        'CONCEPTOS
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.ID_EXPEDIENTECONCEPTO")

        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.ID_CONCEPTO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_UNITARIO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.CANTIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_DESCUENTO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.POR_DESCUENTO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_NETOXCANTIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_ALICUOTAXCANTIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_DESCUENTOXCANTIDAD")

        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.OBSERVACIONES")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.POR_ALICUOTA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.ID_TIPOALICUOTA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_NETO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.IMP_NETOCONIVAXCANTIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.ESTADO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESCONCEPTOS.ID_COMPROBANTEEMITIDO")


        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_GRUPOCONCEPTO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOCONCEPTO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOMONEDA")
        NetBDStr.pdmBDSetValue("CONCEPTOS.DESCRIPCION")

        NetBDStr.pdmBDSetValue("GRUPOSCONCEPTOS.DESCRIPCION AS GRUPO")
        NetBDStr.pdmBDSetValue("TIPOSCONCEPTOS.DESCRIPCION AS TIPO")

        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_CONCEPTO")
        ' CONCEPTOS is joined from EXPEDIENTESCONCEPTOS, while the group and type tables are both
        ' joined from CONCEPTOS, by position as in the other blocks.
        NetBDStr.pdmBDSetJoin("ID_GRUPOCONCEPTO")
        NetBDStr.pdmBDSetJoin("ID_TIPOCONCEPTO")

        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("CONCEPTOS")
        NetBDStr.pdmBDSetTablasJoin("GRUPOSCONCEPTOS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSCONCEPTOS")

        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESCONCEPTOS")
        NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
        NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
        'SET (Querys)
        NetBDStr.pdmBDSetWhere("EXPEDIENTESCONCEPTOS.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        ' Keeps only concepts whose ID_COMPROBANTEEMITIDO is zero or greater. A negative id is
        ' excluded, and so is a NULL one under SQL comparison rules.
        NetBDStr.pdmBDSetWhere("EXPEDIENTESCONCEPTOS.ID_COMPROBANTEEMITIDO", ">=", 0)
        frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS").Clear()
        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESCONCEPTOS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS"))

        frmExpedientes.dgConceptos.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS")

        'TAREAS
        NetBDStr.fcnLimpiarListas()
        'SET campos valor
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.ID_EXPEDIENTETAREA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.ID_EXPEDIENTE")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.ID_USUARIO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.ID_ESTADOTAREA")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.ASUNTO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.FECHA_INICIO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.FECHA_FIN")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.PRIORIDAD")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.POR_REALIZADO")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.DESCRIPCION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.HORASASIGNADAS")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.HORASREALIZADAS")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.FACTURACION")
        NetBDStr.pdmBDSetValue("EXPEDIENTESTAREAS.PRIVADA")

        NetBDStr.pdmBDSetValue("ESTADOSTAREAS.DESCRIPCION AS ESTADOTAREA")
        ' The alias keeps the name NOMBRE_APELLIDO, which pdmColumnasNombres relabels as Usuario
        ' in dgTareas.
        NetBDStr.pdmBDSetValue("ACCUSUARIOS.NOMBRE_APELLIDO AS NOMBRE_APELLIDO")

        'Tablas SET Join()
        NetBDStr.pdmBDSetJoin("ID_ESTADOTAREA")
        NetBDStr.pdmBDSetJoin("ID_USUARIO")

        'Tablas SET TablasJoin() 
        NetBDStr.pdmBDSetTablasJoin("ESTADOSTAREAS")
        NetBDStr.pdmBDSetTablasJoin("ACCUSUARIOS")

        'Tablas SET TablasOn() 
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESTAREAS")
        NetBDStr.pdmBDSetTablasOn("EXPEDIENTESTAREAS")

        NetBDStr.pdmBDSetWhere("EXPEDIENTESTAREAS.ID_EXPEDIENTE", "=", frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
        NetBDStr.pdmBDSetWhere("EXPEDIENTESTAREAS.FECHA_INICIO", "<>", "1900/1/1")

        frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS").Clear()
        frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESTAREAS"), NetBDStr, frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS"))

        Dim dtRow As DataRow

        ' Private tasks of other users are removed after loading, not by the query. They travel
        ' from the database but never reach dgTareas. A row is deleted only when both hold: its
        ' owner differs from oIdUsuarioConectado, and PRIVADA is "S", matched ignoring case.
        ' Example: with connected user 7, a row with ID_USUARIO 3 and PRIVADA "S" is dropped. The
        ' same row with PRIVADA "N", or with ID_USUARIO 7, stays. A DBNull ID_USUARIO makes CInt
        ' throw.
        If frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS").Rows.Count > 0 Then
            For Each dtRow In frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS").Rows
                If (CInt(dtRow("ID_USUARIO")) <> oIdUsuarioConectado) And (dtRow("PRIVADA").ToString = "S") Then
                    dtRow.Delete()
                End If
            Next
            ' Delete leaves loaded rows in the Deleted state. AcceptChanges then removes them from
            ' the table and leaves no deletion pending, so the grid and the row count no longer
            ' include them.
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS").AcceptChanges()
        End If

        frmExpedientes.dgTareas.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS")

    End Sub

    ''' <summary>
    ''' Recursively visits co's children. A DataGridView is configured according to its Name and is
    ''' not searched further, while any other control is descended into. Names are compared ignoring
    ''' case, and grids with unlisted names are left as they are. Every listed column must exist
    ''' when this runs, so it has to follow binding. A missing name stops the method with an
    ''' exception and leaves later grids unconfigured.
    ''' </summary>
    Protected Friend Sub pdmColumnasNombres(co As Control)
        For Each col As Control In co.Controls
            If TypeOf (col) Is DataGridView Then
                With CType(col, DataGridView)
                    Select Case .Name
                        Case "dgBase"
                            ' Among the hidden columns are ACCESO, SALDODEUDOR and
                            ' ACTUACIONESAVENCER, which are aliases produced by
                            ' fcnStrBuscarExpedientes. dgBase must therefore be bound to that
                            ' query's result before this runs.
                            With .Columns
                                .Item("SECCION").Visible = False
                                .Item("NUMERO").Visible = False
                                .Item("FICHERO").Visible = False
                                .Item("CARPETA").Visible = False
                                .Item("OBSERVACIONES").Visible = False
                                .Item("FECHA_INICIO").Visible = False
                                .Item("FECHA_FIN").Visible = False
                                .Item("OBSUBICACION").Visible = False

                                .Item("ID_TIPOPROCESO").Visible = False
                                .Item("ID_USUARIO").Visible = False
                                .Item("ID_TIPOEXPEDIENTE").Visible = False
                                .Item("ID_ESTADO").Visible = False
                                .Item("ACCESO").Visible = False
                                .Item("SALDODEUDOR").Visible = False
                                .Item("ACTUACIONESAVENCER").Visible = False

                                .Item("ID_EXPEDIENTE").HeaderText = "ID"
                                .Item("AUTOS").HeaderText = "Autos"
                                .Item("TIPOPROCESO").HeaderText = "Proceso"
                                .Item("TIPOEXPEDIENTE").HeaderText = "Tipo"
                                .Item("ESTADO").HeaderText = "Estado"
                                .Item("NOMBRE_APELLIDO").HeaderText = "Usuario"
                                .Item("AUD_FEC_MODIF").HeaderText = "Ult. modificación"
                            End With
                        Case "dgRadicaciones"
                            With .Columns
                                .Item("ID_EXPEDIENTERADICACION").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_OFICINAJUDICIAL").Visible = False
                                ' ABM is not selected by any query in this class, so it must
                                ' already be part of the bound table's definition. The same holds
                                ' for every ABM column below and for PATH_ARCHIVO_ORIGINAL.
                                .Item("ABM").Visible = False

                                .Item("NUMEROINSTANCIA").HeaderText = "Instancia"
                                .Item("NOMINACION").HeaderText = "Nominación"
                                .Item("SUBNOMINACION").HeaderText = "SubNominación"
                                .Item("JUZGADO").HeaderText = "Juzgado"
                                .Item("FUERO").HeaderText = "Fuero"
                                .Item("JURISDICCION").HeaderText = "Jurisdicción"
                                .Item("PROVINCIA").HeaderText = "Provincia"
                                .Item("PAIS").HeaderText = "Pais"
                                .Item("NUMEROEXPEDIENTE").HeaderText = "Nro. Expediente"
                            End With
                        Case "dgAccesos"
                            With .Columns
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_USUARIO").Visible = False
                                .Item("USUARIO").Visible = False
                                .Item("ABM").Visible = False
                                .Item("NOMBRE_APELLIDO").HeaderText = "Usuario"
                            End With
                        Case "dgEtiquetas"
                            With .Columns
                                .Item("ID_EXPEDIENTEETIQUETA").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ABM").Visible = False
                                .Item("DESCRIPCION").HeaderText = "Descripción" ' Upper case: the bound column names are, and Mono looks them up case-sensitively.
                            End With
                        Case "dgPartes"
                            With .Columns
                                .Item("ID_EXPEDIENTEPARTE").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_TIPOPARTE").Visible = False
                                .Item("ID_PERSONA").Visible = False
                                .Item("LOCALIDAD").Visible = False
                                .Item("CIUDAD").Visible = False
                                .Item("ID_PROVINCIA").Visible = False
                                .Item("DIRECCION").Visible = False
                                .Item("CODIGOPOSTAL").Visible = False
                                .Item("ABM").Visible = False
                                .Item("TELEFONO").Visible = False
                                .Item("MAIL").Visible = False
                                .Item("ES_CLIENTE").Visible = False
                                .Item("MATRICULA_PROFESIONAL").Visible = False
                                .Item("EMPRESA").Visible = False
                                .Item("CUIT").Visible = False
                                .Item("INGRESOSBRUTOS").Visible = False
                                .Item("NRODOCUMENTO").Visible = False
                                .Item("ID_TIPODOCUMENTO").Visible = False
                                .Item("ABREVIATURA").Visible = False


                                .Item("NOMBRE").HeaderText = "Nombre"
                                .Item("TIPOPARTE").HeaderText = "Tipo"
                                .Item("OBSERVACIONES").HeaderText = "Observaciones"

                            End With
                        Case "dgDomicilios"
                            With .Columns
                                .Item("ID_EXPEDIENTEDOMICILIO").Visible = False
                                .Item("ID_EXPEDIENTEPARTE").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_TIPODOMICILIO").Visible = False
                                .Item("ID_PROVINCIA").Visible = False
                                .Item("ID_TIPOPARTE").Visible = False
                                .Item("CODIGOPOSTAL").Visible = False
                                .Item("ABM").Visible = False

                                .Item("DIRECCION").HeaderText = "Direccion"
                                .Item("LOCALIDAD").HeaderText = "Localidad"
                                .Item("CIUDAD").HeaderText = "Ciudad"
                                .Item("PROVINCIA").HeaderText = "Provincia"
                                .Item("PAIS").HeaderText = "Pais"
                                .Item("TIPODOMICILIO").HeaderText = "Tipo"

                            End With
                        Case "dgActuaciones"
                            With .Columns
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_TIPOEXPEDIENTE").Visible = False
                                .Item("ID_TIPOACTIVIDAD").Visible = False
                                .Item("ID_EXPEDIENTEACTUACION").Visible = False
                                .Item("OBSERVACIONES").Visible = False
                                .Item("RESOLUCION").Visible = False
                                .Item("FOJAS").Visible = False
                                .Item("PATH_ARCHIVO").Visible = False
                                .Item("AGENDAR").Visible = False
                                .Item("ID_EVENTO").Visible = False
                                .Item("DESCRIPCION").Visible = False
                                .Item("PATH_ARCHIVO_ORIGINAL").Visible = False
                                .Item("ABM").Visible = False
                                .Item("PATH_ARCHIVO_MODIFICADO").Visible = False
                                .Item("ARCHIVOBLOB").Visible = False
                                .Item("PAGESETTINGBLOB").Visible = False
                                .Item("TIPO_ARCHIVOBLOB").Visible = False
                                .Item("DESCRIPCIONBLOB").Visible = False
                                .Item("MAR_SELECCIONADO").Visible = False
                                .Item("TAMANOBLOB").Visible = False

                                .Item("NUMEROINSTANCIA").HeaderText = "Instancia"
                                .Item("FECHA_VENCE").HeaderText = "Vencimiento"
                                .Item("FECHA").HeaderText = "Fecha"
                                .Item("TIPOEXPEDIENTE").HeaderText = "Expediente"
                                .Item("TIPOACTIVIDAD").HeaderText = "Actividad"
                                ' NOMBREBLOB is the only blob column left visible. The grid shows
                                ' the stored file name while the hex-encoded content and its
                                ' settings stay hidden.
                                .Item("NOMBREBLOB").HeaderText = "Archivo en la base"

                            End With
                        ' dgPruebasFechas expects PERMITEAGENDAR, which no query in this class
                        ' selects, so its table must supply that column itself.
                        Case "dgPruebasFechas"
                            With .Columns
                                .Item("ID_TIPOFECHA").Visible = False
                                .Item("ID_TIPOPRUEBA").Visible = False
                                .Item("PERMITEAGENDAR").Visible = False
                                .Item("DIACOMPLETO").Visible = False
                                .Item("AGENDAR").Visible = False
                                .Item("ABM").Visible = False

                                .Item("TIPOFECHA").HeaderText = "Tipo Fecha"
                                .Item("TIPOPRUEBA").HeaderText = "Tipo Prueba"
                                .Item("FECHAHORA").HeaderText = "Fecha/Hora"


                            End With
                        Case "dgFechas"
                            With .Columns
                                ' Hides the ids loaded by the EXPEDIENTESPRUEBASFECHAS query in
                                ' pdmListas. Only the type names and FECHAHORA remain visible.
                                .Item("ID_EXPEDIENTEPRUEBAFECHA").Visible = False
                                .Item("ID_EXPEDIENTEPRUEBA").Visible = False
                                .Item("ID_TIPOFECHA").Visible = False
                                .Item("ID_TIPOPRUEBA").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False

                                .Item("AGENDAR").Visible = False
                                .Item("DIACOMPLETO").Visible = False
                                .Item("ID_EVENTO").Visible = False

                                .Item("ABM").Visible = False

                                .Item("TIPOFECHA").HeaderText = "Tipo Fecha"
                                .Item("TIPOPRUEBA").HeaderText = "Tipo Prueba"
                                .Item("FECHAHORA").HeaderText = "Fecha/Hora"


                            End With
                        Case "dgAdjuntos"
                            With .Columns
                                .Item("ID_EXPEDIENTEADJUNTO").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("PATH_ARCHIVO_ORIGINAL").Visible = False
                                .Item("ABM").Visible = False
                                .Item("PATH_ARCHIVO_MODIFICADO").Visible = False

                                .Item("DESCRIPCION").HeaderText = "Descripción"
                                .Item("PATH_ARCHIVO").HeaderText = "Archivo"

                            End With
                        Case "dgAdjuntosBlob"
                            With .Columns
                                .Item("ID_EXPEDIENTEADJUNTOBLOB").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("DESCRIPCION").Visible = False
                                .Item("ARCHIVOBLOB").Visible = False
                                .Item("MAR_SELECCIONADO").Visible = False
                                .Item("PAGESETTING").Visible = False
                                .Item("ABM").Visible = False
                                .Item("NOMBRE").HeaderText = "Nombre"
                                .Item("TIPO_ARCHIVO").HeaderText = "Tipo archivo"
                                .Item("TAMANO").HeaderText = "Tamaño"
                            End With
                        Case "dgConceptos"
                            With .Columns
                                .Item("ID_EXPEDIENTECONCEPTO").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_CONCEPTO").Visible = False
                                .Item("ID_GRUPOCONCEPTO").Visible = False
                                .Item("ID_TIPOCONCEPTO").Visible = False
                                ' TIPO is hidden here, although it also gets a header further
                                ' down. Setting HeaderText does not change visibility.
                                .Item("TIPO").Visible = False
                                .Item("ID_TIPOMONEDA").Visible = False
                                .Item("OBSERVACIONES").Visible = False
                                .Item("IMP_DESCUENTO").Visible = False
                                .Item("IMP_ALICUOTAXCANTIDAD").Visible = False

                                .Item("POR_DESCUENTO").Visible = False
                                .Item("IMP_NETO").Visible = False
                                .Item("ABM").Visible = False

                                .Item("ID_TIPOALICUOTA").Visible = False
                                .Item("IMP_NETOXCANTIDAD").Visible = False

                                .Item("DESCRIPCION").HeaderText = "Descripción"
                                .Item("GRUPO").HeaderText = "Grupo"
                                .Item("TIPO").HeaderText = "Tipo"
                                .Item("CANTIDAD").HeaderText = "Cantidad"

                                ' Amount and quantity columns are right-aligned so that their
                                ' digits line up.
                                .Item("CANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                                .Item("IMP_UNITARIO").HeaderText = "Imp. Unitario"
                                .Item("IMP_UNITARIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                                .Item("IMP_DESCUENTOXCANTIDAD").HeaderText = "Imp. Descuento Total"
                                .Item("IMP_DESCUENTOXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                                .Item("IMP_NETOCONIVAXCANTIDAD").HeaderText = "Imp. Neto"
                                .Item("IMP_NETOCONIVAXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                                .Item("POR_ALICUOTA").HeaderText = "% Alicuota"
                                .Item("POR_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                                .Item("ESTADO").HeaderText = "Estado"
                                .Item("ID_COMPROBANTEEMITIDO").HeaderText = "ID Comprobante"


                            End With
                        ' GRUPO and TOTAL are not among the columns loaded in pdmListas. They
                        ' belong to EXPEDIENTESCONCEPTOSTOTALES, which pdmColumnasLimpiar binds to
                        ' this grid.
                        Case "dgConceptosTotales"
                            With .Columns
                                .Item("GRUPO").HeaderText = "Grupo"
                                .Item("TOTAL").HeaderText = "Total"
                            End With
                        Case "dgTareas"
                            With .Columns
                                .Item("ID_EXPEDIENTETAREA").Visible = False
                                .Item("ID_EXPEDIENTE").Visible = False
                                .Item("ID_USUARIO").Visible = False
                                .Item("ID_ESTADOTAREA").Visible = False
                                .Item("DESCRIPCION").Visible = False
                                .Item("FACTURACION").Visible = False
                                ' PRIVADA is hidden. Private tasks of other users are already
                                ' removed in pdmListas, so the grid holds only tasks the connected
                                ' user may see.
                                .Item("PRIVADA").Visible = False
                                .Item("PRIORIDAD").Visible = False
                                .Item("ABM").Visible = False

                                .Item("ASUNTO").HeaderText = "Asunto"
                                .Item("FECHA_INICIO").HeaderText = "Fecha inicio"
                                .Item("FECHA_FIN").HeaderText = "Fecha fin"
                                .Item("POR_REALIZADO").HeaderText = "% Realizado"

                                .Item("NOMBRE_APELLIDO").HeaderText = "Usuario"
                                .Item("ESTADOTAREA").HeaderText = "Estado"
                                .Item("HORASREALIZADAS").HeaderText = "H. Realizadas"
                                .Item("HORASASIGNADAS").HeaderText = "H. Asignadas"

                            End With
                    End Select
                End With
            Else
                ' Panels, tab pages and other containers are searched recursively, so grids nested
                ' at any depth below co are found.
                pdmColumnasNombres(col)
            End If

        Next col
    End Sub

    ''' <summary>
    ''' Empties EXPEDIENTES and every detail table, then binds each grid back to its table, so the
    ''' screen shows empty grids that keep their columns. EXPEDIENTESCONCEPTOSTOTALES is bound here
    ''' but not cleared, so its rows remain.
    ''' </summary>
    Protected Friend Sub pdmColumnasLimpiar()
        Try
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTES").Clear()
            frmExpedientes.dsFormExpedientes.Tables("ETIQUETAS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("DOMICILIOS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("PARTES").Clear()
            frmExpedientes.dsFormExpedientes.Tables("ACCESOS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("RADICACIONES").Clear()
            frmExpedientes.dsFormExpedientes.Tables("ACTUACIONES").Clear()
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("PRUEBAS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS").Clear()
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").Clear()

            frmExpedientes.dgBase.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTES")
            frmExpedientes.dgEtiquetas.DataSource = frmExpedientes.dsFormExpedientes.Tables("ETIQUETAS")
            frmExpedientes.dgAccesos.DataSource = frmExpedientes.dsFormExpedientes.Tables("ACCESOS")
            frmExpedientes.dgRadicaciones.DataSource = frmExpedientes.dsFormExpedientes.Tables("RADICACIONES")

            frmExpedientes.dgActuaciones.DataSource = frmExpedientes.dsFormExpedientes.Tables("ACTUACIONES")

            frmExpedientes.dgAdjuntos.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS")
            frmExpedientes.dgAdjuntosBlob.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB")
            frmExpedientes.dgConceptos.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS")
            frmExpedientes.dgConceptosTotales.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOSTOTALES")
            frmExpedientes.dgTareas.DataSource = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESTAREAS")


            ' PARTES was just cleared, so the condition is false at this point and dgDomicilios is
            ' bound to the whole, now empty, DOMICILIOS table.
            With frmExpedientes.dgDomicilios
                .DataSource = frmExpedientes.dsFormExpedientes
                .DataMember = If(frmExpedientes.dsFormExpedientes.Tables("PARTES").Rows.Count > 0, "PARTES.Partes_Domicilios", "DOMICILIOS") ' Mono cannot bind to the relation while PARTES is empty
            End With

            With frmExpedientes.dgPartes
                .DataSource = frmExpedientes.dsFormExpedientes
                .DataMember = "PARTES"
            End With

            ' Same devPruebas settings as in pdmListas. The two places must stay in step.
            frmExpedientes.devPruebas.DataSource = frmExpedientes.dsFormExpedientes.Tables("PRUEBAS")
            frmExpedientes.devPruebas.DisplayMembers = "ID_EXPEDIENTEPRUEBA,ESTADOPRUEBA,NOMBRE"
            frmExpedientes.devPruebas.ValueMember = "ID_EXPEDIENTEPRUEBA"
            frmExpedientes.devPruebas.GroupingMembers = "TIPOCATEGORIAPRUEBA,TIPOPRUEBA"

        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception carrying only the original message.
            ' Callers cannot tell the original exception type.
            Throw New Exception(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Counts oCan_Dias working days after oFecha_inicio. Each step adds one calendar day, and
    ''' lF_dLaborable then moves past weekends and holidays. Example: starting on a Friday with 2
    ''' days, step 1 gives Saturday, which moves to Monday, and step 2 gives Tuesday, when neither
    ''' is a holiday. Zero returns the start date unchanged even if it is a weekend or holiday. A
    ''' negative count does the same, because the loop then runs no times.
    ''' </summary>
    Protected Friend Function fcnDevolverFechaCalculada(oCan_Dias As Integer, oFecha_inicio As Date) As Date

        Dim vd_fecha As Date = oFecha_inicio
        ' Holidays are fetched through fcnCargarDiasFeriados and merged into the shared
        ' dtDiasFeriados on every call, before the zero check. Even a call with zero days loads
        ' them, and the merge always precedes any lF_bEsFestivo lookup that depends on it.
        dtDiasFeriados.Merge(objDiasFeriados.fcnCargarDiasFeriados(frmExpedientes.NetBDAdaptador).Tables("DIASFERIADOS_BSQ"))
        If oCan_Dias = 0 Then
            Return vd_fecha
        End If
        For I As Integer = 1 To oCan_Dias
            vd_fecha = lF_dLaborable(DateAdd(DateInterval.Day, 1, vd_fecha))
        Next I
        Return vd_fecha

    End Function

    ''' <summary>
    ''' Returns oFecha itself when it is a working day. Otherwise it returns the next day that is
    ''' neither Saturday, Sunday nor listed in dtDiasFeriados. Weekends are decided by DayOfWeek
    ''' alone, without a lookup. Example: a Saturday followed by a Monday holiday yields the
    ''' Tuesday. The loop ends only on a working day.
    ''' </summary>
    Private Function lF_dLaborable(ByVal oFecha As Date) As Date

        Dim vb_EsFeriado As Boolean = False

        Do While True
            Select Case oFecha.DayOfWeek
                Case DayOfWeek.Saturday, DayOfWeek.Sunday
                    vb_EsFeriado = True
                Case Else
                    vb_EsFeriado = lF_bEsFestivo(oFecha)
            End Select

            If vb_EsFeriado = False Then Exit Do
            oFecha = oFecha.AddDays(1)
        Loop
        Return oFecha
    End Function

    Private Function lF_bEsFestivo(ByVal vdFecha As Date) As Boolean


        Dim strFecha As String
        Dim Condicion As String

        ' The date is formatted as year/month/day text and compared with the FECHA column through
        ' DataTable.Select. Any matching row makes the day a holiday, so FECHA values must compare
        ' equal to text in this form.
        strFecha = Format(vdFecha, "yyyy/MM/dd")

        Condicion = "FECHA = '" & strFecha & "'"

        If dtDiasFeriados.Select(Condicion).Count = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Builds the expediente search. It selects base fields, ubicación, descriptions, the owner's
    ''' name, ACCESO, SALDODEUDOR and ACTUACIONESAVENCER, all through LEFT JOINs, so an expediente
    ''' lacking any related row still appears. With UsaFiltro, each row of the "filtro" table adds
    ''' one condition. Otherwise a single LIKE on oCodigoABuscar is added, with an optional ORDER
    ''' BY. oCodigoABuscar, oOrderBy and the filtro field names are inserted as given; only values
    ''' pass through fcnEscaparSql.
    ''' </summary>
    Protected Friend Function fcnStrBuscarExpedientes(UsaFiltro As Boolean, oCodigoABuscar As String, oTexto As String, Optional oOrderBy As String = Nothing) As String
        strSQL = Nothing
        strSQL = "SELECT EXPEDIENTES.ID_EXPEDIENTE,"
        strSQL += " EXPEDIENTES.ID_ESTADO,"
        strSQL += " EXPEDIENTES.ID_TIPOPROCESO,"
        strSQL += " EXPEDIENTES.ID_TIPOEXPEDIENTE,"
        strSQL += " EXPEDIENTES.ID_USUARIO,"
        strSQL += " EXPEDIENTES.AUTOS,"
        strSQL += " EXPEDIENTES.FECHA_INICIO,"
        strSQL += " EXPEDIENTES.FECHA_FIN,"
        strSQL += " EXPEDIENTES.AUD_FEC_MODIF,"
        strSQL += " EXPEDIENTES.OBSERVACIONES,"
        strSQL += " EXPEDIENTESUBICACION.SECCION,"
        strSQL += " EXPEDIENTESUBICACION.NUMERO,"
        strSQL += " EXPEDIENTESUBICACION.FICHERO,"
        strSQL += " EXPEDIENTESUBICACION.CARPETA,"
        strSQL += " EXPEDIENTESUBICACION.OBSERVACIONES AS OBSUBICACION,"

        strSQL += " ESTADOSEXPEDIENTES.DESCRIPCION AS ESTADO,"
        strSQL += " TIPOSPROCESOS.DESCRIPCION AS TIPOPROCESO,"
        strSQL += " TIPOSEXPEDIENTES.DESCRIPCION AS TIPOEXPEDIENTE,"
        strSQL += " ACCUSUARIOS.NOMBRE_APELLIDO, "
        ' ACCESO is the connected user's id when an EXPEDIENTESACCESOS row links that user to the
        ' expediente, and NULL otherwise, because the user condition sits in the join rather than
        ' in WHERE. Example: user 7 with an access row on expediente 12 gets ACCESO 7 for
        ' expediente 12 and NULL for the rest, and every expediente is still listed.
        strSQL += " EXPEDIENTESACCESOS.ID_USUARIO ACCESO,"
        ' SALDODEUDOR sums IMP_NETOCONIVAXCANTIDAD over the expediente's concepts with ESTADO 'P'.
        ' SUM over no rows is NULL, which IFNULL turns into 0. Example: two pending concepts of
        ' 100 and 50 give 150, and none gives 0.
        strSQL += " IFNULL((SELECT SUM(IMP_NETOCONIVAXCANTIDAD)  FROM  EXPEDIENTESCONCEPTOS WHERE ESTADO = 'P' AND EXPEDIENTESCONCEPTOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE),0) AS SALDODEUDOR,"
        ' Counts actuaciones whose FECHA_VENCE is today or later. Both sides are formatted as
        ' yyyymmdd text, which sorts like the dates and ignores the time, so an item due earlier
        ' today still counts. A NULL FECHA_VENCE yields NULL from DATE_FORMAT and is not counted.
        strSQL += " IFNULL((SELECT COUNT(ID_EXPEDIENTE) FROM EXPEDIENTESACTUACIONES where DATE_FORMAT(FECHA_VENCE,'%Y%m%d') >=  DATE_FORMAT(NOW() ,'%Y%m%d') and ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE),0) AS ACTUACIONESAVENCER"
        strSQL += " FROM EXPEDIENTES "
        strSQL += " LEFT JOIN EXPEDIENTESUBICACION ON EXPEDIENTESUBICACION.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE "
        strSQL += " LEFT JOIN ESTADOSEXPEDIENTES ON ESTADOSEXPEDIENTES.ID_ESTADO = EXPEDIENTES.ID_ESTADO "
        strSQL += " LEFT JOIN TIPOSPROCESOS ON TIPOSPROCESOS.ID_TIPOPROCESO = EXPEDIENTES.ID_TIPOPROCESO "
        strSQL += " LEFT JOIN TIPOSEXPEDIENTES ON TIPOSEXPEDIENTES.ID_TIPOEXPEDIENTE = EXPEDIENTES.ID_TIPOEXPEDIENTE "
        strSQL += " LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTES.ID_USUARIO "
        ' The connected user's id is appended as a number into the join condition, so the same
        ' query text differs per user.
        strSQL += " LEFT JOIN EXPEDIENTESACCESOS ON EXPEDIENTESACCESOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE AND EXPEDIENTESACCESOS.ID_USUARIO = " & oIdUsuarioConectado

        If UsaFiltro = True Then
            strSQL += " WHERE "
            ' For each filtro row, tipo_campo "INTEGER" (in any case) gives an equality against a
            ' quoted value, and any other type gives LIKE '%value%'. Every condition ends with "
            ' AND ". Example: rows (ID_ESTADO, INTEGER, 2) and (AUTOS, other, ab) build "WHERE
            ' ID_ESTADO = '2' AND AUTOS LIKE '%ab%' AND " before trimming.
            For Each dtrRow As DataRow In frmExpedientes.dsFormExpedientes.Tables("filtro").Rows
                If dtrRow("tipo_campo").ToString = "INTEGER" Then
                    strSQL = strSQL & dtrRow("nombre_Campo").ToString & " = '" & fcnEscaparSql(dtrRow("valor_campo").ToString) & "' AND "

                Else
                    strSQL = strSQL & dtrRow("nombre_Campo").ToString & " LIKE '%" & fcnEscaparSql(dtrRow("valor_campo").ToString) & "%' AND "
                End If

            Next
            ' Remove(Length - 4) drops the last four characters, the trailing "AND ", and leaves a
            ' space after the final condition. It relies on the loop having added at least one
            ' condition. No ORDER BY is ever added on this branch.
            strSQL = strSQL.Remove(strSQL.Length() - 4).ToString
        Else
            ' In VB, Nothing compares equal to String.Empty, so an omitted oOrderBy also skips
            ' ORDER BY. An empty oTexto gives LIKE '%%', which matches every non-NULL value.
            If oOrderBy <> String.Empty Then
                strSQL = strSQL & " WHERE " & oCodigoABuscar & " LIKE '%" & fcnEscaparSql(oTexto) & "%' " & "ORDER BY " & oOrderBy
            Else
                strSQL = strSQL & " WHERE " & oCodigoABuscar & " LIKE '%" & fcnEscaparSql(oTexto) & "%'"
            End If
        End If
        Return strSQL

    End Function

    ''' <summary>
    ''' Doubles backslashes and then single quotes, fitting MySQL string literals in which backslash
    ''' is an escape character. a\b becomes a\\b and d'x becomes d''x. Nothing comes back as
    ''' Nothing, which the callers' &amp; concatenation treats as an empty string.
    ''' </summary>
    Private Function fcnEscaparSql(oValor As String) As String
        If oValor Is Nothing Then
            Return oValor
        End If
        Return oValor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Editar and Eliminar are enabled only when oCampo holds a value and btnGuardar is disabled. A
    ''' DBNull field, or an enabled Guardar, disables both. Nothing counts as a value, because only
    ''' DBNull.Value is tested. The ACCESO column from fcnStrBuscarExpedientes is DBNull exactly
    ''' when the connected user has no access row.
    ''' </summary>
    Protected Friend Sub subDesactivarPorAcceso(oCampo As Object, oForm As frmExpedientes)

        If oCampo IsNot DBNull.Value And oForm.btnGuardar.Enabled = False Then
            oForm.btnEditar.Enabled = True
            oForm.btnEliminar.Enabled = True
        Else
            oForm.btnEditar.Enabled = False
            oForm.btnEliminar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Overload for the editing forms: Guardar follows oCampo alone and is enabled for any value
    ''' other than DBNull, Nothing included.
    ''' </summary>
    Protected Friend Sub subDesactivarPorAcceso(oCampo As Object, oForm As frmFormulariosEdicionGuardar)

        If oCampo IsNot DBNull.Value Then
            oForm.btnGuardar.Enabled = True
        Else
            oForm.btnGuardar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Overload for frmTareas: only Editar is toggled, by the same DBNull test.
    ''' </summary>
    Protected Friend Sub subDesactivarPorAcceso(oCampo As Object, oForm As frmTareas)

        If oCampo IsNot DBNull.Value Then
            oForm.btnEditar.Enabled = True
        Else
            oForm.btnEditar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Editing and deleting a task are allowed only when its owner is the connected user and
    ''' btnGuardar is enabled; either failing disables both. Example: with connected user 7 and
    ''' Guardar enabled, a task owned by 7 enables them and a task owned by 3 disables them.
    ''' </summary>
    Protected Friend Sub subDesactivarEdicionTareaXUsuario(oIdUsuario As Integer, oForm As frmExpedientes)

        If (oIdUsuario <> oIdUsuarioConectado) Or (oForm.btnGuardar.Enabled = False) Then
            oForm.tbEditarTarea.Enabled = False
            oForm.tbEliminarTarea.Enabled = False
        Else
            oForm.tbEditarTarea.Enabled = True
            oForm.tbEliminarTarea.Enabled = True
        End If
    End Sub


    Protected Friend Sub pdmCrearCarpeta(oPathyNombredeCarpeta As String)
        Try

            ' The existence check is made here, so fcnCrearCarpeta is called only for a folder not
            ' yet present. An existing folder leaves nothing to do.
            If System.IO.Directory.Exists(oPathyNombredeCarpeta) Then
            Else
                objManejoArchivos.fcnCrearCarpeta(oPathyNombredeCarpeta)
            End If

        Catch ex As Exception
            ' Failures are rethrown as a plain Exception carrying only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Joins oPath and oNombreArchivo with no separator, so oPath must already end in one: "base\"
    ''' and "a.pdf" give "base\a.pdf", while "base" would give "basea.pdf". An empty name returns
    ''' DBNull.Value, ready to store as a NULL field, and so does Nothing, since VB compares it
    ''' equal to "". The return type is Object so it can carry either result.
    ''' </summary>
    Protected Friend Function fcnDevolverPathArchivo(oPath As String, oNombreArchivo As String) As Object
        If oNombreArchivo = "" Then
            Return DBNull.Value
        Else
            Return oPath & oNombreArchivo
        End If

    End Function


End Class
