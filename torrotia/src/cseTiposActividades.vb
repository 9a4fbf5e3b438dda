' Loads the TIPOSACTIVIDADES rows and two lookup lists (CPCC, and CPCC_SUBTITULOS with their
' CPCC_TITULOS) into new typed datasets, and sets up the grid that shows the TIPOSACTIVIDADES
' rows. Each loader starts a fresh NetBDStr and names its select columns, joins and a filter. It
' then asks the builder for the SQL text and passes that text, the builder and the target
' DataTable to the caller's adapter to fill. The column aliases chosen in the join query (CPCC,
' TITULO, SUBTITULO) are the same names pdmColumnas later relabels, so the query and the grid
' setup must change together.
Imports System
Imports SD = System.Drawing

Imports System.Data

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposActividades

    ''' <summary>
    ''' Every loader call replaces both fields, so they only hold the builder and dataset of the
    ''' latest load, and a DataSet returned earlier is not touched by later calls.
    ''' </summary>
    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetTiposActividades As dsTiposActividades

    ''' <summary>
    ''' Columns are looked up by name. If the grid lacks any of the thirteen names used here, the
    ''' indexer gives Nothing and the next Visible or HeaderText assignment throws, so the bound
    ''' source must carry every one of them.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False
            .Columns("TIPO_DIAS_VENCE").Visible = False
            .Columns("ID_CPCC").Visible = False
            .Columns("ID_CPCC_TITULO").Visible = False
            .Columns("ID_CPCC_SUBTITULO").Visible = False
            .Columns("ARTICULO").Visible = False

            ' CPCC, TITULO and SUBTITULO are the aliases that fcnCargarTiposActividades gives to
            ' the DESCRIPCION columns of the joined tables, so renaming an alias there breaks
            ' these lookups.
            .Columns("ID_TIPOACTIVIDAD").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("CAN_DIAS_VENCE").HeaderText = "Dias vencimiento"
            .Columns("CPCC").HeaderText = "Cpcc"
            .Columns("TITULO").HeaderText = "Titulo"
            .Columns("SUBTITULO").HeaderText = "Subtitulo"

        End With

    End Sub

    ''' <summary>
    ''' Returns a new dsTiposActividades in which only TIPOSACTIVIDADES_BSQ is filled: one row per
    ''' TIPOSACTIVIDADES record, with the descriptions of its CPCC, subtitle and title.
    ''' </summary>
    Public Function fcnCargarTiposActividades(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetTiposActividades = New dsTiposActividades

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.ID_TIPOACTIVIDAD")
            ' The three joined DESCRIPCION columns need distinct aliases; without them they would
            ' share a name with TIPOSACTIVIDADES.DESCRIPCION in the result.
            NetBDStr.pdmBDSetValue("CPCC.DESCRIPCION AS CPCC")
            NetBDStr.pdmBDSetValue("CPCC_TITULOS.DESCRIPCION AS TITULO")
            NetBDStr.pdmBDSetValue("CPCC_SUBTITULOS.DESCRIPCION AS SUBTITULO")
            NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.DESCRIPCION")
            NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.ACTIVO")
            NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.ARTICULO")
            NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.CAN_DIAS_VENCE")
            NetBDStr.pdmBDSetValue("TIPOSACTIVIDADES.TIPO_DIAS_VENCE")

            ' The join keys, joined tables and on-tables are each given in the same order, read
            ' position by position. For example, the third entries pair ID_CPCC_TITULO and
            ' CPCC_TITULOS with CPCC_SUBTITULOS, so titles are reached through the subtitle rather
            ' than directly.
            NetBDStr.pdmBDSetJoin("ID_CPCC")
            NetBDStr.pdmBDSetJoin("ID_CPCC_SUBTITULO")
            NetBDStr.pdmBDSetJoin("ID_CPCC_TITULO")

            NetBDStr.pdmBDSetTablasJoin("CPCC")
            NetBDStr.pdmBDSetTablasJoin("CPCC_SUBTITULOS")
            NetBDStr.pdmBDSetTablasJoin("CPCC_TITULOS")

            NetBDStr.pdmBDSetTablasOn("TIPOSACTIVIDADES")
            NetBDStr.pdmBDSetTablasOn("TIPOSACTIVIDADES")
            NetBDStr.pdmBDSetTablasOn("CPCC_SUBTITULOS")

            ' The pattern %% matches any non-null description, so this condition does not narrow
            ' the result by text.
            NetBDStr.pdmBDSetWhere("TIPOSACTIVIDADES.DESCRIPCION", "LIKE", "%%")

            dsetTiposActividades.Tables("TIPOSACTIVIDADES_BSQ").Clear()

            ' The join SQL is built with TIPOSACTIVIDADES as the base table. The same builder goes
            ' to the adapter along with the DataTable to fill.
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("TIPOSACTIVIDADES"), NetBDStr, dsetTiposActividades.Tables("TIPOSACTIVIDADES_BSQ"))

            Return dsetTiposActividades

        Catch oExcepcion As Exception

            ' Callers receive a plain Exception carrying only the message text; the original
            ' exception type and stack trace are not kept.
            Throw New Exception(oExcepcion.Message)

        End Try

    End Function

    ''' <summary>
    ''' Fills only CPCC_BSQ with ID_CPCC and DESCRIPCION, using the plain select builder because
    ''' only one table is read.
    ''' </summary>
    Public Function fcnCargarCpcc(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetTiposActividades = New dsTiposActividades

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_CPCC")
            NetBDStr.pdmBDSetValue("DESCRIPCION")

            ' As in the other loaders, %% leaves every non-null DESCRIPCION in the result.
            NetBDStr.pdmBDSetWhere("DESCRIPCION", "LIKE", "%%")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("CPCC"), NetBDStr, dsetTiposActividades.Tables("CPCC_BSQ"))

            Return dsetTiposActividades

        Catch oExcepcion As Exception

            Throw New Exception(oExcepcion.Message)

        End Try

    End Function

    ''' <summary>
    ''' Fills CPCC_SUBTITULOS_BSQ with each subtitle and its title, joining CPCC_TITULOS on
    ''' ID_CPCC_TITULO against CPCC_SUBTITULOS, the same link used as the third join above.
    ''' </summary>
    Public Function fcnCargarCpcc_Subtitulo(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetTiposActividades = New dsTiposActividades

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("CPCC_SUBTITULOS.ID_CPCC_SUBTITULO")
            NetBDStr.pdmBDSetValue("CPCC_SUBTITULOS.DESCRIPCION AS SUBTITULO")
            NetBDStr.pdmBDSetValue("CPCC_TITULOS.ID_CPCC_TITULO")
            NetBDStr.pdmBDSetValue("CPCC_TITULOS.DESCRIPCION AS TITULO")

            NetBDStr.pdmBDSetJoin("ID_CPCC_TITULO")

            NetBDStr.pdmBDSetTablasJoin("CPCC_TITULOS")

            NetBDStr.pdmBDSetTablasOn("CPCC_SUBTITULOS")

            NetBDStr.pdmBDSetWhere("CPCC_SUBTITULOS.DESCRIPCION", "LIKE", "%%")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("CPCC_SUBTITULOS"), NetBDStr, dsetTiposActividades.Tables("CPCC_SUBTITULOS_BSQ"))

            Return dsetTiposActividades

        Catch oExcepcion As Exception

            ' Same message-only rewrap as the other loaders in this class.
            Throw New Exception(oExcepcion.Message)

        End Try

    End Function

End Class
