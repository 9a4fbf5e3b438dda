Option Compare Text

''' <summary>
''' First window (My.MyApplication.OnCreateMainForm). The connection is picked from the list kept
''' beside the program in basededatos.xml (a dsBasedeDatos written as XML), the user is checked
''' with cseUsuarios.fcnSQLBuscarAcceso, and the start of mdlInicio runs. Recovering a user, the
''' connection list and the licence (registration request or licence file) open from here.
''' </summary>
Public Class frmLogin

    ''' <summary>
    ''' Only the file name is kept here; fcnArchivoBasedeDatos joins it to the program's own folder,
    ''' so the list is found beside the executable whatever the working directory is.
    ''' </summary>
    Public Const ARCHIVO_BASEDEDATOS As String = "basededatos.xml"

    ''' <summary>
    ''' Holds the connection list read from the XML file. The combo is bound to its basededatos_bsq
    ''' table, so each combo item is a DataRowView over one of its rows.
    ''' </summary>
    Friend dsetBasedeDatos As New dsBasedeDatos
    Private objUsuarios As New cseUsuarios

    Friend Function fcnArchivoBasedeDatos() As String
        Return IO.Path.Combine(My.Application.Info.DirectoryPath, ARCHIVO_BASEDEDATOS)
    End Function

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Text = RS_FRM_LOGIN
            pdmCargarBasesdeDatos()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A missing file leaves the list empty; frmBasedeDatos writes it.
    ''' </summary>
    Friend Sub pdmCargarBasesdeDatos()
        ' Clear comes before ReadXml, so reloading after frmBasedeDatos closes replaces the loaded
        ' rows instead of adding the file's rows to the ones already there.
        dsetBasedeDatos.Clear()
        If IO.File.Exists(fcnArchivoBasedeDatos) Then
            dsetBasedeDatos.ReadXml(fcnArchivoBasedeDatos)
        End If

        ' The binding is set after the read. With no file the table stays empty and SelectedIndex
        ' stays at -1, which fcnConectar then rejects.
        cmbBasedeDatos.DataSource = dsetBasedeDatos.Tables("basededatos_bsq")
        cmbBasedeDatos.DisplayMember = "alias"
        cmbBasedeDatos.ValueMember = "id"
    End Sub

    ''' <summary>
    ''' True when a connection is chosen; it is then set in tblTablasInternas.
    ''' </summary>
    Private Function fcnConectar() As Boolean
        ' An index of -1 means nothing is chosen, which includes the empty-list case. The user
        ' gets the required-field dialog and no connection is attempted.
        If cmbBasedeDatos.SelectedIndex < 0 Then
            frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, _
                               RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, _
                               frmDialogo.Identificador.iInformacion)
            Return False
        End If

        ' SelectedItem is a DataRowView because the combo is bound to a DataTable. Its Row carries
        ' the stored connection entry that is handed on.
        pdmConectarBasedeDatos(CType(cmbBasedeDatos.SelectedItem, DataRowView).Row)
        Return True
    End Function

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim dtAcceso As DataTable

        Try
            ' Both fields are checked before any connection is chosen, so an empty user or
            ' password never starts a lookup.
            If txtUsuario.Text = "" Or txtClave.Text = "" Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, _
                                   RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, _
                                   frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The connection is set before the user lookup, so fcnSQLBuscarAcceso runs against the
            ' database chosen in the combo.
            If fcnConectar() = False Then Exit Sub

            ' No row: wrong user or password, or an inactive user.
            dtAcceso = objUsuarios.fcnSQLBuscarAcceso(txtUsuario.Text, txtClave.Text)
            If dtAcceso.Rows.Count = 0 Then
                frmDialogo.Mostrar(RS_DIALOGO_LOGIN_TITULO, RS_DIALOGO_LOGIN_LEYENDA, _
                                   RS_DIALOGO_LOGIN_MENSAJE, RS_DIALOGO_LOGIN_DESCRIPCION, _
                                   frmDialogo.Identificador.iAcceso)
                Exit Sub
            End If

            ' Session values are stored only after a matching row is found. The id and the PDF key
            ' come from the first row, and the password is kept exactly as typed.
            oUsuarioConectado = txtUsuario.Text
            oIdUsuarioConectado = CInt(dtAcceso.Rows(0)("ID_USUARIO"))
            oPasswordConectado = txtClave.Text
            oPasswordConectado_pdf = dtAcceso.Rows(0)("CLAVE_PDF").ToString
            ' A NULL IMAGEN leaves Nothing, which NetFunciones.fcnBytesImagen accepts.
            If Not IsDBNull(dtAcceso.Rows(0)("FOTO")) Then
                oUsuarioFotoConectado = CType(dtAcceso.Rows(0)("FOTO"), Byte())
            End If

            ' The wait cursor covers the licence check and the session start. Every path,
            ' including the Catch, puts the default cursor back.
            Me.Cursor = Cursors.WaitCursor
            ' The licence file found by fcnBuscarArchivoLicencia is checked first. Only a True
            ' result starts the session and closes the form; otherwise the form stays open with
            ' what was typed.
            If fcnVerificarIngreso(fcnBuscarArchivoLicencia()) Then
                pdmIniciarSesion()
                Me.Cursor = Cursors.Default
                Me.Close()
            Else
                Me.Cursor = Cursors.Default
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnBasedeDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasedeDatos.Click
        Try
            Dim ofrmBasedeDatos As New frmBasedeDatos
            ' The dialog gets the same full path this form reads, so both work on one file.
            ofrmBasedeDatos.oArchivo = fcnArchivoBasedeDatos()
            ofrmBasedeDatos.ShowDialog(Me)
            ' The list is reloaded after the dialog closes, so entries added or changed there show
            ' up in the combo.
            pdmCargarBasesdeDatos()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub lnkRecuperarUsuario_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRecuperarUsuario.LinkClicked
        Try
            ' Recovering a user also needs a chosen connection; without one the dialog is not
            ' opened.
            If fcnConectar() = False Then Exit Sub

            Dim ofrmRecuperarUsuario As New frmRecuperarUsuario
            ' The typed user name is carried over so it need not be typed again.
            ofrmRecuperarUsuario.txtUsuario.Text = txtUsuario.Text
            ofrmRecuperarUsuario.ShowDialog(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub lnkLicencia_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLicencia.LinkClicked
        Try
            Dim ofrmRegistroLicencia As New frmRegistroLicencia
            ofrmRegistroLicencia.ShowDialog(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
