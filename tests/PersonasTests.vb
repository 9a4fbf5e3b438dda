''' <summary>
''' Personas opened from mdiPrincipal's Personas button, run under Xvfb against the iusdb
''' of db/setup.sh: a person with personal, location, work and category data and an attachment is
''' saved, found, edited and deleted; a wrong CUIT is refused; the person's cases are listed and one
''' opens in frmExpedientes. frmDialogo and frmPersonasAdjuntos are modal; a timer (cseResponder)
''' answers them.
''' </summary>
Public Class PersonasTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' Reflection reaches Control's protected On... raisers by name; the call passes
    ''' EventArgs.Empty as the one argument, so only raisers with a single EventArgs parameter fit,
    ''' and a misspelled name makes GetMethod return Nothing and the call fail.
    ''' </summary>
    Private Shared Sub pdmLlamar(ByVal oControl As Object, ByVal oMetodo As String)
        pdmInvocar(oControl, GetType(Control), oMetodo, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Starts the session as frmLogin leaves it (connection, user, checked licence with no
    ''' process) and clicks Personas in mdiPrincipal's navigation pane.
    ''' </summary>
    Private Shared Function fcnAbrirPersonas() As torrotia.frmPersonas
        ' fcnIniciarSesion runs the whole post-login start, so every test here gets a fresh
        ' mdiPrincipal and, through its Personas button, the default frmPersonas instance that
        ' pdmCerrarTodo drops afterwards.
        pdmLlamar(fcnIniciarSesion().btnPersonas, "OnClick")
        Dim frm As torrotia.frmPersonas = torrotia.My.MyProject.Forms.frmPersonas
        ' The form's tab is looked up by the key "frmPersonas" in mdiPrincipal's tab control,
        ' which shows the click opened the form inside the main window and not on its own.
        Assert.True(torrotia.My.MyProject.Forms.mdiPrincipal.Tabs.TabPages.ContainsKey("frmPersonas"))
        Return frm
    End Function

    Private Shared Sub pdmBuscar(ByVal frm As torrotia.frmPersonas, ByVal oTexto As String)
        ' The search is set to the NOMBRE field and the text is put straight into the inner text
        ' box; pdmCargarDatos then reloads the grid without going through the search box's own
        ' events.
        frm.txtBuscar.CodigoABuscar = "NOMBRE"
        frm.txtBuscar.oTextBox.Text = oTexto
        frm.pdmCargarDatos()
    End Sub

    <Fact>
    Public Sub Persona_AltaConAdjunto_BusquedaEdicionYBaja()
        ' Now.Ticks has about 18 digits, so Substring(8) keeps the last 10 or so, and each run
        ' gets a name no earlier run left in the database.
        Dim oNombre As String = "PRUEBA16 " & Now.Ticks.ToString.Substring(8)
        Dim oArchivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "adjunto16_" & Now.Ticks.ToString & ".txt")
        IO.File.WriteAllText(oArchivo, "contrato")
        Using oDialogos As New cseResponder
            Try
                Dim frm As torrotia.frmPersonas = fcnAbrirPersonas()
                pdmBuscar(frm, oNombre)
                ' No row before the add means the name is new, so the single rows counted later
                ' can only be this test's person.
                Assert.Equal(0, frm.dgBase.RowCount)

                ' From here the form is in add mode; if an assertion fails, pdmCerrarTodo clears
                ' that mode so the form's Closing asks nothing.
                pdmLlamar(frm.btnAgregar, "OnClick")
                ' Personal
                frm.txtNombre.Text = oNombre
                frm.boxTiposDocumentos.SelectedValue = 96
                frm.txtNumeroDocumento.Text = "30111222"
                frm.boxPaises.SelectedIndex = 0
                frm.boxSexo.Text = "F"
                frm.boxTiposPersonas.SelectedValue = "F"
                frm.timeFechaNacimiento.Value = New Date(1980, 3, 7)
                frm.txtMail.Text = "prueba16@ejemplo.com"
                ' Ubicación
                frm.txtDireccion.Text = "SAN MARTIN 100"
                frm.txtCodigoPostal.Text = "5000"
                frm.txtLocalidad.Text = "CENTRO"
                frm.txtCiudad.Text = "CORDOBA"
                frm.boxProvincias.SelectedIndex = 0
                ' Laboral y categoría (responsable monotributo)
                frm.txtEmpresa.Text = "EMPRESA 16"
                frm.txtEmpresaCuit.Text = "20123456786"
                frm.txtMatriculaProfesional.Text = "MP 16"
                ' FindStringExact returns -1 when the text is missing, which leaves nothing
                ' selected and makes the check on id_tiporesponsable below fail.
                frm.boxTiposResponsables.SelectedIndex = frm.boxTiposResponsables.FindStringExact("RESPONSABLE MONOTRIBUTO")
                ' Adjunto
                frm.tabdatos.SelectedTab = frm.tbAdjunto
                ' The action is registered before the click because frmPersonasAdjuntos is modal:
                ' the click does not return until that window closes, and only the timer's tick
                ' can fill it in and press Guardar.
                oDialogos.pdmAlAbrir(GetType(torrotia.frmPersonasAdjuntos), Sub(f)
                                                                                 Dim d As torrotia.frmPersonasAdjuntos = CType(f, torrotia.frmPersonasAdjuntos)
                                                                                 d.txtDescripcion.Text = "CONTRATO"
                                                                                 d.txtPathArchivo.oTextBox.Text = oArchivo
                                                                                 d.btnGuardar.PerformClick()
                                                                             End Sub)
                ' Returns once the modal window has closed; the attachment so far is only a row in
                ' the form's DataSet, not in the database.
                frm.agregar.PerformClick()
                Assert.Equal(1, frm.dsFormPersonas.Tables("DATOSADJUNTOS").Rows.Count)

                pdmLlamar(frm.btnGuardar, "OnClick")
                ' The row is found by its unique name, and that id then scopes each later query to
                ' this person.
                Dim oId As Object = fcnEscalar("SELECT id_persona FROM datospersonales WHERE nombre = @p0", oNombre)
                Assert.NotNull(oId)
                Assert.Equal("CORDOBA", fcnEscalar("SELECT ciudad FROM datospersonales WHERE id_persona = @p0", oId).ToString)
                Assert.Equal("20123456786", fcnEscalar("SELECT cuit FROM datoslaborales WHERE id_persona = @p0", oId).ToString)
                ' The stored id must be 6, the value this test expects for the entry chosen by its
                ' text above.
                Assert.Equal(6, CInt(fcnEscalar("SELECT id_tiporesponsable FROM datoslaborales WHERE id_persona = @p0", oId)))
                Assert.Equal("CONTRATO", fcnEscalar("SELECT descripcion FROM datosadjuntos WHERE id_persona = @p0", oId).ToString)
                ' The folder path and the file name are joined with no separator, so the check
                ' passes only if the attachment was copied into the person's folder under its own
                ' file name.
                Assert.True(IO.File.Exists(New torrotia.cseParametros().fcnCarpetaPersona(CLng(oId)) & IO.Path.GetFileName(oArchivo)))
                ' The save searched again: the new person is in the grid.
                Assert.Equal(1, frm.dgBase.RowCount)

                pdmBuscar(frm, oNombre)
                Assert.Equal(1, frm.dgBase.RowCount)
                pdmLlamar(frm.btnEditar, "OnClick")
                Assert.Equal(oNombre, frm.txtNombre.Text)
                Assert.Equal("20123456786", frm.txtEmpresaCuit.Text)
                Assert.Equal(1, frm.dsFormPersonas.Tables("DATOSADJUNTOS").Rows.Count)
                frm.txtNombre.Text = oNombre & " EDITADO"
                frm.txtRegimen.Text = "GENERAL"
                ' Eliminar marks the stored attachment "B"; the save deletes it.
                frm.tabdatos.SelectedTab = frm.tbAdjunto
                ' Setting CurrentCell selects the row that Eliminar acts on.
                frm.dgAdjuntos.CurrentCell = frm.dgAdjuntos.Rows(0).Cells("DESCRIPCION")
                frm.eliminar.PerformClick()
                Assert.Equal("B", frm.dsFormPersonas.Tables("DATOSADJUNTOS").Rows(0)("ABM").ToString)
                pdmLlamar(frm.btnGuardar, "OnClick")
                Assert.Equal("GENERAL", fcnEscalar("SELECT regimen FROM datoslaborales WHERE id_persona = @p0", oId).ToString)
                ' The row marked B is gone from datosadjuntos once the edit is saved, not before.
                Assert.Equal(0L, CLng(fcnEscalar("SELECT COUNT(*) FROM datosadjuntos WHERE id_persona = @p0", oId)))
                pdmBuscar(frm, oNombre & " EDITADO")
                Assert.Equal(1, frm.dgBase.RowCount)

                ' The deletion asks its question in a frmDialogo; cseResponder answers with its
                ' default OK, so the person is deleted.
                pdmLlamar(frm.btnEliminar, "OnClick")
                Assert.Equal(0, frm.dgBase.RowCount)
                ' The table names are fixed literals joined into the SQL, since a parameter cannot
                ' name a table; only the id is bound.
                For Each oTabla As String In New String() {"personas", "datospersonales", "datoslaborales", "datosadjuntos"}
                    Assert.Equal(0L, CLng(fcnEscalar("SELECT COUNT(*) FROM " & oTabla & " WHERE id_persona = @p0", oId)))
                Next
                ' Only frmDialogo texts are collected, in the order shown: the two saves, then the
                ' deletion question; frmPersonasAdjuntos adds nothing unless its action fails.
                Assert.Equal(New String() {"Cambios guardados", "Cambios guardados", torrotia.mdlRecursosString.RS_DIALOGO_PREGUNTA_MENSAJE}, oDialogos.Mensajes)
            Finally
                ' Runs inside the Using, while the timer still answers any dialog that closing
                ' raises; the base class's Dispose closes everything again afterwards.
                pdmCerrarTodo()
                IO.File.Delete(oArchivo)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Cuit_IncorrectoRechazadoConElMensaje()
        Using oDialogos As New cseResponder
            Try
                Dim frm As torrotia.frmPersonas = fcnAbrirPersonas()
                pdmLlamar(frm.btnAgregar, "OnClick")
                frm.tabdatos.SelectedTab = frm.tbLaboral

                ' Leaving the box raises Validated: the check digit of 20123456789 is wrong.
                frm.txtEmpresaCuit.Text = "20123456789"
                ' With no focus change in the test, OnValidated is raised directly, as leaving the
                ' box would do.
                pdmLlamar(frm.txtEmpresaCuit, "OnValidated")
                ' Under the CUIT mod-11 rule, weights 5,4,3,2,7,6,5,4,3,2 on 2012345678 give 148;
                ' 148 mod 11 = 5 and 11 − 5 = 6, so 6 is the valid last digit and 9 is refused.
                Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_CUIT_DESCRIPCION}, oDialogos.Mensajes)
                Assert.Equal("", frm.txtEmpresaCuit.Text)

                frm.txtEmpresaCuit.Text = "20123456786"
                pdmLlamar(frm.txtEmpresaCuit, "OnValidated")
                ' Still one message: a valid CUIT raises no dialog and the text is kept.
                Assert.Equal(1, oDialogos.Mensajes.Count)
                Assert.Equal("20123456786", frm.txtEmpresaCuit.Text)
            Finally
                pdmCerrarTodo()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Expedientes_DeLaPersonaSeListanYUnoAbreEnFrmExpedientes()
        Dim oNombre As String = "PRUEBA16 EXP " & Now.Ticks.ToString.Substring(8)
        Dim oAutos As String = "AUTOS " & oNombre
        TestDb.Preparar()
        ' The person, a case and the person as a party of it.
        Dim oIdPersona As Object = fcnEscalar("INSERT INTO personas (es_cliente) VALUES ('S'); SELECT LAST_INSERT_ID()")
        fcnEscalar("INSERT INTO datospersonales (id_persona, nombre, id_pais, id_tipodocumento, nrodocumento, sexo, tipopersona) VALUES (@p0, @p1, 1, 96, '1', 'M', 'F')", oIdPersona, oNombre)
        fcnEscalar("INSERT INTO datoslaborales (id_persona, id_tiporesponsable) VALUES (@p0, 5)", oIdPersona)
        Dim oIdExpediente As Object = fcnEscalar("INSERT INTO expedientes (autos, fecha_inicio, id_usuario) VALUES (@p0, '2024-05-02', 1); SELECT LAST_INSERT_ID()", oAutos)
        ' A party type with a name of this test's own, so the tree's top node can be checked by
        ' its exact text.
        Dim oIdTipoParte As Object = fcnEscalar("INSERT INTO tipospartes (descripcion, activo) VALUES ('ACTOR16', 'S'); SELECT LAST_INSERT_ID()")
        fcnEscalar("INSERT INTO expedientespartes (id_expediente, id_persona, id_tipoparte) VALUES (@p0, @p1, @p2)", oIdExpediente, oIdPersona, oIdTipoParte)

        Using oDialogos As New cseResponder
            Try
                Dim frm As torrotia.frmPersonas = fcnAbrirPersonas()
                pdmBuscar(frm, oNombre)
                Assert.Equal(1, frm.dgBase.RowCount)
                ' The edit tab and then the cases tab are selected before the tree is read, and
                ' DoEvents lets the queued messages from those changes run.
                frm.tabResultado.SelectedTab = frm.tbEdicion
                frm.tabdatos.SelectedTab = frm.tbExpedientes
                Application.DoEvents()

                ' Listed under the party type, with the case title.
                Assert.Equal(1, frm.dsFormPersonas.Tables("EXPEDIENTESPERSONAS").Rows.Count)
                Assert.Equal("ACTOR16", frm.devExpedientes.Nodes(0).Text)
                Assert.Contains(oAutos, frm.devExpedientes.Nodes(0).Nodes(0).Text)
                Assert.Empty(oDialogos.Mensajes)

                ' The user selects the case's node (late bound, as frmPersonas reads it).
                Dim oArbol As Object = frm.devExpedientes
                oArbol.SelectedNode = frm.devExpedientes.Nodes(0).Nodes(0)
                frm.buscarexpediente.PerformClick()
                Application.DoEvents()
                Dim oMdi As torrotia.mdiPrincipal = torrotia.My.MyProject.Forms.mdiPrincipal
                Assert.True(oMdi.Tabs.TabPages.ContainsKey("frmExpedientes"))
                Dim frmExp As torrotia.frmExpedientes = torrotia.My.MyProject.Forms.frmExpedientes
                ' The case opens as the current row of frmExpedientes' grid, and the edit tab is
                ' selected.
                Assert.Equal(CInt(oIdExpediente), CInt(frmExp.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value))
                Assert.Same(frmExp.tbEdicion, frmExp.tabResultado.SelectedTab)
            Finally
                pdmCerrarTodo()
                ' Rows that point at a parent are deleted before it: the parties before the case
                ' and its party type, the person's data before the person.
                fcnEscalar("DELETE FROM expedientespartes WHERE id_expediente = @p0", oIdExpediente)
                fcnEscalar("DELETE FROM expedientes WHERE id_expediente = @p0", oIdExpediente)
                fcnEscalar("DELETE FROM tipospartes WHERE id_tipoparte = @p0", oIdTipoParte)
                fcnEscalar("DELETE FROM datoslaborales WHERE id_persona = @p0", oIdPersona)
                fcnEscalar("DELETE FROM datospersonales WHERE id_persona = @p0", oIdPersona)
                fcnEscalar("DELETE FROM personas WHERE id_persona = @p0", oIdPersona)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Adjunto_BajaRechazadaPorOtroUsuario_ConservaSuArchivo()
        Dim oNombre As String = "PRUEBA16 ADJ " & Now.Ticks.ToString.Substring(8)
        Dim oArchivo As String = "contrato16_" & Now.Ticks.ToString & ".txt"
        TestDb.Preparar()
        ' A stored person with an attachment.
        Dim oIdPersona As Long = fcnEjecutar("INSERT INTO personas (es_cliente, aud_fec_modif) VALUES ('S', NOW())")
        fcnEscalar("INSERT INTO datospersonales (id_persona, nombre, id_pais, id_tipodocumento, nrodocumento, sexo, tipopersona) VALUES (@p0, @p1, 1, 96, '1', 'M', 'F')", oIdPersona, oNombre)
        fcnEscalar("INSERT INTO datoslaborales (id_persona, id_tiporesponsable) VALUES (@p0, 5)", oIdPersona)
        fcnEscalar("INSERT INTO datosadjuntos (id_persona, descripcion, path_archivo) VALUES (@p0, 'CONTRATO', @p1)", oIdPersona, oArchivo)
        Dim oRuta As String = Nothing

        Using oDialogos As New cseResponder
            Try
                Dim frm As torrotia.frmPersonas = fcnAbrirPersonas()
                ' The file is written in the person's folder under the stored path_archivo, so the
                ' test can show the rejected save keeps it.
                oRuta = New torrotia.cseParametros().fcnCarpetaPersona(oIdPersona) & oArchivo
                IO.File.WriteAllText(oRuta, "contrato")
                pdmBuscar(frm, oNombre)
                pdmLlamar(frm.btnEditar, "OnClick")
                frm.tabdatos.SelectedTab = frm.tbAdjunto
                frm.dgAdjuntos.CurrentCell = frm.dgAdjuntos.Rows(0).Cells("DESCRIPCION")
                frm.eliminar.PerformClick()
                ' Another user saves the person meanwhile, so this save is rolled back.
                fcnEscalar("UPDATE personas SET aud_fec_modif = DATE_ADD(aud_fec_modif, INTERVAL 1 MINUTE) WHERE id_persona = @p0", oIdPersona)
                pdmLlamar(frm.btnGuardar, "OnClick")

                ' The only message is the rejection; no "Cambios guardados" follows, so the save
                ' did not go through.
                Assert.Equal(New String() {"Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda."}, oDialogos.Mensajes)
                Assert.Equal(1L, CLng(fcnEscalar("SELECT COUNT(*) FROM datosadjuntos WHERE id_persona = @p0", oIdPersona)))
                ' Both the row and the file outlive the rolled-back deletion.
                Assert.True(IO.File.Exists(oRuta))
            Finally
                pdmCerrarTodo()
                ' oRuta stays Nothing if the test failed before the file was written, so no delete
                ' is tried then.
                If oRuta IsNot Nothing Then IO.File.Delete(oRuta)
                fcnEscalar("DELETE FROM datosadjuntos WHERE id_persona = @p0", oIdPersona)
                fcnEscalar("DELETE FROM datoslaborales WHERE id_persona = @p0", oIdPersona)
                fcnEscalar("DELETE FROM datospersonales WHERE id_persona = @p0", oIdPersona)
                fcnEscalar("DELETE FROM personas WHERE id_persona = @p0", oIdPersona)
            End Try
        End Using
    End Sub

End Class
