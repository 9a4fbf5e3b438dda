' Edits one row of the "actuaciones" table held in frmExpedientes.dsFormExpedientes, either a new
' row for the expediente selected in frmExpedientes.dgBase or the existing shared row whose values
' are copied into the controls on load. On save the controls are written back into that row, an
' optional attached file is read from disk and stored in the row as hex text, and the table's
' changes are accepted before the form closes. Choosing an activity type loads its expiry-day
' count from dtTiposActividades, and changing the date recomputes the due date from that count. A
' stored attachment can be written back to disk through a save dialog. Option Compare Text makes
' string comparisons such as the "S"/"N" checks case-insensitive.
Option Compare Text

Imports System.IO
Imports NetComponentes

Public Class frmExpedientesActuaciones
    Private objParametros As New cseParametros
    Private objExpedientes As New cseExpedientes
    ''' <summary>
    ''' objManejoArchivos and objArchivos are separate instances of the same file helper; both are
    ''' used for name, extension and existence checks.
    ''' </summary>
    Private objManejoArchivos As New NetManejodeArchivos
    Private objTiposActividades As New cseTiposActividades
    ''' <summary>
    ''' Filled once on load and used both as the activity combo's data source and as the lookup
    ''' table for can_dias_vence in subBuscarDiasVencimiento.
    ''' </summary>
    Private dtTiposActividades As New DataTable
    Private objArchivos As New NetManejodeArchivos
    Private objDocumentos As New cseDocumentos
    Private objFunciones As New NetFunciones
    Private frmListarPlantillas As frmDocumentosListarPlantillas
    Protected Friend oArchivo As String
    Private dsexpedientes_row As DataRow
    Private oExpresion As String
    ''' <summary>
    ''' Stays 0 until load sets it; on save a value that is not above 0 is written to the new row as
    ''' -1.
    ''' </summary>
    Private oId_Expediente As Integer = 0
    Protected Friend oPageSetting As String
    Private oTamanioArchivo As Double
    ''' <summary>
    ''' Limit on the attached file name without extension, matching the 45 characters quoted in the
    ''' save message; a 46-character name is rejected.
    ''' </summary>
    Private Const oLongitudNombreArchivo As Integer = 45
    Private Sub frmExpedientesActuaciones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'Cargo combos 
            objParametros.pdmCargarCombo(Me.boxTiposExpedientes, Me.dsFormParametros.Tables("tiposexpedientes"), "descripcion", "id_tipoexpediente")
            objParametros.pdmCargarCombo(Me.boxInstancias, Me.dsFormParametros.Tables("instancias"), "descripcion", "id_instancia")
            'Combo tipos de actividades (cargar antes de evaluar oInsertaFila)
            Me.dtTiposActividades.Merge(Me.objTiposActividades.fcnCargarTiposActividades(frmExpedientes.NetBDAdaptador).Tables("TIPOSACTIVIDADES_BSQ"))
            If oInsertaFila = True Then
                'Inserto
                Me.Text = " ** Insertar registro ** "
                ' Insert mode takes the expediente id from the grid's current row; with no current
                ' row this throws and the Catch below shows the error.
                Me.oId_Expediente = CInt(frmExpedientes.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
                'Datos de la ficha
                Me.boxfTiposActividades.Cargar(Me.dtTiposActividades, "descripcion", "id_tipoactividad")

            Else
                'Edito
                Me.Text = " ** Editar registro ** "
                'Datos de la ficha
                Me.boxInstancias.SelectedValue = row.Item("numeroinstancia")
                Me.boxTiposExpedientes.SelectedValue = row.Item("id_tipoexpediente")
                ' The activity combo is loaded with the stored id preselected, so
                ' subBuscarDiasVencimiento on the next step finds that id and sets can_diasvence.
                Me.boxfTiposActividades.Cargar(row.Item("id_tipoactividad"), Me.dtTiposActividades, "descripcion", "id_tipoactividad")
                'Cargar UpDownDías
                Me.subBuscarDiasVencimiento()
                ' Setting timeFecha fires timeFecha_ValueChanged, which overwrites timeFechaVence
                ' from can_diasvence; the next line runs afterwards, so the stored fecha_vence is
                ' what remains shown.
                Me.timeFecha.Value = row.Item("fecha")
                Me.timeFechaVence.Value = row.Item("fecha_vence")
                Me.txtDescripcion.Text = row.Item("descripcion").ToString
                Me.txtObservaciones.Text = row.Item("observaciones").ToString
                Me.txtResolucion.Text = row.Item("resolucion").ToString
                Me.txtFojas.Text = row.Item("fojas").ToString
                Me.txtPathArchivo.oTextBox.Text = row.Item("path_archivo").ToString
                Me.oId_Expediente = row.Item("id_expediente")
                'Checkeado si está agendado o no
                If row.Item("agendar").ToString = "S" Then
                    Me.chekAgendar.Checked = True
                    Me.chekAgendar.Enabled = False
                ElseIf row.Item("agendar").ToString = "N" Then
                    Me.chekAgendar.Checked = False
                    Me.chekAgendar.Enabled = True
                End If
                Me.txtPathArchivo.oTextBox.Enabled = False
                Me.txtArchivoBlob.oTextBox.Enabled = False
                'Checkeado si fue marcado o no
                If NetFunciones.fcnDevolverValordeCheked(row.Item("mar_seleccionado").ToString) = True Then
                    Me.chekMarSeleccionado.Checked = True
                Else
                    Me.chekMarSeleccionado.Checked = False
                End If
                'Si hay archivo en la base de datos
                If row.Item("nombreblob").ToString <> "" Then
                    ' The box gets only the stored name without directory or extension, which
                    ' btnGuardar later treats as "keep the stored blob" and
                    ' oTxtArchivoBlob_TextChanged treats as exportable.
                    Me.txtArchivoBlob.oTextBox.Text = row.Item("nombreblob").ToString
                End If
            End If
            'Quitar pestañas de edición de texto y metadatos
            Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
            Me.tabEdicion.TabPages.Remove(Me.tb2)
            'Si el archivo físico fue seteado mediante el navegador
            'lo bloqueo grabar el link al blob
            Me.txtPathArchivo.oTextBox.Enabled = False
            Me.txtArchivoBlob.oTextBox.Enabled = False

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            'Valido requeridos, si falta alguno muestro el ComboBox del formulario
            'que debería estar cargado con algo
            If Me.boxfTiposActividades.ComboBox.SelectedIndex < 0 Then
                frmDialogo.Mostrar("Torrotia - Requerido", _
                                       "Campo requerido", _
                                       "Debe completar los campos requeridos antes de abandonar el proceso.", _
                                       "Los campos requeridos son obligatorios, debe completarlos para " & _
                                       "continuar trabajando con la aplicación. Si considera que un campo no debe " & _
                                       "ser obligatorio contacte el soporte técnico.", _
                                       frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            'Valido campos vacíos
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then

            Else
                If oInsertaFila = True Then
                    ' The new row is created from the actuaciones table but is only added to it
                    ' further down, after every file check has passed.
                    row = frmExpedientes.dsFormExpedientes.Tables("actuaciones").NewRow
                    row.Item("id_expediente") = IIf(oId_Expediente > 0, oId_Expediente, -1)
                    ' New rows get a random id_expedienteactuacion between 9000000 and 9999999.
                    row.Item("id_expedienteactuacion") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                End If
                row.Item("numeroinstancia") = Me.boxInstancias.SelectedValue
                row.Item("id_tipoexpediente") = Me.boxTiposExpedientes.SelectedValue
                row.Item("tipoexpediente") = Me.boxTiposExpedientes.Text
                row.Item("id_tipoactividad") = Me.boxfTiposActividades.ComboBox.SelectedValue
                row.Item("tipoactividad") = Me.boxfTiposActividades.ComboBox.Text
                ' Dates go into the row as dd/MM/yyyy text, so 5 March becomes "05/03/" followed
                ' by the four-digit year.
                row.Item("fecha") = Format(Me.timeFecha.Value, "dd/MM/yyyy")
                row.Item("fecha_vence") = Format(Me.timeFechaVence.Value, "dd/MM/yyyy")
                row.Item("agendar") = IIf(Me.chekAgendar.Checked = True, "S", "N")
                row.Item("descripcion") = Me.txtDescripcion.Text.Trim
                row.Item("observaciones") = Me.txtObservaciones.Text.Trim
                row.Item("resolucion") = Me.txtResolucion.Text.Trim
                row.Item("fojas") = Me.txtFojas.Text.Trim
                'Marcar seleccionado
                row.Item("mar_seleccionado") = IIf(Me.chekMarSeleccionado.Checked = True, "S", "N")

                'Cargar archivo en la base de datos
                If Me.txtArchivoBlob.oTextBox.Text.Trim = "" Then
                    row.Item("archivoblob") = System.DBNull.Value
                    row.Item("pagesettingblob") = ""
                    row.Item("tipo_archivoblob") = ""
                    row.Item("tamanoblob") = 0
                    row.Item("nombreblob") = ""
                Else
                    ' Only text containing a directory is treated as a new file to load; a bare
                    ' stored name has an empty directory part, so the existing blob columns stay
                    ' as they were.
                    If Path.GetDirectoryName(Me.txtArchivoBlob.oTextBox.Text.Trim) <> "" Then
                        If Me.objArchivos.fcnVerificarSiExisteArchivo(Me.txtArchivoBlob.oTextBox.Text) = True Then
                            'Valido longitud máxima del nombre de archivo
                            If Me.objArchivos.fcnNombreArchivoSinExtension(Me.txtArchivoBlob.oTextBox.Text.Trim).Length > oLongitudNombreArchivo Then
                                frmDialogo.Mostrar("Información ", _
                                       "Información ", _
                                       "La longitud del nombre de archivo excede el máximo permitido.", _
                                       "La longitud del nombre de archivo excede el máximo permitido de 45 caracteres.", _
                                       frmDialogo.Identificador.iInformacion)
                                Exit Sub
                            End If

                            'Obtengo tamaño del archivo
                            Me.oTamanioArchivo = Me.objArchivos.fcnDevolverTamanioArchivo(Me.txtArchivoBlob.oTextBox.Text.Trim)

                            'Cargo el archivo al Blob
                            row.Item("archivoblob") = Me.objFunciones.fcnBytesHex(objFunciones.fcnArchivoBytes(Me.txtArchivoBlob.oTextBox.Text))
                            row.Item("pagesettingblob") = "A4|False|50038|20066|50038|20066|S" 'Pagesetting por defecto

                            ' Extension, size and name without extension are kept next to the blob
                            ' so the export dialog can rebuild the file name and filter.
                            row.Item("tipo_archivoblob") = objArchivos.fcnExtensionArchivo(Me.txtArchivoBlob.oTextBox.Text.Trim)
                            row.Item("tamanoblob") = Me.oTamanioArchivo
                            row.Item("nombreblob") = objArchivos.fcnNombreArchivoSinExtension(Me.txtArchivoBlob.oTextBox.Text.Trim)
                        Else
                            'Arrojar mensaje de que el archivo no existe
                            frmDialogo.Mostrar("Error", "Error", "No se encuentra el archivo: " & Me.txtArchivoBlob.oTextBox.Text, "No se encuentra el archivo: " & Me.txtArchivoBlob.oTextBox.Text, frmDialogo.Identificador.iError)
                            Exit Sub
                        End If
                    End If
                End If

                'Valido archivos antes de guardar
                If Me.txtPathArchivo.oTextBox.Text.Trim <> "" Then
                    ' As with the blob, a path with no directory part (such as the file name
                    ' loaded in edit mode) leaves path_archivo and path_archivo_original
                    ' unchanged.
                    If Path.GetDirectoryName(Me.txtPathArchivo.oTextBox.Text.Trim) <> "" Then
                        If Me.objArchivos.fcnVerificarSiExisteArchivo(Me.txtPathArchivo.oTextBox.Text.Trim) = True Then
                            ' path_archivo keeps only the file name returned by fcnNombreArchivo,
                            ' while path_archivo_original keeps the full path as typed.
                            row.Item("path_archivo") = objManejoArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim)
                            row.Item("path_archivo_original") = Me.txtPathArchivo.oTextBox.Text.Trim
                        Else
                            'Arrojo mensaje de archivo incorrecto
                            frmDialogo.Mostrar("Torrotia - Información", _
                                     "Archivo", _
                                     "Archivo incorrecto.", _
                                     "El archivo que intenta abrir no es compatible con el Editar de texto " & _
                                     "de Torrotia. Es posible que no sea un archivo que pueda editarse o " & _
                                     "no exista.", _
                                     frmDialogo.Identificador.iError)
                            Exit Sub
                        End If
                    End If
                Else
                    row.Item("path_archivo") = System.DBNull.Value
                    row.Item("path_archivo_original") = System.DBNull.Value
                End If

                'ABM
                row.Item("abm") = Me.oABM
                If oInsertaFila = True Then
                    'Nueva fila
                    frmExpedientes.dsFormExpedientes.Tables("actuaciones").Rows.InsertAt(row, Me.oIndice)
                End If
                ' AcceptChanges commits every pending change in the actuaciones table, so
                ' afterwards the row state no longer shows this edit and only the abm value
                ' written above records it.
                frmExpedientes.dsFormExpedientes.Tables("actuaciones").AcceptChanges()
                'Cierro la ventana de edición
                If oInsertaFila = True Then
                    Me.Close()
                Else
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub btnCrearDocumento_Click(sender As System.Object, e As System.EventArgs) Handles btnCrearDocumento.Click
        Dim oTipoArchivo As String = Nothing
        Dim strDirectorioExpediente As String = Nothing
        Try
            'Tomo el path del archivo físico que tenga en el campo Path Archivo para abrirlo
            'Deberá tomar el ID de la fila, que será insertada por el método clsComandos
            strDirectorioExpediente = Me.objParametros.fcnCarpetaExpediente(Me.oId_Expediente)
            'Tipo de archivo del archivo físico
            oTipoArchivo = Me.objManejoArchivos.fcnExtensionArchivo(strDirectorioExpediente & Me.txtPathArchivo.oTextBox.Text)
            'Abro el editor de documentos del expediente
            frmDocumentosEdicion.DsFormExpedientes = frmExpedientes.dsFormExpedientes
            frmDocumentosEdicion.oID_Expediente = Me.oId_Expediente
            frmDocumentosEdicion.Show()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The due date is the start date shifted by can_diasvence, calculated by
    ''' fcnDevolverFechaCalculada; this also runs when load sets timeFecha.
    ''' </summary>
    Private Sub timeFecha_ValueChanged(sender As Object, e As System.EventArgs) Handles timeFecha.ValueChanged
        Me.timeFechaVence.Value = objExpedientes.fcnDevolverFechaCalculada(Me.can_diasvence.Value, _
                                    Me.timeFecha.Value)
    End Sub
    Private Sub boxTiposActividades_SelectedValueChanged(sender As Object, e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Looks up the selected activity type in dtTiposActividades and copies its can_dias_vence into
    ''' can_diasvence.
    ''' </summary>
    Sub subBuscarDiasVencimiento()
        Dim dtrTipoActividades As DataRow
        Try
            ' A non-numeric SelectedValue, for instance while the combo is still binding, skips
            ' the lookup and leaves can_diasvence unchanged.
            If IsNumeric(Me.boxfTiposActividades.ComboBox.SelectedValue) Then
                ' With an id of 12 the filter is "ID_TIPOACTIVIDAD = 12"; if no row matches, First
                ' throws and the Catch shows the error.
                Me.oExpresion = "ID_TIPOACTIVIDAD = " & _
                            CType(Me.boxfTiposActividades.ComboBox.SelectedValue, Integer)
                dtrTipoActividades = Me.dtTiposActividades.Select(Me.oExpresion).First
                With dtrTipoActividades
                    Me.can_diasvence.Value = CType(.Item("can_dias_vence"), Integer)
                End With
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' These inner controls are subscribed with AddHandler after InitializeComponent, once the
        ' text box and combo inside the composite controls exist.
        AddHandler Me.txtArchivoBlob.oTextBox.TextChanged, AddressOf Me.oTxtArchivoBlob_TextChanged
        AddHandler Me.boxfTiposActividades.ComboBox.SelectedValueChanged, AddressOf Me.oboxfTiposActividades_SelectedValueChanged
    End Sub
    Private Sub btnVerAdjuntoBlob_Click(sender As System.Object, e As System.EventArgs) Handles btnVerAdjuntoBlob.Click
        Dim oArchivo() As Byte
        ' The stored extension and name from the row build the dialog's filter and suggested file
        ' name; with an extension of ".pdf" the filter reads "Archivo .pdf(*.pdf)|*.pdf".
        Dim strExtArchivo As String = row.Item("TIPO_ARCHIVOBLOB").ToString
        Me.SaveFileDialog.Filter = "Archivo " & strExtArchivo & "(*" & strExtArchivo & ")|*" & strExtArchivo
        Me.SaveFileDialog.FilterIndex = 1
        Me.SaveFileDialog.RestoreDirectory = True
        Me.SaveFileDialog.FileName = row.Item("NOMBREBLOB").ToString
        Try
            ' Export only happens while the blob box holds text, which oTxtArchivoBlob_TextChanged
            ' also uses to enable this button.
            If Me.txtArchivoBlob.oTextBox.Text.Trim <> "" Then
                If (Me.SaveFileDialog.ShowDialog() = DialogResult.OK And Me.SaveFileDialog.FileName.Length > 0) Then
                    'Path Archivo
                    oArchivo = Me.objFunciones.fcnHexByte(row.Item("ARCHIVOBLOB").ToString)
                    BytesAArchivo(oArchivo, Me.SaveFileDialog.FileName)
                    frmDialogo.Mostrar("Información ", _
                               "Información ", _
                               "Archivo exportado.", _
                               "Archivo exportado.", _
                               frmDialogo.Identificador.iInformacion)
                End If
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the whole byte array to Path, creating the file or overwriting one that exists; a
    ''' Nothing array writes nothing.
    ''' </summary>
    Private Sub BytesAArchivo(ByVal bytes() As Byte, ByVal Path As String)
        If bytes Is Nothing Then Exit Sub

        Dim fsArchivo As FileStream
        Dim iCuenta As Long

        Try
            ' UBound returns the last index, so adding 1 gives the byte count, for example 1024
            ' for indices 0 to 1023.
            iCuenta = UBound(bytes) + 1
            fsArchivo = New FileStream(Path, FileMode.Create, FileAccess.Write)
            fsArchivo.Write(bytes, 0, CInt(iCuenta))
            fsArchivo.Close()
        Catch ex As Exception
            ' The failure is rethrown with the same message and the original as inner exception,
            ' so the caller's Catch shows it.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private Sub oTxtArchivoBlob_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        'Habilita exportar el archivo guardado en la base
        If Me.txtArchivoBlob.oTextBox.Text.Trim <> "" And Not Me.objArchivos.fcnVerificarSiExisteArchivo(Me.txtArchivoBlob.oTextBox.Text) Then
            Me.btnVerAdjuntoBlob.Enabled = True
        Else
            Me.btnVerAdjuntoBlob.Enabled = False
        End If
    End Sub
    Private Sub oboxfTiposActividades_SelectedValueChanged(sender As System.Object, e As System.EventArgs)
        ' Each new activity selection reloads the expiry-day count for that type.
        Me.subBuscarDiasVencimiento()
    End Sub
End Class
