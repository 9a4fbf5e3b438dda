''' <summary>
''' The lookup, firm, user, profile, FTP and mail-account screens through their own forms: each test
''' adds a row on the edit tab and saves it, finds it with the search box, edits and saves it, and
''' deletes it (the delete that follows the confirmation dialog), checking the database at each
''' step. Forms are shown (run under Xvfb); buttons are clicked through Control.OnClick.
''' </summary>
Public Class ContactosUsuariosTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' Shows the form before any button is clicked. It returns the form as its own type T, so the
    ''' caller can create it inline with New and still reach that screen's own controls.
    ''' </summary>
    Private Shared Function fcnAbrir(Of T As torrotia.frmABM)(ByVal oForm As T) As T
        oForm.Show()
        Return oForm
    End Function

    ''' <summary>
    ''' Fills the search box's field code and text, then reloads the grid by calling pdmCargarDatos
    ''' through IAbm instead of clicking the search button. The grid then reflects the database at
    ''' the moment of the call, and callers check dgBase.RowCount right after.
    ''' </summary>
    Private Shared Sub pdmBuscar(ByVal oForm As torrotia.frmABM, ByVal oBuscar As NetComponentes.NetTextBoxSearch, ByVal oCampo As String, ByVal oTexto As String)
        oBuscar.CodigoABuscar = oCampo
        oBuscar.oTextBox.Text = oTexto
        CType(oForm, torrotia.IAbm).pdmCargarDatos()
    End Sub

    ''' <summary>
    ''' Assertions compare against Long literals (1L, 0L), so the scalar is converted to Long here;
    ''' otherwise Assert.Equal would compare values of different types.
    ''' </summary>
    Private Shared Function fcnContar(ByVal oSql As String, ByVal ParamArray oValores() As Object) As Long
        Return CLng(TestDb.fcnEscalar(oSql, oValores))
    End Function

    ''' <summary>
    ''' Substring(8) drops the first eight digits of the tick count and keeps the fast-changing
    ''' tail. With ticks 638500000012345678, for example, "PRUEBA" becomes "PRUEBA 0012345678", a
    ''' value that earlier runs are unlikely to have left in the table.
    ''' </summary>
    Private Shared Function fcnUnico(ByVal oPrefijo As String) As String
        Return oPrefijo & " " & DateTime.Now.Ticks.ToString.Substring(8)
    End Function

    ''' <summary>
    ''' The common path of a one-table screen: agregar / guardar, buscar, editar / guardar, eliminar.
    ''' </summary>
    Private Shared Sub pdmRecorrer(ByVal oForm As torrotia.frmABM, ByVal oBuscar As NetComponentes.NetTextBoxSearch,
                                   ByVal oTabla As String, ByVal oCampo As String, ByVal oTexto As NetComponentes.NetTextBox,
                                   ByVal oLlenar As Action, ByVal oEliminar As Action)
        ' Generated once per run, so every count below can only match rows this run wrote.
        Dim oValor As String = fcnUnico("PRUEBA")
        ' The table and column names come from the test methods; only the value is passed as the
        ' @p0 parameter, reused for the original and the edited text.
        Dim oSql As String = "SELECT COUNT(*) FROM " & oTabla & " WHERE " & oCampo & " = @p0"
        Try
            ' Add path: Agregar opens an empty record, the field under test gets the unique value,
            ' and oLlenar fills the screen's other required fields before Guardar.
            pdmClick(oForm.btnAgregar)
            oTexto.Text = oValor
            oLlenar()
            pdmClick(oForm.btnGuardar)
            Assert.Equal(1L, fcnContar(oSql, oValor))

            ' The search must narrow the grid to exactly the saved row; a count other than 1 means
            ' the filter or the save is off.
            pdmBuscar(oForm, oBuscar, oCampo, oValor)
            Assert.Equal(1, oForm.dgBase.RowCount)

            ' Editing renames the value. The old value's count dropping to 0 while the new one's
            ' is 1 shows the row was updated, not inserted a second time.
            pdmClick(oForm.btnEditar)
            oTexto.Text = oValor & " B"
            pdmClick(oForm.btnGuardar)
            Assert.Equal(0L, fcnContar(oSql, oValor))
            Assert.Equal(1L, fcnContar(oSql, oValor & " B"))

            ' Searching again makes the edited row the grid's only and current row. oEliminar acts
            ' on that selection (the FTP and mail variants read dgBase.CurrentRow).
            pdmBuscar(oForm, oBuscar, oCampo, oValor & " B")
            Assert.Equal(1, oForm.dgBase.RowCount)
            oEliminar()
            Assert.Equal(0L, fcnContar(oSql, oValor & " B"))
            ' The deleted row must also leave the grid, not just the table.
            Assert.Equal(0, oForm.dgBase.RowCount)
        Finally
            ' Runs even when an assertion fails, so a broken test still closes and disposes its
            ' form.
            pdmCerrar(oForm)
            oForm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TiposDocumentos_AgregaBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmTiposDocumentos)
        ' Only the abbreviation is needed besides the description; deleting is the form's own
        ' pdmEliminarRegistro.
        pdmRecorrer(oForm, oForm.txtBuscar, "tiposdocumentos", "DESCRIPCION", oForm.txtDescripcion,
                    Sub() oForm.txtAbreviatura.Text = "TST", AddressOf oForm.pdmEliminarRegistro)
    End Sub

    <Fact>
    Public Sub Paises_AgregaBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmPaises)
        pdmRecorrer(oForm, oForm.txtBuscar, "paises", "DESCRIPCION", oForm.txtDescripcion,
                    Sub() oForm.chkActivo.Checked = True, AddressOf oForm.pdmEliminarRegistro)
    End Sub

    <Fact>
    Public Sub Provincias_AgregaBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmProvincias)
        ' SelectedIndex 0 picks the first listed country, so at least one country must exist in
        ' the database.
        pdmRecorrer(oForm, oForm.txtBuscar, "provincias", "DESCRIPCION", oForm.txtDescripcion,
                    Sub() oForm.boxPaises.SelectedIndex = 0, AddressOf oForm.pdmEliminarRegistro)
    End Sub

    <Fact>
    Public Sub Profesiones_AgregaBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmProfesiones)
        pdmRecorrer(oForm, oForm.txtBuscar, "profesiones", "DESCRIPCION", oForm.txtDescripcion,
                    Sub() oForm.chkActivo.Checked = True, AddressOf oForm.pdmEliminarRegistro)
    End Sub

    <Fact>
    Public Sub RelacionesLaborales_AgregaBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmRelacionesLaborales)
        pdmRecorrer(oForm, oForm.txtBuscar, "relacioneslaborales", "DESCRIPCION", oForm.txtDescripcion,
                    Sub() oForm.chkActivo.Checked = True, AddressOf oForm.pdmEliminarRegistro)
    End Sub

    <Fact>
    Public Sub Propietario_AgregaBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmPropietario)
        ' The owner screen is keyed by NOMBRE rather than DESCRIPCION, and oLlenar fills the
        ' address, CUIT, province and start date.
        pdmRecorrer(oForm, oForm.txtBuscar, "propietario", "NOMBRE", oForm.txtNombre,
                    Sub()
                        oForm.txtDireccion.Text = "CALLE 123"
                        oForm.txtCodigoPostal.Text = "5000"
                        oForm.txtLocalidad.Text = "CENTRO"
                        oForm.txtCuit.Text = "20111111112"
                        oForm.boxProvincias.SelectedIndex = 0
                        oForm.timeFechaInicioActividades.Value = New Date(2020, 3, 1)
                    End Sub, AddressOf oForm.pdmEliminarRegistro)
        ' Saving reloaded the table invoicing and the status strip read; the first owner is still first.
        Assert.True(torrotia.tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub Ftp_AgregaConClaveBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmFtp)
        ' The delete action checks the stored password before deleting, while the row is still
        ' current in the grid.
        pdmRecorrer(oForm, oForm.txtBuscar, "ftp", "DESCRIPCION", oForm.txtDescripcion,
                    Sub()
                        oForm.txtDireccion.Text = "ftp://127.0.0.1:2121/"
                        oForm.txtUsuario.Text = "anonymous"
                        oForm.txtClave.Text = "secreta"
                    End Sub,
                    Sub()
                        ' cseFtp reads the stored password back (it decrypts it before connecting).
                        Dim oFila As DataRow = New torrotia.cseFtp().fcnDatosFTP(CInt(oForm.dgBase.CurrentRow.Cells("ID_FTP").Value)).Rows(0)
                        ' The CLAVE column from fcnDatosFTP must turn back into the typed text
                        ' through NetEncryptador. The two sides must therefore agree on the stored
                        ' form of the password.
                        Assert.Equal("secreta", New NetComponentes.NetEncryptador().DesEncriptarCadena(oFila("CLAVE").ToString))
                        oForm.pdmEliminarRegistro()
                    End Sub)
    End Sub

    <Fact>
    Public Sub CorreosCuentas_AgregaConClaveBuscaEditaYElimina()
        TestDb.Preparar()
        Dim oForm = fcnAbrir(New torrotia.frmCorreosCuentas)
        pdmRecorrer(oForm, oForm.txtBuscar, "correoscuentas", "DESCRIPCION", oForm.txtDescripcion,
                    Sub()
                        ' Assumes a user with id 1 is listed in the combo.
                        oForm.boxUsuarios.SelectedValue = 1
                        oForm.txtDireccion.Text = "prueba@localhost"
                        oForm.txtSmtp.Text = "127.0.0.1"
                        oForm.txtPuerto.Text = "2525"
                        oForm.txtPassword.Text = "clavecorreo"
                        oForm.chkActivo.Checked = True
                    End Sub,
                    Sub()
                        ' The mail code reads the account, password decrypted, through cseCorreosCuentas.
                        Dim oId As Integer = CInt(oForm.dgBase.CurrentRow.Cells("ID_CORREOCUENTA").Value)
                        ' First throws if the account is missing from fcnBuscarCorreosCuentas,
                        ' failing the test before the password is compared.
                        Dim oFila As DataRow = New torrotia.cseCorreosCuentas().fcnBuscarCorreosCuentas().Select("ID_CORREOCUENTA = " & oId).First
                        Assert.Equal("clavecorreo", oFila("PASSWORD").ToString)
                        oForm.pdmEliminarRegistro()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Usuarios_UsuarioNuevoIngresaConSuClaveYTieneLosProcesosDeSuPerfil()
        TestDb.Preparar()
        ' frmUsuariosPerfiles writes into the default instance, as from mdiPrincipal.
        Dim oForm = fcnAbrir(torrotia.My.MyProject.Forms.frmUsuarios)
        ' Spaces are removed so the login name is one word, e.g. "prueba0012345678".
        Dim oUsuario As String = fcnUnico("prueba").Replace(" ", "")
        Try
            pdmClick(oForm.btnAgregar)
            oForm.txtUsuario.Text = oUsuario
            oForm.txtNombreApellido.Text = "USUARIO DE PRUEBA"
            oForm.chkActivo.Checked = True
            oForm.txtClave.Text = "clave123"
            oForm.txtClavePDF.Text = "pdf123"
            ' An 8×8 bitmap gives the user a photo, checked below as a non-null FOTO column.
            oForm.picFoto.Image = New Bitmap(8, 8)

            ' The profile dialog is set to add a row (oInsertaFila, oABM "A", index 0) before it
            ' is shown. Its Guardar adds one ACCPERMISOS row to the user form's dataset in memory,
            ' before the user itself is saved.
            Dim oPerfil As New torrotia.frmUsuariosPerfiles
            oPerfil.oInsertaFila = True
            oPerfil.oABM = "A"
            oPerfil.oIndice = 0
            oPerfil.Show()
            oPerfil.boxPerfiles.SelectedValue = 1
            pdmClick(oPerfil.btnGuardar)
            Assert.Equal(1, oForm.DsFormUsuarios.Tables("ACCPERMISOS").Rows.Count)

            ' Saving writes the user and the pending permission row together.
            pdmClick(oForm.btnGuardar)

            ' The login's own check.
            Dim oAcceso As DataTable = New torrotia.cseUsuarios().fcnSQLBuscarAcceso(oUsuario, "clave123")
            ' The right password finds exactly one row and the wrong one finds none, so
            ' fcnSQLBuscarAcceso checks the password as well as the name.
            Assert.Equal(1, oAcceso.Rows.Count)
            Assert.False(IsDBNull(oAcceso.Rows(0)("FOTO")))
            Assert.Equal(0, New torrotia.cseUsuarios().fcnSQLBuscarAcceso(oUsuario, "otra").Rows.Count)
            ' The new id drives the NetPermisos check and the cleanup check of accpermisos at the
            ' end.
            Dim oId As Integer = CInt(oAcceso.Rows(0)("ID_USUARIO"))

            ' NetPermisos gives the user the processes of profile 1 and nothing else.
            Using oPrueba As New Form, oPanel As New Panel, oPermitido As New NetComponentes.NetButton, oNegado As New NetComponentes.NetButton, oPermisos As New NetComponentes.NetPermisos
                ' One button names a process of profile 1 and the other a process name no profile
                ' has. Both sit inside a panel, so BuscarAcceso must reach nested controls.
                oPermitido.PermisoIdentificador = NetComponentes.NetButton.Identificador.tdiProceso
                oPermitido.ProcesoNombre = torrotia.RS_PROCESO_FRMUSUARIOS_ABM
                oNegado.PermisoIdentificador = NetComponentes.NetButton.Identificador.tdiProceso
                oNegado.ProcesoNombre = "proceso.inexistente"
                oPanel.Controls.Add(oPermitido)
                oPanel.Controls.Add(oNegado)
                oPrueba.Controls.Add(oPanel)
                ' NetPermisos reads the test database through its own adapter, set here to the
                ' MySql type.
                oPermisos.NetBDAdaptador.StringConexion = TestDb.ConnectionString
                oPermisos.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
                oPermisos.BuscarAcceso(oPrueba, oId)
                Assert.False(oPermitido.Bloqueado)
                Assert.True(oNegado.Bloqueado)
            End Using

            ' Searching by USUARIO makes the new user the grid's current row before Editar.
            pdmBuscar(oForm, oForm.txtBuscar, "USUARIO", oUsuario)
            Assert.Equal(1, oForm.dgBase.RowCount)
            pdmClick(oForm.btnEditar)
            oForm.txtNombreApellido.Text = "USUARIO EDITADO"
            pdmClick(oForm.btnGuardar)
            Assert.Equal(1L, fcnContar("SELECT COUNT(*) FROM accusuarios WHERE usuario = @p0 AND nombre_apellido = 'USUARIO EDITADO'", oUsuario))
            ' A blank password on edit keeps the stored one.
            Assert.Equal(1, New torrotia.cseUsuarios().fcnSQLBuscarAcceso(oUsuario, "clave123").Rows.Count)

            ' Searched again so pdmEliminarRegistro acts on this user.
            pdmBuscar(oForm, oForm.txtBuscar, "USUARIO", oUsuario)
            oForm.pdmEliminarRegistro()
            Assert.Equal(0L, fcnContar("SELECT COUNT(*) FROM accusuarios WHERE usuario = @p0", oUsuario))
            ' Deleting the user must also remove its permission rows.
            Assert.Equal(0L, fcnContar("SELECT COUNT(*) FROM accpermisos WHERE id_usuario = @p0", oId))
        Finally
            pdmCerrar(oForm)
        End Try
    End Sub

    <Fact>
    Public Sub Usuarios_ListaAdminYUnUsuarioNuevoSinFoto()
        ' No photo is ever set for this user, unlike the test above.
        Dim oUsuario As String = fcnUnico("sinfoto").Replace(" ", "")
        Using oDialogos As New cseResponder
            Try
                ' Accesos > Usuarios, from the main window after the login.
                fcnIniciarSesion().UsuariosToolStripMenuItem.PerformClick()
                Dim oForm As torrotia.frmUsuarios = torrotia.My.MyProject.Forms.frmUsuarios
                pdmClick(oForm.btnAgregar)
                oForm.txtUsuario.Text = oUsuario
                oForm.txtNombreApellido.Text = "USUARIO SIN FOTO"
                pdmClick(oForm.btnGuardar)
                ' A search that lists everyone, admin (no photo either) too; painting the grid sizes its columns from every cell.
                pdmBuscar(oForm, oForm.txtBuscar, "USUARIO", "")
                ' Refresh and DoEvents force the grid to paint now. Any error from a row without a
                ' photo then shows up as a dialog that oDialogos records.
                oForm.dgBase.Refresh()
                Application.DoEvents()
                Assert.Empty(oDialogos.Mensajes)
                Dim lstUsuarios = oForm.dgBase.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("USUARIO").Value.ToString).ToList
                Assert.Contains("admin", lstUsuarios)
                Assert.Contains(oUsuario, lstUsuarios)
            Finally
                ' Forms are closed before the row is deleted, so no open screen still holds the
                ' user.
                pdmCerrarTodo()
                TestDb.fcnEscalar("DELETE FROM accusuarios WHERE usuario = @p0", oUsuario)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Perfiles_AgregaPerfilConUnProcesoYLoElimina()
        TestDb.Preparar()
        ' frmUsuariosPerfilesProcesosAgregar writes into the default instance, as from mdiPrincipal.
        Dim oForm = fcnAbrir(torrotia.My.MyProject.Forms.frmUsuariosPerfilesProcesos)
        Dim oPerfil As String = fcnUnico("PERFIL")
        ' Counts profile–process links by both descriptions. It finds the row only while the link
        ' exists and the profile carries the given name.
        Dim oSql As String = "SELECT COUNT(*) FROM accperpro pp JOIN accperfiles p ON p.id_perfil = pp.id_perfil " &
                             "JOIN accprocesos pr ON pr.id_proceso = pp.id_proceso WHERE p.descripcion = @p0 AND pr.descripcion = @p1"
        Try
            pdmClick(oForm.btnAgregar)
            oForm.txtDescripcion.Text = oPerfil

            ' The process dialog is opened in add mode like the profile dialog above. Its search
            ' by description followed by Guardar adds one ACCPERPRO row to the profile form's
            ' dataset.
            Dim oAgregar As New torrotia.frmUsuariosPerfilesProcesosAgregar
            oAgregar.oInsertaFila = True
            oAgregar.oABM = "A"
            oAgregar.oIndice = 0
            oAgregar.Show()
            oAgregar.txtBuscar.CodigoABuscar = "DESCRIPCION"
            oAgregar.txtBuscar.oTextBox.Text = torrotia.RS_PROCESO_FRMPAISES_ABM
            pdmClick(oAgregar.txtBuscar.oButton)
            pdmClick(oAgregar.btnGuardar)
            Assert.Equal(1, oForm.dsFormPerfiles.Tables("ACCPERPRO").Rows.Count)

            ' Saving writes the profile and its pending link.
            pdmClick(oForm.btnGuardar)
            Assert.Equal(1L, fcnContar(oSql, oPerfil, torrotia.RS_PROCESO_FRMPAISES_ABM))

            pdmBuscar(oForm, oForm.txtBuscar, "DESCRIPCION", oPerfil)
            Assert.Equal(1, oForm.dgBase.RowCount)
            pdmClick(oForm.btnEditar)
            oForm.txtDescripcion.Text = oPerfil & " B"
            pdmClick(oForm.btnGuardar)
            ' After the rename the join still finds the link under the new name, so editing kept
            ' the profile's processes.
            Assert.Equal(1L, fcnContar(oSql, oPerfil & " B", torrotia.RS_PROCESO_FRMPAISES_ABM))

            pdmBuscar(oForm, oForm.txtBuscar, "DESCRIPCION", oPerfil & " B")
            ' Deleting the profile must remove both the profile row and its links.
            oForm.pdmEliminarRegistro()
            Assert.Equal(0L, fcnContar("SELECT COUNT(*) FROM accperfiles WHERE descripcion = @p0", oPerfil & " B"))
            Assert.Equal(0L, fcnContar(oSql, oPerfil & " B", torrotia.RS_PROCESO_FRMPAISES_ABM))
        Finally
            pdmCerrar(oForm)
        End Try
    End Sub

End Class
