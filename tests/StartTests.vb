''' <summary>
''' The program's start through its own code (run under Xvfb against the iusdb of db/setup.sh):
''' the steps behind the licence check open mdiPrincipal, and the login form refuses a wrong
''' password and stops without a licence file. frmDialogo messages are modal; a timer
''' (cseResponder) reads and closes them.
''' </summary>
Public Class StartTests
    Inherits PruebaPantallas

    <Fact>
    Public Sub IniciarSesion_AbreMdiPrincipalConUsuarioYPropietario()
        ' What frmLogin leaves set before the start goes on: the connection, the user and a
        ' checked licence (here an empty list: no process is granted).
        torrotia.tblTablasInternas.oConexionString = TestDb.ConnectionString
        torrotia.tblTablasInternas.oBaseDatosConectada = "iusdb"
        torrotia.tblTablasInternas.subConectarEnTablasInternas()
        Dim oAcceso As DataRow = New torrotia.cseUsuarios().fcnSQLBuscarAcceso("admin", "admin").Rows(0)
        torrotia.tblTablasInternas.oUsuarioConectado = "admin"
        torrotia.tblTablasInternas.oIdUsuarioConectado = CInt(oAcceso("ID_USUARIO"))
        torrotia.tblTablasInternas.oPasswordConectado_pdf = oAcceso("CLAVE_PDF").ToString
        torrotia.tblTablasInternas.lstTagsLicencia = New List(Of torrotia.cseTagsLicencia)
        torrotia.tblTablasInternas.subtblPropietario()

        Using oDialogos As New cseResponder With {.Respuesta = DialogResult.Cancel}
            torrotia.mdlInicio.pdmIniciarSesion()

            Dim oMdi As Form = Application.OpenForms("mdiPrincipal")
            Try
                Assert.NotNull(oMdi)
                Application.DoEvents()
                Assert.Empty(oDialogos.Mensajes)
                Assert.True(torrotia.tblTablasInternas.dsetParametros.Tables("PAISES").Rows.Count > 0)
                Assert.True(torrotia.tblTablasInternas.dsetParametros.Tables("PARAMETROSGENERALES_BSQ").Rows.Count > 0)

                Dim tssBase As StatusStrip = CType(oMdi.Controls.Find("tssBase", True)(0), StatusStrip)
                Assert.Equal("Usuario: admin", tssBase.Items(1).Text)
                Assert.Equal("Conexión: iusdb", tssBase.Items(2).Text)
                Assert.Equal("Propietario: " & torrotia.tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)("NOMBRE").ToString, _
                             tssBase.Items(3).Text)
            Finally
                If oMdi IsNot Nothing Then oMdi.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Login_RechazaClaveIncorrecta_YSinLicenciaNoInicia()
        ' No main window is left from an earlier test, so the check below sees only this start's.
        Pantallas.pdmCerrarTodo()
        Dim oConexion As New MySql.Data.MySqlClient.MySqlConnectionStringBuilder(TestDb.ConnectionString)
        Dim frm As New torrotia.frmLogin

        Using oDialogos As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Try
                frm.Show()
                ' The connection list of the test DB instead of basededatos.xml.
                Dim tblBases As DataTable = frm.dsetBasedeDatos.Tables("basededatos_bsq")
                tblBases.Clear()
                tblBases.Rows.Add(1, "iusdb", oConexion.Server, oConexion.Database, Nothing, oConexion.UserID, oConexion.Password, "MySql")
                frm.cmbBasedeDatos.SelectedIndex = 0

                frm.txtUsuario.Text = "admin"
                frm.txtClave.Text = "incorrecta"
                frm.btnAceptar.PerformClick()
                Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_LOGIN_MENSAJE}, oDialogos.Mensajes)

                ' The right password passes the login, and no licence file lies beside the program.
                oDialogos.Mensajes.Clear()
                frm.txtClave.Text = "admin"
                frm.btnAceptar.PerformClick()
                Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_LOGIN_ARCHIVO}, oDialogos.Mensajes)
                Assert.Null(Application.OpenForms("mdiPrincipal"))
                Assert.False(frm.IsDisposed)
            Finally
                frm.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Version_345ConEstadosTareasYaCreados_SeActualizaA366()
        ' A database at 3.4.5 whose ESTADOSTAREAS already exists (an earlier run made the tables but
        ' did not write the version): the version check at the start runs the 3.4.5 step again.
        TestDb.fcnEjecutar("UPDATE version SET major = 3, minor = 4, build = 5, revision = 40 WHERE id_version = 1")
        Try
            Assert.True(New torrotia.cseUsuarios().fcnSQLVerificoVersion())
            Assert.Equal(6, CInt(TestDb.fcnEscalar("SELECT minor FROM version WHERE id_version = 1")))
            Assert.Equal(48, CInt(TestDb.fcnEscalar("SELECT revision FROM version WHERE id_version = 1")))
        Finally
            TestDb.fcnEjecutar("UPDATE version SET descripcion = 'Version 4.15.6.156', major = 4, minor = 15, build = 6, revision = 156, " & _
                               "aud_fec_modif = '2024/01/01 00:00:00', aud_usuario_modif = 'instalacion' WHERE id_version = 1")
        End Try
    End Sub

End Class
