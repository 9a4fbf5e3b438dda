' Main window of the application: on load it fills the status strip from the global session and
' owner data, applies two general parameters and the license captions, and registers a list of
' form names. Most menu buttons open their screen through pdmAgregarTab, which places a frmBase
' form borderless and docked inside a tab page keyed by the form's Name, and reuses that tab if it
' already exists. Each activation points the shared database adapter at MySQL with the stored
' connection string and rebuilds the helper objects used by Load and the Timer. The Notas region
' keeps a notes grid: filtering, editing, deleting inside a transaction, and copying the selected
' note's text into txtTexto. Option Compare Text makes every = and <> between strings in this file
' case-insensitive, so a stored "s" passes the "S" tests and "demo" matches "DEMO".
Option Compare Text

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    Dim i As Integer = 0
    ''' <summary>
    ''' Read once in Load: a non-Nothing fcnParametroEntrada switches the connection icon to image
    ''' 17 and disables btnArchivos.
    ''' </summary>
    Dim objUsuarios As New cseUsuarios

    ''' <summary>
    ''' Form names filled at the end of Load; FormClosing compares the names of the open forms
    ''' against this list.
    ''' </summary>
    Private oListForm As New List(Of String)

    ''' <summary>
    ''' Runs on every activation, not only the first, so the adapter's connection string and
    ''' database type are set again each time, and objFunciones and objCalendario are replaced with
    ''' new instances that later Timer ticks use.
    ''' </summary>
    Private Sub mdiPrincipal_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
        objFunciones = New NetComponentes.NetFunciones
        objCalendario = New cseCalendario
    End Sub

    Private Sub mdiPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' With Option Compare Text, a form named "frmNotas" matches the entry whatever its
            ' case.
            For Each oForms As Form In My.Application.OpenForms
                For Each oNombre In oListForm
                    If oForms.Name = oNombre Then
                        Return
                    End If
                Next
            Next
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub mdiPrincipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            Dim oLicencia As New cseLicencia
            ' Only the first owner row is used. An empty PROPIETARIO_BSQ table throws here, the
            ' Catch reports it, and the rest of Load (status text, license captions, form names)
            ' does not run.
            Dim dtaPropietario As DataRow = dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)
            ' Status strip items are addressed by position, so the strip must hold at least five
            ' items in this order: regional setting, user, connection, owner, version.
            tssBase.Items(0).Text = oConfiguracionRegional
            tssBase.Items(1).Text = "Usuario: " & oUsuarioConectado
            tssBase.Items(2).Text = "Conexión: " & oBaseDatosConectada
            tssBase.Items(3).Text = "Propietario: " & dtaPropietario("NOMBRE").ToString
            tssBase.Items(4).Text = "Versión: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

            ' Image 17 with btnArchivos disabled when fcnParametroEntrada returns something; image
            ' 18 with the button enabled when it is Nothing.
            If Not objUsuarios.fcnParametroEntrada Is Nothing Then
                tssBase.Items(2).Image = ImageList.Images(17)
                btnArchivos.Enabled = False
            Else
                tssBase.Items(2).Image = ImageList.Images(18)
                btnArchivos.Enabled = True
            End If

            NetUsuarioBox.Image = objFunciones.fcnBytesImagen(oUsuarioFotoConectado)

            ' First() throws when no row has id_parametro 1, which ends Load through the Catch.
            ' The flag is only ever set to True here, so a True set earlier is never cleared.
            Dim drwId_usa As DataRow = _
                  dsetParametros.Tables("parametrosgenerales_bsq").Select("id_parametro = " & 1).First()
            If drwId_usa("valor").ToString() = "S" Then
                id_usa_numeracion_publicacion = True
            End If

            ' Parameter 2 works the same way: "S" sets oEnviarMailExcepcion to "S", and any other
            ' value leaves it as it was.
            Dim drwMail As DataRow = _
                dsetParametros.Tables("parametrosgenerales_bsq").Select("id_parametro = " & 2).First()
            If drwMail("valor").ToString() = "S" Then
                oEnviarMailExcepcion = "S"
            End If


            ' This caption can be overwritten below by a DEMO or JOVENESABOGADOS license, which
            ' hides the numbering warning from the title.
            If id_usa_numeracion_publicacion = True Then
                Me.Text = "Torrotia  -- CUIDADO..!! Usando Numeración de Publicación..!!"
            Else
                Me.Text = "Torrotia "
            End If

            ' The notification button is enabled only when pending updates were flagged before the
            ' form loaded.
            If oActualizacionesPendientes = True Then
                btnNotificacion_1.Enabled = True
            Else
                btnNotificacion_1.Enabled = False
            End If

            Me.panelEx1.Style.BackColor1.Color = oColorAviso
            Me.panelEx1.Style.BackColor2.Color = oColorAviso

            Dim stringText As String
            ' Every license tag is checked. If several are DEMO or JOVENESABOGADOS, the last one
            ' sets both the caption and the panel text. Other license types leave the caption from
            ' the lines above, and the panel keeps its designer text.
            For Each arg As cseTagsLicencia In lstTagsLicencia
                If arg.TipoLicencia = "DEMO" Then
                    stringText = "Torrotia  / Licencia Demo [vence en  " & oDiasParaElVencimiento & " días]."
                    Me.Text = stringText
                    Me.panelEx1.Text = stringText
                ElseIf arg.TipoLicencia = "JOVENESABOGADOS" Then
                    stringText = "Torrotia  / Licencia Jóvenes abogados [vence en  " & oDiasParaElVencimiento & " días]."
                    Me.Text = stringText
                    Me.panelEx1.Text = stringText
                End If
            Next

            oLicencia.pdmBuscarAcceso(Me)

            ' The tray icon takes the form's own icon and is shown from load onwards, not only
            ' when the window is minimized.
            With NotifyIcon
                .Icon = Me.Icon
                .Visible = True
            End With

            bnNotas.Visible = True

            DockContainerItem1.Text = "Menú"


            ' Load runs once per form instance, and List.Add does not check for duplicates, so
            ' each name is added exactly once.
            oListForm.Add("frmCalendario")
            oListForm.Add("frmContacto")
            oListForm.Add("frmExpedientesFiltros")

            oListForm.Add("frmFacturador")
            oListForm.Add("frmFacturadorConceptos")
            oListForm.Add("frmFacturadorConceptosEdicion")

            oListForm.Add("frmCalendarioBuscar")
            oListForm.Add("frmReporteBase")
            oListForm.Add("frmComprobantesEmitidosFiltros")
            oListForm.Add("frmFuentesBusquedas")
            oListForm.Add("frmesperar")

            oListForm.Add("frmActualizacion")
            oListForm.Add("frmExpedientesTareasFiltros")

            oListForm.Add("frmNotas")
            oListForm.Add("frmLicencia")
            oListForm.Add("frmBackup")

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub SalirToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Embeds oForm in a tab whose key is oForm.Name. If a tab with that key exists it is selected
    ''' and no new tab is made; otherwise a page is created with the form's caption as its title,
    ''' and the form is made non-top-level, borderless and docked to fill it. TopLevel must be False
    ''' before the Controls.Add, because WinForms refuses to add a top-level form to a control. The
    ''' page Tag and the form Tag point at each other, so either one can reach the other.
    ''' </summary>
    Sub pdmAgregarTab(ByVal oForm As frmBase)

        Dim ExistTAB As Boolean = False

        ' With no tabs the loop cannot run, so creation is chosen directly.
        If Tabs.TabPages.Count > 0 Then

            ' Trace with tabs frmPersonas and frmPaises. For frmPaises: the first page sets True,
            ' the second matches, selects its tab, sets False and exits, so no tab is added. For
            ' frmFueros: both pages set True and a new tab is made.
            For Each oTab As TabPage In Tabs.TabPages
                If oTab.Name = oForm.Name Then
                    Tabs.SelectTab(oTab)
                    ExistTAB = False
                    Exit For
                Else
                    ExistTAB = True
                End If
            Next

        Else
            ExistTAB = True
        End If

        If ExistTAB = True Then
            Dim strName = oForm.Name
            ' TabPages.Add(key, text) keys the page by the form Name, which the lookups below use
            ' through Tabs.TabPages(strName).
            Tabs.TabPages.Add(strName, oForm.Text)

            oForm.TopLevel = False
            oForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            oForm.Dock = DockStyle.Fill
            Tabs.TabPages(strName).Controls.Add(oForm)

            Tabs.SelectedTab = Tabs.TabPages(strName)
            Tabs.TabPages(strName).Tag = oForm
            oForm.Tag = Tabs.TabPages(strName)
            oForm.Show()
        End If

        ' Runs on both paths, so reopening an existing tab also calls Show on its embedded form
        ' again.
        oForm.Show()

    End Sub

    Private Sub btnTiposDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposDocumentos.Click
        ' A form class name used as a value is its default instance, so every click passes the
        ' same object, and its Name finds the tab opened before.
        pdmAgregarTab(frmTiposDocumentos)
    End Sub

    Private Sub btnPersonas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonas.Click
        pdmAgregarTab(frmPersonas)
    End Sub

    Private Sub btnCalendario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalendario.Click
        ' frmCalendarioBuscar opens as a tab and is also one of the names listed in oListForm.
        pdmAgregarTab(frmCalendarioBuscar)
    End Sub

    Private Sub btnTiposProcesos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposProcesos.Click
        pdmAgregarTab(frmTiposProcesos)
    End Sub

    Private Sub UsuariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuariosToolStripMenuItem.Click
        pdmAgregarTab(frmUsuarios)
    End Sub

    Private Sub btnDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocumentos.Click
        pdmAgregarTab(frmDocumentosPlantillas)
    End Sub

    Private Sub btnTiposPartes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposPartes.Click
        pdmAgregarTab(frmTiposPartes)
    End Sub

    Private Sub btnDiasFeriados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiasFeriados.Click
        pdmAgregarTab(frmDiasFeriados)
    End Sub

    Private Sub btnEstadosExpedientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstadosExpedientes.Click
        pdmAgregarTab(frmExpedientesEstados)
    End Sub

    Private Sub btnProfesiones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfesiones.Click
        pdmAgregarTab(frmProfesiones)
    End Sub

    Private Sub btnRelacionesLaborales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelacionesLaborales.Click
        pdmAgregarTab(frmRelacionesLaborales)
    End Sub

    Private Sub btnTiposPruebas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposPruebas.Click
        pdmAgregarTab(frmTiposPruebas)
    End Sub

    ''' <summary>
    ''' Clicking the tray icon brings the window back and maximizes it, whatever size it had before.
    ''' </summary>
    Private Sub NotifyIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon.Click
        Me.Visible = True
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Minimizing sets the tray icon visible again so the window can be restored from it. Other
    ''' window states change nothing.
    ''' </summary>
    Private Sub mdiPrincipal_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Select Case Me.WindowState
            Case FormWindowState.Minimized
                NotifyIcon.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Each tick passes the tray icon to the calendar object, which the last activation replaced.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        objCalendario.pdmBuscarEventosDelDia(NotifyIcon)
    End Sub

    Private Sub btnEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEventos.Click
        pdmAgregarTab(frmBuscarEventos)
    End Sub

    Private Sub PerfilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerfilesToolStripMenuItem.Click
        pdmAgregarTab(frmUsuariosPerfilesProcesos)
    End Sub

    Private Sub PropietarioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPropietario.Click
        pdmAgregarTab(frmPropietario)
    End Sub

    Private Sub btnJuridicciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJurisdicciones.Click
        pdmAgregarTab(frmJurisdicciones)
    End Sub

    Private Sub btnFueros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFueros.Click
        pdmAgregarTab(frmFueros)
    End Sub

    Private Sub btnJuzgados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJuzgados.Click
        pdmAgregarTab(frmJuzgados)
    End Sub

    Private Sub btnOficinas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOficinas.Click
        pdmAgregarTab(frmOficinasJudiciales)
    End Sub

    Private Sub btnFormulas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormulas.Click
        pdmAgregarTab(frmFormulas)
    End Sub

    Private Sub btnGrupos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrupos.Click
        pdmAgregarTab(frmGruposFormulas)
    End Sub

    Private Sub btnExpedientesAdministracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpedientesAdministracion.Click
        pdmAgregarTab(frmExpedientes)
    End Sub

    Private Sub btnExpedientesFormulas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpedientesFormulas.Click
        pdmAgregarTab(frmExpedientesFormulas)
    End Sub

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub tsmLicencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmLicencia.Click
        pdmAgregarTab(frmLicencia)
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        pdmAgregarTab(frmBackup)
    End Sub

    Private Sub btnExpedientesEstadisticas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpedientesEstadisticas.Click
        pdmAgregarTab(frmEstadisticas)
    End Sub

    Private Sub btnCPCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCPCC.Click
        pdmAgregarTab(frmCPCC)
    End Sub

    Private Sub btnCPCCTitulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCPCCTitulos.Click
        pdmAgregarTab(frmCPCC_Titulos)
    End Sub

    Private Sub btnAdministracionActividades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActividadesAdministracion.Click
        pdmAgregarTab(frmTiposActividades)
    End Sub

    Private Sub btnCPCCSubtitulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCPCCSubtitulos.Click
        pdmAgregarTab(frmCPCC_Subtitulos)
    End Sub

    Private Sub btnPaisesAdministracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaisesAdministracion.Click
        pdmAgregarTab(frmPaises)
    End Sub

    Private Sub btnProvincias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvincias.Click
        pdmAgregarTab(frmProvincias)
    End Sub

    Private Sub tsmItemFtp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmItemFtp.Click
        pdmAgregarTab(frmFtp)
    End Sub

    Private Sub btnGruposConceptos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGruposConceptos.Click
        pdmAgregarTab(frmGruposConceptos)
    End Sub

    Private Sub btnTiposConceptos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposConceptos.Click
        pdmAgregarTab(frmTiposConceptos)
    End Sub

    Private Sub btnAdministracionConceptos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdministracionConceptos.Click
        pdmAgregarTab(frmConceptos)
    End Sub

    Private Sub btnActualizarNovedades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizarNovedades.Click
        pdmAgregarTab(frmActualizacion)
    End Sub

    Private Sub btnArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArchivos.Click
        pdmAgregarTab(frmArchivos)
    End Sub

    Private Sub btnFormularios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormularios.Click
        pdmAgregarTab(frmFormulariosPlantillas)
    End Sub

    Private Sub btnExpedientesFormularios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpedientesFormularios.Click
        pdmAgregarTab(frmFormulariosEdicion)
    End Sub

    Private Sub btnAdministracionTiposComprobantes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdministracionTiposComprobantes.Click
        pdmAgregarTab(frmTiposComprobantes)
    End Sub

    Private Sub btnPuestos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPuestos.Click
        pdmAgregarTab(frmPuestos)
    End Sub

    Private Sub btnTiposUnidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposUnidades.Click
        pdmAgregarTab(frmTiposUnidades)
    End Sub

    Private Sub btnTiposAlicuotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTiposAlicuotas.Click
        pdmAgregarTab(frmTiposAlicuotas)
    End Sub

    Private Sub btnWebService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfipWebService.Click
        pdmAgregarTab(frmAfipWebService)
    End Sub

    ''' <summary>
    ''' Before invoicing, checks that the owner's NOMBRE, DIRECCION, CODIGOPOSTAL, LOCALIDAD and
    ''' CUIT are not empty. A DBNull value also gives "" from ToString, so a null counts as missing.
    ''' Any missing field shows an information dialog and stops. Otherwise frmFacturadorInicio opens
    ''' as its own window, not as a tab.
    ''' </summary>
    Private Sub btnFacturador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFacturador.Click

        Dim oCamposRequeridos As List(Of String) = New List(Of String)

        Try
            ' Read inside the Try, so an empty PROPIETARIO_BSQ table is reported by this
            ' handler's Catch.
            Dim dtaPropietario As DataRow = dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)

            oCamposRequeridos.Clear()

            If dtaPropietario("NOMBRE").ToString = "" Then
                oCamposRequeridos.Add("NOMBRE")
            End If
            If dtaPropietario("DIRECCION").ToString = "" Then
                oCamposRequeridos.Add("DIRECCION")
            End If
            If dtaPropietario("CODIGOPOSTAL").ToString = "" Then
                oCamposRequeridos.Add("CODIGOPOSTAL")
            End If
            If dtaPropietario("LOCALIDAD").ToString = "" Then
                oCamposRequeridos.Add("LOCALIDAD")
            End If

            If dtaPropietario("CUIT").ToString = "" Then
                oCamposRequeridos.Add("CUIT")
            End If

            ' Example: NOMBRE and CUIT empty gives str = "NOMBRE" & vbNewLine & "CUIT" &
            ' vbNewLine, listed in the order the checks run. In VB, &= on Nothing works like "".
            If oCamposRequeridos.Count > 0 Then
                Dim str As String = Nothing
                For Each arg As String In oCamposRequeridos
                    str &= arg & vbNewLine
                Next
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Para poder realizar facturación dirijase a Sistema --> Propietario y complete los siguientes campos: " & vbNewLine & str, "Para poder realizar facturación dirijase a Sistema --> Propietario y complete los siguientes campos: " & vbNewLine & str, frmDialogo.Identificador.iInformacion)
                Return
            End If

            frmFacturadorInicio.Show()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub btnComprobantesEmitidos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComprobantesEmitidos.Click
        pdmAgregarTab(frmComprobantesEmitidos)
    End Sub

    Private Sub btnCtasCtesAdministracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtasCtesAdministracion.Click
        pdmAgregarTab(frmCtasCtes)
    End Sub

    Private Sub btnCtasCtesLiquidaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtasCtesLiquidaciones.Click
        pdmAgregarTab(frmCtasCtesLiquidaciones)
    End Sub

    Private Sub btnRFAdministracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRFAdministracion.Click
        pdmAgregarTab(frmComprobantesEmitidosFiltros)
    End Sub

    Private Sub btnFuentesAdministracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuentesAdministracion.Click
        pdmAgregarTab(frmFuentes)
    End Sub

    Private Sub btnArbol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArbol.Click
        pdmAgregarTab(frmArbol)
    End Sub

    Private Sub btnFuentesBusquedas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuentesBusquedas.Click
        pdmAgregarTab(frmFuentesBusquedas)
    End Sub

#Region "Notas"

    ''' <summary>
    ''' Both bitmaps are built from the ImageList the first time a cell needs them and then reused
    ''' on every formatting pass, so no bitmap is created per cell.
    ''' </summary>
    Private oImagenMarcaSi As Drawing.Image
    Private oImagenMarcaNo As Drawing.Image

    ''' <summary>
    ''' IMAGENMARCA has no data of its own. Its picture is chosen on every format pass from the
    ''' row's MARCA value: "S" gives image 15, anything else gives image 16. When DataSource is
    ''' replaced, Mono removes the generated columns one by one and paints in between; a pass
    ''' without MARCA leaves the cell as it is.
    ''' </summary>
    Private Sub dgNotas_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgNotas.CellFormatting
        With dgNotas
            If .Columns(e.ColumnIndex).Name = "IMAGENMARCA" AndAlso .Columns.Contains("MARCA") Then
                If .Rows(e.RowIndex).Cells("MARCA").Value.ToString = "S" Then
                    If oImagenMarcaSi Is Nothing Then oImagenMarcaSi = New Drawing.Bitmap(ImageList.Images(15))
                    e.Value = oImagenMarcaSi
                Else
                    If oImagenMarcaNo Is Nothing Then oImagenMarcaNo = New Drawing.Bitmap(ImageList.Images(16))
                    e.Value = oImagenMarcaNo
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Opens a new, separate frmNotas instance without blocking, flagged to insert a row. Edit uses
    ''' the default instance instead.
    ''' </summary>
    Private Sub agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregar.Click

        Try
            Dim frmForm As frmNotas = New frmNotas
            frmForm.oInsertaFila = True
            frmForm.Show()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Edit works on the default frmNotas instance: it sets the insert flag to False, passes the
    ''' grid index and the NOTAS_BSQ row that matches the current ID_NOTA, then blocks in ShowDialog
    ''' until the form closes. An empty grid does nothing.
    ''' </summary>
    Private Sub editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editar.Click

        Try

            If dgNotas.RowCount > 0 Then

                frmNotas.oInsertaFila = False
                frmNotas.oIndice = dgNotas.CurrentRow.Index

                ' For example, a current ID_NOTA of 7 gives "ID_NOTA = 7". CInt throws on a value
                ' it cannot convert, and First throws when no row matches; the Catch reports both.
                oExpresion = "ID_NOTA = " & CInt(dgNotas.CurrentRow.Cells("ID_NOTA").Value)

                frmNotas.row = dsFormNotas.Tables("NOTAS_BSQ").Select(oExpresion).First()

                frmNotas.ShowDialog()

            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    ''' <summary>
    ''' The connection opens before the checks and confirmation, and the Finally closes it on every
    ''' path: no rows, cancel, success or error. A delete that fails is rolled back in the Catch.
    ''' </summary>
    Private Sub eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminar.Click

        Try

            Dim oDialogo As New frmDialogo

            NetBDAdaptador.pdmConectar()

            If dgNotas.RowCount > 0 Then

                If Not dgNotas.CurrentRow.Cells("ID_NOTA").Value Is Nothing Then

                    Dim oNotas As cseNotas = New cseNotas

                    ' Only OK deletes. Any other dialog result leaves the note and the grid as
                    ' they are.
                    If oDialogo.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                        ' A new NetBDStr with cleared lists means the WHERE clause holds only this
                        ' note's ID_NOTA.
                        NetBDStr = New NetComponentes.NetBDStr()
                        NetBDStr.fcnLimpiarListas()
                        NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                        NetBDStr.pdmBDSetWhere("ID_NOTA", " = ", dgNotas.CurrentRow.Cells("ID_NOTA").Value)
                        NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("NOTAS"), NetBDStr)
                        NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                        ' After the commit, the notes are queried again into dsFormNotas and the
                        ' grid, and txtTexto then shows the new current row or is cleared.
                        oNotas.pdmBuscarNotasxUsuario(dsFormNotas, dgNotas)
                        pdmCompletotxtTexto()

                    Else

                    End If

                End If

            End If

            oDialogo.Dispose()

        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex.ToString(), ex.ToString(), frmDialogo.Identificador.iError)
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Private Sub dgNotas_Click(sender As Object, e As EventArgs) Handles dgNotas.Click
        pdmCompletotxtTexto()
    End Sub

    ''' <summary>
    ''' Shared by the grid click, the delete and the search reset: copies the current row's
    ''' DESCRIPCION into txtTexto, or clears it when the grid has no rows.
    ''' </summary>
    Sub pdmCompletotxtTexto()
        If dgNotas.RowCount > 0 Then
            txtTexto.Text = dgNotas.CurrentRow.Cells("DESCRIPCION").Value.ToString
        Else
            txtTexto.Text = Nothing
        End If
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged

        Try
            ' Clearing the search box resets the grid so that it shows all notes again.
            If txtBuscar.Text.Length > 0 Then
                ' Doubling single quotes keeps typed text inside the filter literal: O'Neil
                ' becomes 'O''Neil' and the filter reads DESCRIPCION like '%O''Neil%'. Results are
                ' sorted by ID_NOTA and only current rows are shown.
                Dim oView As New DataView(dsFormNotas.Tables("NOTAS_BSQ"), "DESCRIPCION like '%" & txtBuscar.Text.Replace("'", "''") & "%'", "ID_NOTA", DataViewRowState.CurrentRows)
                ' Each keystroke replaces the grid's DataSource with a new view, and that rebuild
                ' runs the IMAGENMARCA formatting again for the new columns.
                dgNotas.DataSource = oView
                If dgNotas.RowCount > 0 Then
                    txtTexto.Text = dgNotas.CurrentRow.Cells("DESCRIPCION").Value.ToString
                Else
                    txtTexto.Text = Nothing
                End If
            Else
                dgNotas.DataSource = New DataView(dsFormNotas.Tables("NOTAS_BSQ"), "", "ID_NOTA", DataViewRowState.CurrentRows)
                pdmCompletotxtTexto()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

#End Region

End Class
