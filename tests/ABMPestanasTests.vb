''' <summary>
''' frmABM's pages and the notes search, through the program's own screens (run under Xvfb against
''' the iusdb of db/setup.sh): frmABM's Agregar starts with an empty edit page, Guardar and Cancelar
''' show the result grid again, and mdiPrincipal's Mis Notas search filters the notes. frmDialogo
''' messages are modal; a timer (cseResponder) reads them and answers OK.
''' </summary>
Public Class ABMPestanasTests
    Inherits PruebaPantallas

    Private ReadOnly oMarca As String = "PRUEBA22 " & Now.Ticks.ToString.Substring(8)

    ''' <summary>
    ''' Fills the required fields of the person on frmPersonas' edit page, and the CUIT.
    ''' </summary>
    Private Shared Sub pdmCompletarPersona(ByVal frm As torrotia.frmPersonas, ByVal oNombre As String, ByVal oCuit As String)
        frm.txtNombre.Text = oNombre
        frm.boxTiposDocumentos.SelectedValue = 96
        frm.txtNumeroDocumento.Text = "30111222"
        frm.boxPaises.SelectedIndex = 0
        frm.boxSexo.Text = "F"
        frm.boxTiposPersonas.SelectedValue = "F"
        frm.boxTiposResponsables.SelectedIndex = 0
        frm.txtEmpresaCuit.Text = oCuit
    End Sub

    <Fact>
    Public Sub Agregar_ConUnaPersonaSeleccionadaEmpiezaVacio()
        Using oDialogos As New cseResponder
            Try
                pdmClick(fcnIniciarSesion().btnPersonas)
                Dim frm As torrotia.frmPersonas = torrotia.My.MyProject.Forms.frmPersonas
                frm.txtBuscar.CodigoABuscar = "NOMBRE"
                frm.txtBuscar.oTextBox.Text = oMarca
                frm.pdmCargarDatos()

                ' A first person with a CUIT, saved: the search lists it, selected.
                pdmClick(frm.btnAgregar)
                pdmCompletarPersona(frm, oMarca & " A", "20123456786")
                pdmClick(frm.btnGuardar)
                Assert.Equal(1, frm.dgBase.RowCount)

                ' Agregar: the edit page is empty; the second person is saved without the CUIT.
                pdmClick(frm.btnAgregar)
                Assert.Equal("", frm.txtNombre.Text)
                Assert.Equal("", frm.txtEmpresaCuit.Text)
                pdmCompletarPersona(frm, oMarca & " B", "")
                pdmClick(frm.btnGuardar)
                Assert.Equal("", fcnEscalar("SELECT l.cuit FROM datoslaborales l JOIN datospersonales p ON p.id_persona = l.id_persona WHERE p.nombre = @p0", oMarca & " B").ToString)
                Assert.Equal(New String() {"Cambios guardados", "Cambios guardados"}, oDialogos.Mensajes)
            Finally
                pdmCerrarTodo()
                fcnEscalar("DELETE l, p, d FROM datospersonales d JOIN personas p ON p.id_persona = d.id_persona LEFT JOIN datoslaborales l ON l.id_persona = d.id_persona WHERE d.nombre LIKE @p0", oMarca & "%")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GuardarYCancelar_MuestranLaGrilla()
        Using oDialogos As New cseResponder
            Try
                pdmClick(fcnMdi().btnTiposPartes)
                Dim frm As torrotia.frmTiposPartes = torrotia.My.MyProject.Forms.frmTiposPartes
                frm.txtBuscar.CodigoABuscar = "DESCRIPCION"
                frm.txtBuscar.oTextBox.Text = oMarca
                frm.txtBuscar.oButton.PerformClick()

                pdmClick(frm.btnAgregar)
                frm.txtDescripcion.Text = oMarca
                pdmClick(frm.btnGuardar)
                Assert.True(frm.tbResultado.Visible)
                Assert.False(frm.tbEdicion.Visible)

                pdmClick(frm.btnAgregar)
                pdmClick(frm.btnCancelar)
                Assert.True(frm.tbResultado.Visible)
                Assert.False(frm.tbEdicion.Visible)
                Assert.Equal(New String() {"Desea cancelar los cambios realizados?"}, oDialogos.Mensajes)
            Finally
                pdmCerrarTodo()
                fcnEscalar("DELETE FROM tipospartes WHERE descripcion = @p0", oMarca)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MisNotas_LaBusquedaFiltraLasNotas()
        Using oDialogos As New cseResponder
            Try
                Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
                ' The user opens the panel by its title and picks Mis Notas.
                pdmInvocar(oMdi.ExPanel, GetType(Control), "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                oMdi.tabInformacion.SelectedTab = oMdi.tbNotas
                For Each oTexto As String In New String() {oMarca & " UNO", oMarca & " DOS"}
                    oMdi.agregar.PerformClick()
                    Dim frmNota As torrotia.frmNotas = Application.OpenForms.OfType(Of torrotia.frmNotas).Last
                    frmNota.txtTexto.Text = oTexto
                    frmNota.btnGuardar.PerformClick()
                Next
                Application.DoEvents()

                ' Typed text, then Buscar: only the matching note, with no error.
                oMdi.txtBuscar.Text = oMarca & " DOS"
                Application.DoEvents()
                Assert.Equal(1, oMdi.dgNotas.RowCount)
                Assert.Equal(oMarca & " DOS", oMdi.txtTexto.Text)
                ' Cleared: every note again.
                oMdi.txtBuscar.Text = ""
                Application.DoEvents()
                Assert.Equal(oMdi.dsFormNotas.Tables("NOTAS_BSQ").Rows.Count, oMdi.dgNotas.RowCount)
                oMdi.txtBuscar.Text = oMarca
                oMdi.btnBuscar.PerformClick()
                Application.DoEvents()
                Assert.Equal(2, oMdi.dgNotas.RowCount)
                Assert.Empty(oDialogos.Mensajes)
            Finally
                pdmCerrarTodo()
                fcnEscalar("DELETE FROM notas WHERE descripcion LIKE @p0", oMarca & "%")
            End Try
        End Using
    End Sub

End Class
