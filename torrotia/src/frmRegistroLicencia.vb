Option Compare Text

''' <summary>
''' Licence from the login: choose a type, fill in the registration form and accept the terms to
''' mail the registration request (cseLicencia.fcnCrearFormularioRegistro), or look for the licence
''' file (*.mj22) received, which is copied beside the program where the start looks for it.
''' No licence file is made here.
''' </summary>
Public Class frmRegistroLicencia

    ''' <summary>
    ''' Name of the terms file, read from the program's own directory when the form loads.
    ''' </summary>
    Public Const ARCHIVO_TERMINOS As String = "Licencia.txt"

    Private objLicencia As New cseLicencia

    Private Sub frmRegistroLicencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Text = RS_FRM_LICENCIA
            Dim oArchivoTerminos As String = IO.Path.Combine(My.Application.Info.DirectoryPath, ARCHIVO_TERMINOS)
            ' If the terms file is missing, the terms box keeps its designer text and no error is
            ' shown.
            If IO.File.Exists(oArchivoTerminos) Then
                txtTerminos.Text = IO.File.ReadAllText(oArchivoTerminos)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A CONTRATO licence is not requested through the form: its file comes from us.
    ''' </summary>
    Private Sub cmbTipoLicencia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoLicencia.SelectedIndexChanged
        ' With Option Compare Text this comparison ignores case. Choosing CONTRATO disables
        ' btnEnviar, so btnEnviar_Click runs only for the other types.
        If cmbTipoLicencia.Text = "CONTRATO" Then
            lblLeyenda.Text = RS_REGISTRO_VERSION_CONTRATO
            btnEnviar.Enabled = False
        Else
            lblLeyenda.Text = RS_REGISTRO_VERSION_DEMO
            btnEnviar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shortcut for notices that share the licence title and welcome legend and differ only in
    ''' message and description.
    ''' </summary>
    Private Sub pdmMostrarAviso(ByVal oMensaje As String, ByVal oDescripcion As String)
        frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_LOGIN_BIENVENIDO, oMensaje, oDescripcion, _
                           frmDialogo.Identificador.iInformacion)
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Try
            ' A SelectedIndex of -1 means no licence type has been picked yet.
            If cmbTipoLicencia.SelectedIndex < 0 Then
                pdmMostrarAviso(RS_DIALOGO_LOGIN_SELECCIONE, RS_DIALOGO_LOGIN_SELECCIONE)
                Exit Sub
            End If

            ' Or evaluates every field. Any empty one stops the send, but a field holding only
            ' spaces passes this check.
            If txtNombre.Text = "" Or txtRazonSocial.Text = "" Or txtCuit.Text = "" Or txtMail.Text = "" Or _
               txtTelefono.Text = "" Or txtProvincia.Text = "" Or txtPais.Text = "" Then
                pdmMostrarAviso(RS_DIALOGO_LOGIN_COMPLETE_FORMULARIO, RS_REGISTRO_VERSION_DEMO)
                Exit Sub
            End If

            ' Only the length is checked, not the characters. For example, "2012345678" has 10
            ' characters and is rejected, while "20-12345678-9" has 13 and passes.
            If txtCuit.Text.Length < 11 Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, _
                                   RS_DIALOGO_REQUERIDO_CUIT_MENSAJE, RS_DIALOGO_REQUERIDO_CUIT_DESCRIPCION, _
                                   frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The request goes out only after the terms are accepted.
            If chkAcepto.Checked = False Then
                frmDialogo.Mostrar(RS_DIALOGO_ACEPTO_TITULO, RS_DIALOGO_ACEPTO_LEYENDA, _
                                   RS_DIALOGO_ACEPTO_MENSAJE, RS_DIALOGO_ACEPTO_DESCRIPCION, _
                                   frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The request asks for one month from today; the licence file we send back sets the
            ' real expiry.
            Dim oFechaSinFormato As String = Format(Now, "yyyyMMddHHmmss")
            ' The expiry keeps the date and drops the time. If the next month is shorter, DateAdd
            ' moves the day to that month's last day, so a 31st becomes a 30th.
            Dim oFechaVencimiento As String = Format(DateAdd(DateInterval.Month, 1, Now), "yyyyMMdd")

            ' The same 14-digit timestamp is used in the XML file name and passed as a field, so
            ' the two always match. The name is "02" followed by the timestamp and ".xml" under
            ' VAR_PATH. On failure the form stays open with everything the user typed.
            If objLicencia.fcnCrearFormularioRegistro(txtNombre.Text, txtRazonSocial.Text, txtTelefono.Text, txtCuit.Text, txtMail.Text, _
                                                      txtProvincia.Text, txtPais.Text, If(chkContactar.Checked, "S", "N"), "S", _
                                                      VAR_PATH & "02" & oFechaSinFormato & ".xml", oFechaSinFormato, oFechaVencimiento) Then
                frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_LICENCIA_LEYENDA, _
                                   RS_DIALOGO_LICENCIA_MENSAJE, RS_DIALOGO_LICENCIA_DESCRIPCION, _
                                   frmDialogo.Identificador.iInformacion)
                Me.Close()
            Else
                frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_LICENCIA_LEYENDA, _
                                   RS_DIALOGO_LICENCIA_MENSAJE_ERROR, RS_DIALOGO_LICENCIA_DESCRIPCION_ERROR, _
                                   frmDialogo.Identificador.iError)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnBuscarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarArchivo.Click
        Try
            dlgArchivoLicencia.Title = RS_DIALOGO_LOGIN_ARCHIVO
            ' Cancelling the file dialog leaves everything as it was.
            If dlgArchivoLicencia.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub

            ' The copy keeps the chosen file's name and goes into the program directory.
            Dim oDestino As String = IO.Path.Combine(My.Application.Info.DirectoryPath, IO.Path.GetFileName(dlgArchivoLicencia.FileName))
            ' When the chosen file already is that destination, the copy is skipped because
            ' copying a file onto itself throws. Otherwise an existing file with the same name is
            ' overwritten.
            If IO.Path.GetFullPath(dlgArchivoLicencia.FileName) <> IO.Path.GetFullPath(oDestino) Then
                IO.File.Copy(dlgArchivoLicencia.FileName, oDestino, True)
            End If

            ' After the copy, the form shows the same licence message as a successful send and
            ' then closes.
            frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_LICENCIA_LEYENDA, _
                               RS_DIALOGO_LICENCIA_MENSAJE, RS_DIALOGO_LICENCIA_DESCRIPCION, _
                               frmDialogo.Identificador.iInformacion)
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
