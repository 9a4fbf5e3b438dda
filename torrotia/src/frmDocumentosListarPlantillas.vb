' Lists document templates whose chosen field matches the search text, previews the selected
' template's stored RTF, and hands that template to the document editor on save. The search button
' runs pdmCargarDatos, which builds a joined query, fills the PLANTILLASDOCUMENTOS_BSQ table,
' binds it to the grid and previews the current row. Grid clicks and key releases refresh the
' preview through pdmAbrirArchivoBlob. Saving only does something when the caller has set
' oFormularioNombre to the editor form's name. Option Compare Text makes string comparisons here
' case-insensitive.
Option Compare Text

Public Class frmDocumentosListarPlantillas
    Inherits frmVALVONIABase

    Private objParametros As New cseParametros
    Private oNombreArchivoPlantilla As String
    Private objDocumentosListarPlantillas As New cseDocumentosListarPlantillas
    Private objDocumentos As New cseDocumentos
    Private objFunciones As New NetComponentes.NetFunciones
    Protected Friend oFormularioNombre As String

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Cargar las opciones de búsqueda posibles del formulario
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "PLANTILLASDOCUMENTOS")

        ' Título del formulario
        Me.Text = "Plantillas Documentos / "
        ' tabFicha2 is removed when the form is built, so this form never shows it.
        TabVALVONIA.TabPages.Remove(tabFicha2)

        ' Searches start only from the button inside the txtBuscar control, so the handler is
        ' attached here by hand.
        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler TabVALVONIA.SelectedIndexChanged, AddressOf tabVALVONIA_SelectedIndex
    End Sub

    Private Sub tabVALVONIA_SelectedIndex(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub oButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Cargar todos los datos
        pdmCargarDatos()
    End Sub

    Public Sub pdmCargarDatos()
        Try
            ' Si el criterio a buscar está vacío es que no se ha seleccionado un campo para buscar... abort
            If txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' Inicializar la NetBDStr del formulario
            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ID_PLANTILLA")
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.NOMBRE")
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ARCHIVO")
            ' The blob is read as hex text, and fcnHexByte later turns it back into bytes before
            ' fcnBytesRTF reads them.
            NetBDStr.pdmBDSetValue("HEX(PLANTILLASDOCUMENTOS.ARCHIVOBLOB) AS ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ACTIVO")
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.PAGESETTING")
            NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.CODIGOPLANTILLA")
            NetBDStr.pdmBDSetValue("TIPOSPLANTILLAS.DESCRIPCION AS TIPOPLANTILLA")
            ' These join settings link TIPOSPLANTILLAS to PLANTILLASDOCUMENTOS by CODIGOPLANTILLA,
            ' which supplies the TIPOPLANTILLA column.
            NetBDStr.pdmBDSetJoin("CODIGOPLANTILLA")
            NetBDStr.pdmBDSetTablasJoin("TIPOSPLANTILLAS")
            NetBDStr.pdmBDSetTablasOn("PLANTILLASDOCUMENTOS")
            ' The search text is wrapped for a substring match, so typing "carta" gives LIKE
            ' '%carta%'.
            NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")

            ' Cargar el DataSet del formulario
            dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS_BSQ").Clear()
            ' The query runs through the adapter held by frmExpedientes, so that adapter must
            ' already exist.
            frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PLANTILLASDOCUMENTOS"), NetBDStr, dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS_BSQ"))
            dgBase.DataSource = dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS_BSQ")
            objDocumentosListarPlantillas.pdmColumnas(dgBase)

            ' Shows the row the grid selects after loading, so the preview matches the new results
            ' at once.
            pdmAbrirArchivoBlob()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Nombre: btnGuardar_Click
    ' Descripción:
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' oFormularioNombre must be set by whoever opened this form; if it is left empty, saving
        ' does nothing.
        pdmGuardar(oFormularioNombre)
    End Sub

    Public Sub pdmGuardar(ByVal oFormularioNombre As String)
        Try

            If dgBase.RowCount > 0 Then
                ' Because of Option Compare Text this match ignores case, and any other form name
                ' skips the whole block.
                If oFormularioNombre = "frmDocumentosEdicion" Then
                    frmDocumentosEdicion.NetEditor.richDocumento.Text = Nothing
                    ' The blob is decoded once here as a check and again for the assignment, so a
                    ' blob that cannot be read as RTF shows the error dialog instead.
                    If objFunciones.fcnBytesRTF(objFunciones.fcnHexByte(dgBase.CurrentRow.Cells("ARCHIVOBLOB").Value.ToString)) IsNot Nothing Then
                        frmDocumentosEdicion.oArchivo = objFunciones.fcnBytesRTF(objFunciones.fcnHexByte(dgBase.CurrentRow.Cells("ARCHIVOBLOB").Value.ToString))
                        frmDocumentosEdicion.oPageSetting = dgBase.CurrentRow.Cells("PAGESETTING").Value.ToString
                        frmDocumentosEdicion.pdmAbrirArchivo()
                        ' This form closes only after the editor has loaded the template.
                        Me.Close()
                    Else
                        frmDialogo.Mostrar("Torrotia - Información", "Archivo", "Archivo incorrecto.", "El archivo que intenta abrir no es compatible con el Editar de texto de Torrotia. Es posible que no sea un archivo que pueda editarse o no exista.", frmDialogo.Identificador.iError)
                    End If
                End If
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmAbrirArchivoBlob()
        ' Cargar el archivo adjunto si lo hubiese
        NetRichText.Text = Nothing
        If dgBase.Rows.Count > 0 Then
            If objFunciones.fcnBytesRTF(objFunciones.fcnHexByte(dgBase.CurrentRow.Cells("ARCHIVOBLOB").Value.ToString)) IsNot Nothing Then
                NetRichText.LoadFile(objFunciones.fcnBytesRTF(objFunciones.fcnHexByte(dgBase.CurrentRow.Cells("ARCHIVOBLOB").Value.ToString)))
            End If
        End If
    End Sub

    Private Sub dgBase_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBase.CellContentClick
    End Sub

    Private Sub dgBase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBase.Click
        pdmAbrirArchivoBlob()
    End Sub

    ''' <summary>
    ''' KeyUp refreshes the preview as well, so moving through rows with the keyboard keeps it in
    ''' step with the current row.
    ''' </summary>
    Private Sub dgBase_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgBase.KeyUp
        pdmAbrirArchivoBlob()
    End Sub
End Class
