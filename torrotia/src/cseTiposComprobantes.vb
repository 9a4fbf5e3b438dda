' Hides and relabels the columns of a DataGridView and loads three two-column lists
' (TIPOSCOMPROBANTES, PUESTOS and the AFIPTIPOSCOMPROBANTES rows marked ACTIVO = S), each into its
' own table of a new dsComprobantes. Every loader rebuilds the NetBDStr and dataset fields, names
' ID and DESCRIPCION, and may add one condition. It then hands the generated SQL and the target
' table to the caller's adapter. Errors are rethrown with Throw, so their original type survives,
' unlike the message-only rewrap in cseTiposActividades.
Imports System
Imports SD = System.Drawing

Imports System.Data

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposComprobantes

    Private NetBDStr As NetComponentes.NetBDStr
    ''' <summary>
    ''' Replaced on every loader call, so each call returns a separate dataset.
    ''' </summary>
    Private dsetComprobantes As dsComprobantes

    ''' <summary>
    ''' The grid must hold all twenty-four names used here, or the indexer gives Nothing and the
    ''' assignment throws. The loaders below select only two columns, so a grid bound just to their
    ''' results cannot be passed here.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("COE_CAJA").Visible = False
            .Columns("COE_CTACTE").Visible = False
            .Columns("CAN_COPIAS").Visible = False
            .Columns("PLAZO_ANULACION").Visible = False
            .Columns("IMP_MAXIMO").Visible = False
            .Columns("IMPRIME").Visible = False
            .Columns("NRO_ULTIMOEMITIDO").Visible = False
            .Columns("ID_TIPOCOMPROBANTE_ANULA").Visible = False
            .Columns("SUBDIARIO").Visible = False
            .Columns("ID_TIPO").Visible = False
            .Columns("ARCHIVO_PLANTILLA").Visible = False
            .Columns("AFIP_VALIDA").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ID_PUESTO").Visible = False
            .Columns("FECHA_VENCIMIENTO").Visible = False
            .Columns("ID_AFIPTIPOCOMPROBANTE").Visible = False
            .Columns("TITULO").Visible = False
            .Columns("LEYENDAADICIONAL").Visible = False
            .Columns("ACTIVO").Visible = False

            ' Of all the columns touched here, only these five stay visible; TIPO and PUESTO are
            ' shown while ID_TIPO and ID_PUESTO are hidden.
            .Columns("ID_TIPOCOMPROBANTE").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("TIPO").HeaderText = "Tipo"
            .Columns("PUESTO").HeaderText = "Puesto"
            .Columns("LETRA").HeaderText = "Letra"

        End With

    End Sub

    ''' <summary>
    ''' Fills TIPOSCOMPROBANTES_BSQ with ID_TIPOCOMPROBANTE and DESCRIPCION; no condition is added,
    ''' unlike fcnCargarAfipTiposComprobantes.
    ''' </summary>
    Public Function fcnCargarTiposComprobantes(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetComprobantes = New dsComprobantes()

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_TIPOCOMPROBANTE")
            NetBDStr.pdmBDSetValue("DESCRIPCION")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSCOMPROBANTES"), NetBDStr, dsetComprobantes.Tables("TIPOSCOMPROBANTES_BSQ"))

            Return dsetComprobantes

        Catch oExcepcion As Exception

            ' Errors are passed on to the caller, so a failed load is not mistaken for an empty table.
            Throw

        End Try

    End Function

    ''' <summary>
    ''' Same pattern for PUESTOS, filling PUESTOS_BSQ with every row's ID_PUESTO and DESCRIPCION.
    ''' </summary>
    Public Function fcnCargarPuestos(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetComprobantes = New dsComprobantes()

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_PUESTO")
            NetBDStr.pdmBDSetValue("DESCRIPCION")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("PUESTOS"), NetBDStr, dsetComprobantes.Tables("PUESTOS_BSQ"))

            Return dsetComprobantes

        Catch oExcepcion As Exception

            ' As above, a failed load raises the error to the caller.
            Throw

        End Try

    End Function

    Public Function fcnCargarAfipTiposComprobantes(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetComprobantes = New dsComprobantes()

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_AFIPTIPOCOMPROBANTE")
            NetBDStr.pdmBDSetValue("DESCRIPCION")

            ' Only rows whose ACTIVO equals S are read; this is the only loader in this class that
            ' sets a condition.
            NetBDStr.pdmBDSetWhere("ACTIVO", "=", "S")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("AFIPTIPOSCOMPROBANTES"), NetBDStr, dsetComprobantes.Tables("AFIPTIPOSCOMPROBANTES_BSQ"))

            Return dsetComprobantes

        Catch oExcepcion As Exception

            ' A bare Throw rethrows the caught exception with its original type and stack trace.
            Throw

        End Try

    End Function

End Class
