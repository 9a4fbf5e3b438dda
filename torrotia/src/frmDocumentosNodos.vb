' A node picker for the document templates editor. The constructor loads the search options into
' txtBuscar and wires its button to pdmBuscar. pdmBuscar fills the DEFNODOS and DEFNODOSCAMPOS
' tables of frmDocumentosPlantillas's shared dataset and binds both grids to them. btnGuardar
' pastes the current node into that form's editor as a "[[id|descripcion]]" marker, then closes.
Option Compare Text

Public Class frmDocumentosNodos
    'OBJETOS
    Private NetBDStr As NetComponentes.NetBDStr
    Private objDocumentos As New cseDocumentos
    Private objParametros As New cseParametros

    Private Sub frmDocumentosNodos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnAgregar.Image = ImageList.Images(0)
        ' The second tab page is taken off the tab control when the form loads, so it is not
        ' shown.
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' With no current row this throws, and the Catch shows the error. For example, id 5
            ' with description "Cliente" gives "[[5|Cliente]]".
            Dim strID As String = "[[" & CStr(Me.dgNodos.CurrentRow.Cells("id_nodo").Value) & "|" & CStr(Me.dgNodos.CurrentRow.Cells("descripcion").Value) & "]]"
            Clipboard.SetText(strID)
            ' The marker reaches the editor through the clipboard, then the editor's nodes are
            ' marked and locked.
            frmDocumentosPlantillas.NetEditor.richDocumento.Paste()
            objDocumentos.pdmNodosRemarcarYBloquear(frmDocumentosPlantillas.NetEditor.richDocumento)
            ' The clipboard is emptied after the paste, so the marker text is not left on it.
            Clipboard.Clear()
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub oButton_Click(sender As Object, e As EventArgs)
        pdmBuscar()
    End Sub

    Public Sub pdmBuscar()
        ' Searching needs a chosen field, so without one the user is only told what to do.
        If Me.txtBuscar.CodigoABuscar = Nothing Then
            frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
        Else
            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("DEFNODOS.ID_NODO")
            NetBDStr.pdmBDSetValue("DEFNODOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("DEFNODOS.AUD_FEC_MODIF")

            ' The typed text is wrapped in wildcards, so "cli" becomes "%cli%" and matches it
            ' anywhere in the chosen field.
            NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")
            ' Both tables are cleared first, so no rows from an earlier search stay.
            frmDocumentosPlantillas.dsFormPlantillasDocumentos.Tables("DEFNODOS").Clear()
            frmDocumentosPlantillas.dsFormPlantillasDocumentos.Tables("DEFNODOSCAMPOS").Clear()
            frmDocumentosPlantillas.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("DEFNODOS"), NetBDStr, frmDocumentosPlantillas.dsFormPlantillasDocumentos.Tables("DEFNODOS"))
            With Me.dgNodos
                .DataSource = frmDocumentosPlantillas.dsFormPlantillasDocumentos
                .DataMember = "DEFNODOS"
            End With

            ' The same NetBDStr is reset and reused to describe the second query.
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.ID_NODOCAMPO")
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.ID_NODO")
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.TABLA")
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.NOMBRE_CAMPO")
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.ORDEN")
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.CONDICION")
            NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.AUD_FEC_MODIF")

            frmDocumentosPlantillas.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("DEFNODOSCAMPOS"), NetBDStr, frmDocumentosPlantillas.dsFormPlantillasDocumentos.Tables("DEFNODOSCAMPOS"))
            With Me.dgNodosCampos
                .DataSource = frmDocumentosPlantillas.dsFormPlantillasDocumentos
                ' The grid is bound through the relation, so it lists only the fields of the node
                ' selected in dgNodos.
                .DataMember = "DEFNODOS.defnodos_defnodoscampos"
            End With

            objDocumentos.pdmColumnasNombres(Me)
        End If
    End Sub
    Public Sub New()
        InitializeComponent()
        objParametros.pdmCargarOpcionesBusqueda(Me.txtBuscar, "DEFNODOS")
        ' The button sits inside the search control, so its Click handler is attached here in
        ' code.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf Me.oButton_Click
        Me.Text = "Seleccionar Nodo / "
    End Sub
End Class
