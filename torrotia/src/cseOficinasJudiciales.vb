''' <summary>
''' Builds and runs queries for judicial offices and their lookup lists, fills named tables of a
''' dataset with the results, and labels the grids that show them. Each query method puts a fresh
''' NetBDStr in the shared field and clears its lists. It then queues columns, joins and filters,
''' and has the caller's adapter run the generated SQL. None of these methods opens or closes the
''' connection, so the caller must already be connected. The loaders clear their target table first
''' and show errors in a dialog, while fcnOficinasJudiciales lets errors propagate and returns a new
''' dataset.
''' </summary>
Public Class cseOficinasJudiciales
    ''' <summary>
    ''' Replaced on every query, so lists from an earlier query never carry into the next one.
    ''' </summary>
    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetOficinasJudiciales As dsOficinasJudiciales
    ''' <summary>
    ''' Relabels exactly the eight columns that fcnOficinasJudiciales selects. An error stops the
    ''' remaining assignments and is shown in a dialog rather than rethrown.
    ''' </summary>
    Protected Friend Sub pdmColumnasNombres(ByVal oDataGridView As DataGridView)
        Try
            With oDataGridView
                .Columns("ID_OFICINAJUDICIAL").HeaderText = "ID"
                .Columns("NOMINACION").HeaderText = "Nominación"
                .Columns("SUBNOMINACION").HeaderText = "SubNominación"
                .Columns("JUZGADO").HeaderText = "Juzgado"
                .Columns("FUERO").HeaderText = "Fuero"
                .Columns("JURISDICCION").HeaderText = "Jurisdicción"
                .Columns("PROVINCIA").HeaderText = "Provincia"
                .Columns("PAIS").HeaderText = "Pais"
            End With
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Public Function fcnOficinasJudiciales(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet
        'por condiciones BD
        NetBDStr = New NetComponentes.NetBDStr
        ' The dataset is created in this call, so its table needs no Clear before the select, and
        ' datasets returned earlier are left untouched.
        dsetOficinasJudiciales = New dsOficinasJudiciales

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.ID_OFICINAJUDICIAL")
        NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.NOMINACION")
        NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.SUBNOMINACION")
        ' Lookup descriptions are aliased because every joined table has its own DESCRIPCION
        ' column.
        NetBDStr.pdmBDSetValue("JUZGADOS.DESCRIPCION AS JUZGADO")
        NetBDStr.pdmBDSetValue("FUEROS.DESCRIPCION AS FUERO")
        NetBDStr.pdmBDSetValue("JURISDICCIONES.DESCRIPCION AS JURISDICCION")
        NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
        NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")
        'cuando estan locacalizador de vistas generico JOIN o MULTIPLE 
        NetBDStr.pdmBDSetJoin("ID_JUZGADO")
        NetBDStr.pdmBDSetJoin("ID_FUERO")
        NetBDStr.pdmBDSetJoin("ID_JURISDICCION")
        NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
        NetBDStr.pdmBDSetJoin("ID_PAIS")
        NetBDStr.pdmBDSetTablasJoin("JUZGADOS")
        NetBDStr.pdmBDSetTablasJoin("FUEROS")
        NetBDStr.pdmBDSetTablasJoin("JURISDICCIONES")
        NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
        NetBDStr.pdmBDSetTablasJoin("PAISES")
        NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
        NetBDStr.pdmBDSetTablasOn("JURISDICCIONES")
        NetBDStr.pdmBDSetTablasOn("PROVINCIAS")

        'carga formularios con la tabla principal
        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("OFICINASJUDICIALES"), NetBDStr, dsetOficinasJudiciales.Tables("OFICINASJUDICIALES_BSQ"))

        ' Errors from the select are not caught here and reach the caller.
        Return dsetOficinasJudiciales
    End Function
    ''' <summary>
    ''' Unlike pdmColumnasNombres, this also hides ID, contact and audit columns. The bound grid
    ''' must therefore contain DIRECCION, TELEFONO and the others, which fcnOficinasJudiciales does
    ''' not select.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        Try
            With oDataGridView
                .Columns("ID_JUZGADO").Visible = False
                .Columns("ID_FUERO").Visible = False
                .Columns("ID_JURISDICCION").Visible = False
                .Columns("DIRECCION").Visible = False
                .Columns("CODIGOPOSTAL").Visible = False
                .Columns("TELEFONO").Visible = False
                .Columns("FAX").Visible = False
                .Columns("MAIL").Visible = False
                .Columns("CONTACTO").Visible = False
                .Columns("AUD_FEC_MODIF").Visible = False

                .Columns("ID_OFICINAJUDICIAL").HeaderText = "ID"
                .Columns("NOMINACION").HeaderText = "Nominación"
                .Columns("SUBNOMINACION").HeaderText = "Sub Nominación"
                .Columns("JUZGADO").HeaderText = "Juzgado"
                .Columns("FUERO").HeaderText = "Fuero"
                .Columns("JURISDICCION").HeaderText = "Jurisdicción"
                .Columns("PROVINCIA").HeaderText = "Provincia"
                .Columns("PAIS").HeaderText = "Pais"
            End With
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Sub pdmCargarJuzgados(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsOficinasJudiciales As System.Data.DataSet)
        Try
            NetBDStr = New NetComponentes.NetBDStr
            'por condiciones BD
            dsOficinasJudiciales.Tables("JUZGADOS_BSQ").Clear()
            'selecciona las views de BD
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_JUZGADO")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("ACTIVO")
            ' LIKE '%%' matches any non-null DESCRIPCION, so every row is kept regardless of
            ' ACTIVO.
            NetBDStr.pdmBDSetWhere("DESCRIPCION", "LIKE", "%%")
            'carga formularios con la tabla principal
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("JUZGADOS"), NetBDStr, dsOficinasJudiciales.Tables("JUZGADOS_BSQ"))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as pdmCargarJuzgados, run against FUEROS and loaded into FUEROS_BSQ.
    ''' </summary>
    Sub pdmCargarFueros(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsOficinasJudiciales As System.Data.DataSet)
        Try
            NetBDStr = New NetComponentes.NetBDStr
            'por condiciones BD
            dsOficinasJudiciales.Tables("FUEROS_BSQ").Clear()
            'selecciona las views de BD
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_FUERO")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("ACTIVO")
            NetBDStr.pdmBDSetWhere("DESCRIPCION", "LIKE", "%%")
            'carga formularios con la tabla principal
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("FUEROS"), NetBDStr, dsOficinasJudiciales.Tables("FUEROS_BSQ"))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Fills JURISDICCIONES_BSQ with each jurisdiction plus its province and that province's
    ''' country.
    ''' </summary>
    Sub pdmCargarJurisdicciones(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsOficinasJudiciales As System.Data.DataSet)
        Try
            NetBDStr = New NetComponentes.NetBDStr
            'por condiciones BD
            dsOficinasJudiciales.Tables("JURISDICCIONES_BSQ").Clear()
            'selecciona las views de BD
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("JURISDICCIONES.ID_JURISDICCION")
            NetBDStr.pdmBDSetValue("JURISDICCIONES.DESCRIPCION")
            NetBDStr.pdmBDSetValue("JURISDICCIONES.ACTIVO")
            NetBDStr.pdmBDSetValue("JURISDICCIONES.ID_PROVINCIA")
            NetBDStr.pdmBDSetValue("PROVINCIAS.ID_PROVINCIA")
            NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
            NetBDStr.pdmBDSetValue("PAISES.ID_PAIS")
            NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")
            'cuando estan locacalizador de vistas generico JOIN o MULTIPLE
            NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
            NetBDStr.pdmBDSetJoin("ID_PAIS")
            NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
            NetBDStr.pdmBDSetTablasJoin("PAISES")
            NetBDStr.pdmBDSetTablasOn("JURISDICCIONES")
            NetBDStr.pdmBDSetTablasOn("PROVINCIAS")
            'carga formularios con la tabla principal
            NetBDStr.pdmBDSetWhere("JURISDICCIONES.DESCRIPCION", "LIKE", "%%")

            ' Uses the join builder, unlike the single-table loaders, because this query spans
            ' three tables.
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("JURISDICCIONES"), NetBDStr, dsOficinasJudiciales.Tables("JURISDICCIONES_BSQ"))
        Catch ex As Exception
            ' After an error the table stays cleared or only partly filled, because the dialog
            ' takes the place of a rethrow.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
