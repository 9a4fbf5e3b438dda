Option Compare Text

''' <summary>
''' Opened from frmLogin once a connection is chosen: finds the user by USUARIO and MAIL
''' (cseRecuperarUsuario.fcnBuscarUsuario) and mails the passwords to that address through
''' CORREOSCUENTAS id 1.
''' </summary>
Public Class frmRecuperarUsuario

    Private objRecuperarUsuario As New cseRecuperarUsuario

    ''' <summary>
    ''' Load points NetBDAdaptador at the connection in oConexionString as a MySql database before
    ''' anything else runs, because btnAceptar_Click hands this adapter to fcnBuscarUsuario for the
    ''' lookup.
    ''' </summary>
    Private Sub frmRecuperarUsuario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = RS_FRM_RECUPERARUSUARIO
        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim dtUsuario As DataTable

        Try
            ' Both fields are required; if either is empty the form shows the required-field
            ' dialog and stops before any query.
            If txtUsuario.Text = "" Or txtMail.Text = "" Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, _
                                   RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, _
                                   frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            dtUsuario = objRecuperarUsuario.fcnBuscarUsuario(txtUsuario.Text, txtMail.Text, NetBDAdaptador)

            ' AndAlso sends mail only when a row was found, and only for the first row. A missing
            ' user and a failed send show the same error dialog, and the form stays open for
            ' another try.
            If dtUsuario.Rows.Count > 0 AndAlso objRecuperarUsuario.fcnEnviarMailRecuperandoUsuario(dtUsuario.Rows(0)) Then
                frmDialogo.Mostrar(RS_DIALOGO_INFORMACION_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                                   RS_DIALOGO_RECUPERARUSUARIO_MENSAJE, RS_DIALOGO_RECUPERARUSUARIO_DESCRIPCION, _
                                   frmDialogo.Identificador.iInformacion)
                ' The form closes only after the mail has gone out.
                Me.Close()
            Else
                frmDialogo.Mostrar(RS_DIALOGO_INFORMACION_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                                   RS_DIALOGO_ERRORRECUPERARUSUARIO_MENSAJE, RS_DIALOGO_ERRORRECUPERARUSUARIO_DESCRIPCION, _
                                   frmDialogo.Identificador.iError)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
