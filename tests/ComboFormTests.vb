''' <summary>
''' The activity search of a NetComboForm, as the user picks the activity (under Xvfb against the
''' iusdb of db/setup.sh, with the program's Spanish (Argentina) culture): a new filing's activity
''' chosen in the search dialog (frmComboForm) of its NetComboForm, and the due date it gives.
''' </summary>
Public Class ComboFormTests
    Inherits PruebaPantallas

    Private ReadOnly oMarca As String = "I22C" & Now.ToString("HHmmssfff")

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    <Fact>
    Public Sub Actuacion_LaActividadElegidaEnLaBusquedaDaSuVencimiento()
        Dim idActividad As Long = fcnEjecutar("INSERT INTO tiposactividades (activo, descripcion, can_dias_vence, tipo_dias_vence) VALUES ('S', @p0, 5, 1)", "DEMANDA " & oMarca)
        fcnEjecutar("INSERT INTO expedientes (autos) VALUES (@p0)", "BASE " & oMarca)
        Try
            Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
                ' Expedientes › Administración: a case listed, Agregar, and a filing added to it.
                fcnIniciarSesion().btnExpedientesAdministracion.PerformClick()
                Dim frm As torrotia.frmExpedientes = torrotia.My.MyProject.Forms.frmExpedientes
                frm.txtBuscar.CodigoABuscar = "EXPEDIENTES.AUTOS"
                frm.txtBuscar.oTextBox.Text = "BASE " & oMarca
                frm.txtBuscar.oButton.PerformClick()
                frm.btnAgregar.PerformClick()
                ' The search dialog lists the activities matching the typed text: Aceptar.
                c.Cuando("frmComboForm", Sub(f) CType(f.Controls.Find("btnAceptar", True)(0), Button).PerformClick())
                c.Cuando("frmExpedientesActuaciones", Sub(f)
                                                          Dim d As torrotia.frmExpedientesActuaciones = CType(f, torrotia.frmExpedientesActuaciones)
                                                          d.boxInstancias.SelectedIndex = 0
                                                          d.boxTiposExpedientes.SelectedIndex = 0
                                                          ' The activity typed in its combo and Enter, then the filing
                                                          ' date, Monday 4 March 2030.
                                                          d.boxfTiposActividades.ComboBox.Text = "DEMANDA " & oMarca
                                                          pdmInvocar(d.boxfTiposActividades.ComboBox, GetType(Control), "OnKeyDown", New KeyEventArgs(Keys.Enter))
                                                          d.timeFecha.Value = New Date(2030, 3, 4)
                                                          d.txtDescripcion.Text = "INICIA DEMANDA"
                                                          d.btnGuardar.PerformClick()
                                                      End Sub)
                frm.tbagregaractuacion.PerformClick()

                ' The activity chosen, with no error, due five working days later.
                Assert.Empty(c.Mensajes)
                Dim oFila As DataRow = frm.dsFormExpedientes.Tables("ACTUACIONES").Rows.Cast(Of DataRow).Single
                Assert.Equal(CInt(idActividad), CInt(oFila("id_tipoactividad")))
                Assert.Equal(New Date(2030, 3, 11), CDate(oFila("fecha_vence")))
            End Using
        Finally
            fcnEjecutar("DELETE FROM expedientes WHERE autos = @p0", "BASE " & oMarca)
            fcnEjecutar("DELETE FROM tiposactividades WHERE id_tipoactividad = @p0", idActividad)
        End Try
    End Sub

    <Fact>
    Public Sub Busqueda_UnNumeroHallaLaActividadQueLoNombra()
        Dim dtActividades As New DataTable
        dtActividades.Columns.Add("id_tipoactividad", GetType(Integer))
        dtActividades.Columns.Add("descripcion", GetType(String))
        dtActividades.Rows.Add(1, "DEMANDA")
        dtActividades.Rows.Add(2, "RECURSO ART. 75")
        Using frm As New Form, oCombo As New NetComponentes.NetComboForm, c As New cseResponder
            frm.Controls.Add(oCombo)
            frm.Show()
            oCombo.Cargar(dtActividades, "descripcion", "id_tipoactividad")
            ' The number typed in the combo and Enter: the search dialog lists the activity that
            ' names it, and Aceptar picks it.
            c.Cuando("frmComboForm", Sub(f) CType(f.Controls.Find("btnAceptar", True)(0), Button).PerformClick())
            oCombo.ComboBox.Text = "75"
            pdmInvocar(oCombo.ComboBox, GetType(Control), "OnKeyDown", New KeyEventArgs(Keys.Enter))

            Assert.Empty(c.Mensajes)
            Assert.Equal(2, CInt(oCombo.ComboBox.SelectedValue))
        End Using
    End Sub

    <Fact>
    Public Sub Cargar_UnTextoFiltraLasActividadesQueLoNombran()
        Dim dtActividades As New DataTable
        dtActividades.Columns.Add("id_tipoactividad", GetType(Integer))
        dtActividades.Columns.Add("descripcion", GetType(String))
        dtActividades.Rows.Add(1, "DEMANDA")
        dtActividades.Rows.Add(2, "RECURSO ART. 75")
        Using frm As New Form, oCombo As New NetComponentes.NetComboForm
            frm.Controls.Add(oCombo)
            frm.Show()
            ' A text filter lists only the activities whose description holds it.
            oCombo.Cargar("recurso", dtActividades, "descripcion", "id_tipoactividad")
            Assert.Equal(1, oCombo.ComboBox.Items.Count)
            Assert.Equal(2, CInt(oCombo.ComboBox.SelectedValue))
        End Using
    End Sub

End Class
